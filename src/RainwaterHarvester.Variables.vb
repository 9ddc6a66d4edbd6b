' Holds a rainwater harvesting and irrigation simulation's settings and running state as public
' fields on the form, each with a starting default, plus the form's construction and disposal. All
' fields are public and writable, so any code holding the form instance can change these defaults.
Imports System.IO


Partial Public Class RainwaterHarvester 'Very important that this key word is 'partial'.
    Inherits System.Windows.Forms.Form

#Region "Declare Variables"

    Public NitrogenOutVisible As Boolean = True
    Public FirstFlushVolVisible As Boolean = True

    Public Current_Cistern_Vol As Double = 0
    Public Cistern_Vol_Max As Double = 0
    Public Cistern_Cost As Double = 0
    Public Roof_Area As Double = 0
    Public Capture_Ratio As Double = 0.9
    Public First_Flush_Depth As Double = 1
    Public Backup_Trigger As Double = 15
    Public Backup_Stop As Double = 75
    Public Toilet_Flush_Vol As Double = 1.6


    Public Animation_Row As Integer = 1        'the data row the animation has reached
    Public bk As Integer = 1        'array used to write the output to a file

    Public Hour As Integer = 0

    Public Soil_Water As Double = 0
    Public Irrigation_Volume As Double = 0
    Public Monthly_PET As Double = 0
    Public Irrigation_Month As Boolean = False
    Public PET_Rows_Match As Boolean = False
    Public Rows_Warned As Boolean = False
    Public Hourly_Simulation As Boolean = False
    Public Plant_Avail_Water As Double = 0
    Public Allowable_Depletion As Double = 50
    Public PAW_Depth As Double = 0
    Public Irrigated_Area As Double = 0
    Public Irrigation_Trigger As Double = 0
    Public Irrigation_Efficiency As Double = 0
    Public Daily_PET_File As Boolean = False
    Public Root_Depth As Double = 0
    ''' <summary>
    ''' With these defaults only April through September are flagged, so six of the twelve months
    ''' start as true.
    ''' </summary>
    Public Jan_Irr As Boolean = False
    Public Feb_Irr As Boolean = False
    Public Mar_Irr As Boolean = False
    Public Apr_Irr As Boolean = True
    Public May_Irr As Boolean = True
    Public Jun_Irr As Boolean = True
    Public Jul_Irr As Boolean = True
    Public Aug_Irr As Boolean = True
    Public Sep_Irr As Boolean = True
    Public Oct_Irr As Boolean = False
    Public Nov_Irr As Boolean = False
    Public Dec_Irr As Boolean = False
    ''' <summary>
    ''' All twelve monthly PET values start at zero; Jun_PET being declared before May_PET has no
    ''' effect, because fields are reached by name.
    ''' </summary>
    Public Jan_PET As Double = 0
    Public Feb_PET As Double = 0
    Public Mar_PET As Double = 0
    Public Apr_PET As Double = 0
    Public Jun_PET As Double = 0
    Public May_PET As Double = 0
    Public Jul_PET As Double = 0
    Public Aug_PET As Double = 0
    Public Sep_PET As Double = 0
    Public Oct_PET As Double = 0
    Public Nov_PET As Double = 0
    Public Dec_PET As Double = 0

#End Region

    ''' <summary>
    ''' The field initializers above run before this body, so the defaults are already set when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing components throws.
        Try
            ' Components are released only when disposing is true and the container exists; when
            ' disposing is false, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
