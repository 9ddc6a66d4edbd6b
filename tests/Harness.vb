Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' One test's main window, shown as the program shows it, with its temporary folder. Its clock
''' answers every modal window the form opens, so no test waits on a person: a message box is
''' closed and its text kept, a file dialog gets the next queued path (or is cancelled when none
''' is queued), and any other window goes to the next queued action and is then closed.
''' </summary>
Friend Class Session
    Implements IDisposable

    Public ReadOnly Form As RainwaterHarvester
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Emptied when a test starts and kept after it, and where every file dialog of the form opens:
    ''' Mono's file dialog otherwise opens the last folder it used, and hangs when that folder is gone.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "RainwaterHarvester.Tests")
    Private ReadOnly files As New Queue(Of String)
    Private ReadOnly windows As New Queue(Of Action(Of Form))
    Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        Form = New RainwaterHarvester()
        Form.Show()
        For Each dialog As FileDialog In {Form.RainOpenFileDialog, Form.OutSaveFileDialog, Form.XMLOpenFileDialog, Form.XMLSaveFileDialog, Form.PETOpenFileDialog}
            dialog.InitialDirectory = Folder
        Next
        Clock.Start()
    End Sub

    Public Function WriteFile(ByVal name As String, ByVal ParamArray lines() As String) As String
        Dim filePath As String = Path.Combine(Folder, name)
        File.WriteAllLines(filePath, lines)
        Return filePath
    End Function

    Public Sub ChooseFile(ByVal filePath As String)
        files.Enqueue(filePath)
    End Sub

    Public Sub OnWindow(ByVal answer As Action(Of Form))
        windows.Enqueue(answer)
    End Sub

    ''' <summary>Shows the tab that holds the button, as a user would, then clicks it.</summary>
    Public Sub Click(ByVal tab As TabPage, ByVal button As Button)
        Form.MainTabControl.SelectedTab = tab
        button.PerformClick()
    End Sub

    ''' <summary>Fills the System Design tab and runs Simulate on the given rain file.</summary>
    Public Sub Simulate(ByVal rainFile As String, Optional ByVal cisternVolume As String = "1000")
        Form.MainTabControl.SelectedTab = Form.TabSystemDesign
        Form.TB_RainFileName.Text = rainFile
        Form.TB_RoofArea.Text = "1000"
        Form.TB_MaxVolume.Text = cisternVolume
        Form.TB_CisternCost.Text = "1000"
        Form.CB_City.SelectedItem = "Raleigh"
        Form.SimulateBut.PerformClick()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each dialog As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
            Select Case dialog.GetType().Name
                Case "MessageBoxForm"
                    Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                    dialog.Close()
                Case "DialogForm"
                    If files.Count = 0 Then
                        dialog.Close()
                    Else
                        Dim nameBox As ComboBox = dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                        nameBox.Text = files.Dequeue()
                        CType(dialog.AcceptButton, Button).PerformClick()
                    End If
                Case Else
                    If windows.Count > 0 Then windows.Dequeue()(dialog)
                    dialog.Close()
            End Select
        Next
    End Sub

    ''' <summary>Lets the form's own timers and events run for a while, as the message loop would.</summary>
    Public Sub Wait(ByVal milliseconds As Integer)
        Dim untilTime As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < untilTime
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Stop()
        Clock.Dispose()
        Form.Close()
        Form.Dispose()
    End Sub
End Class
