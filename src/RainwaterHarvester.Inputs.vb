' Fills the form's input boxes from the class's current field values when it loads, and ticks
' March through September as the default irrigation months. Picking a city from the list
' overwrites the shared water cost, sewer cost and nitrogen concentration fields and then echoes
' them back into their boxes. The rain file path can be chosen in the open-file dialog or typed by
' hand. Both routes end in InputFileName, because the dialog writes the text box and the box's
' change handler copies its text into that field.
Option Strict Off
Option Explicit On
Imports ZedGraph
Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

#Region "Setting up initial inputs"
    Private Sub RainwaterHarvester_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SystemTimer.Stop()

        TB_FirstFlush.Text = First_Flush_Depth.ToString
        TB_CaptureFactor.Text = Capture_Ratio.ToString
        TB_GallonsFlush.Text = Toilet_Flush_Vol.ToString

        TB_BackupTrigger.Text = Backup_Trigger.ToString
        TB_BackupStop.Text = Backup_Stop.ToString

        TB_AllowableDepletion.Text = Allowable_Depletion.ToString

        'Default irrigation months
        CB_Irr_Mar.Checked = True
        CB_Irr_Apr.Checked = True
        CB_Irr_May.Checked = True
        CB_Irr_Jun.Checked = True
        CB_Irr_Jul.Checked = True
        CB_Irr_Aug.Checked = True
        CB_Irr_Sep.Checked = True

    End Sub
    Private Sub CB_City_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_City.SelectedIndexChanged
        City = CB_City.SelectedItem
        ' There is no Case Else, so an item not listed here leaves the three fields at their
        ' previous values. For example, choosing "Raleigh" sets water to 0.00262 and sewer to
        ' 0.00243.
        Select Case City
            Case "Asheville"
                Water_Cost = 0.00473
                Sewer_Cost = 0
                Nitrogen_Conc = 0.7
            Case "Boone"
                Water_Cost = 0.00415
                Sewer_Cost = 0.00425
                Nitrogen_Conc = 0.7
            Case "Charlotte"
                Water_Cost = 0.00449
                Sewer_Cost = 0.00371
                Nitrogen_Conc = 1.5
            Case "Fayetteville"
                Water_Cost = 0.0022
                Sewer_Cost = 0.0042
                Nitrogen_Conc = 1.2
            Case "Greensboro"
                Water_Cost = 0.00207
                Sewer_Cost = 0.00361
                Nitrogen_Conc = 1.2
            Case "Nags Head"
                Water_Cost = 0.004
                Sewer_Cost = 0
                Nitrogen_Conc = 1.2
            Case "Rocky Mount"
                Water_Cost = 0.00171
                Sewer_Cost = 0.00325
                Nitrogen_Conc = 1.2
            Case "Raleigh"
                Water_Cost = 0.00262
                Sewer_Cost = 0.00243
                Nitrogen_Conc = 1.2
            Case "Wilmington"
                Water_Cost = 0.00195
                Sewer_Cost = 0.00275
                Nitrogen_Conc = 1.2
        End Select

        ' These boxes always show the fields after the Select, including any unchanged values left
        ' from an earlier pick.
        TB_WaterCost.Text = Water_Cost.ToString
        TB_SewerCost.Text = Sewer_Cost.ToString
        TB_Nitrogen.Text = Nitrogen_Conc.ToString
    End Sub
#End Region
#Region "Setting up Inputs for Rain"
    Private Sub OpenBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenBut.Click
        Dim Result As DialogResult

        RainOpenFileDialog.Filter = "rai files (*.rai)|*.rai|csv files (*.csv)|*.csv|All files (*.*)|*.*"
        Result = RainOpenFileDialog.ShowDialog()

        ' On Cancel the path and text box stay as they were.
        If Result = DialogResult.OK Then
            InputFileName = RainOpenFileDialog.FileName
            ' Assigning Text raises TB_RainFileName.TextChanged, which copies this same path into
            ' InputFileName again.
            TB_RainFileName.Text = InputFileName
            ' Moving the caret to the end keeps the file name at the tail of a long path visible.
            TB_RainFileName.SelectionStart = Len(TB_RainFileName.Text)
        End If

    End Sub
    Private Sub FileNameBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_RainFileName.TextChanged
        ' Typed text replaces the dialog's choice with no check that the file exists.
        InputFileName = TB_RainFileName.Text
    End Sub
#End Region
End Class
