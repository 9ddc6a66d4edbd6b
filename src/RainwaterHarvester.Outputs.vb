' Plays back simulation results as an animated cistern and writes them to a CSV file, reading the
' shared InputDataArray, OutputDataArray and num_rows filled by the model run. The Animate button
' starts SystemTimer, and each tick moves Animation_Row forward and redraws a bar sized from the
' cistern column of that row. Stop only pauses the timer, while Reset returns Animation_Row to the
' first data row. The scroll bar divides Animation_Rate to set the tick interval. Saving writes
' model inputs, the summary text boxes and one line per data row.
Imports System.IO

Partial Public Class RainwaterHarvester
    Inherits Form

#Region "Variable Declarations Part 2"

    'Windows Output Graphics Variables
    'Model Input Variables
    'Model Output Variables
    'Variables For Output Animation
    'Variables For Save File

#End Region

#Region "Output Graphs And Animation"

    Private Sub But_Animate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Animate.Click
        ' The interval shrinks as the slider value grows, so higher values animate faster; with an
        ' Animation_Rate of 1000 and a slider value of 4, ticks come every 250 ms.
        SystemTimer.Interval = Animation_Rate / ScrollSpeed.Value
        SystemTimer.Start()

        'Specifices that if the simulation was run hourly, then the animation will 
        'go in steps of 4 to correlate to a day instead of going hour by hour.
        If Hourly_Simulation = True Then
            ' The step is set after Start, but ticks run on the UI thread, so the first tick
            ' always sees the new step.
            Animation_Step = 4
        Else
            Animation_Step = 1
        End If

    End Sub

    Private Sub SystemTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemTimer.Tick

        ' Rows advance by at most 4 per tick, so stopping at num_rows - 4 keeps Animation_Row
        ' + Animation_Step inside the data rows. The timer keeps ticking without drawing until
        ' Stop or Reset is pressed.
        If Animation_Row < num_rows - 4 Then
            'Code to animate the cistern visually
            Animation_Row = Animation_Row + Animation_Step
            Dim g1 As Graphics = CisternGraph.CreateGraphics()
            g1.Clear(CisternGraph.BackColor)
            Dim a1 As New Pen(Color.Blue, 80)

            Dim p1 As New Point(40, 100)
            ' The bar grows upward from y = 100, treating column 3 as a fraction of full; a value
            ' of 0.25 gives an end point at y = 75, a 25-pixel bar inside the 80-pixel-wide pen.
            Dim p2 As New Point(40, 100 - 100 * OutputDataArray(Animation_Row, 3))
            g1.DrawLine(a1, p1, p2)
            a1.Dispose()
            g1.Dispose()
            ' The date is built from input columns 2, 3 and 1 in the same order the save file uses
            ' for its Date field.
            Lbl_AnimDate.Text = InputDataArray(Animation_Row, 2).ToString + "/" + InputDataArray(Animation_Row, 3).ToString + "/" + InputDataArray(Animation_Row, 1).ToString
        Else
            Exit Sub
        End If
    End Sub

    Private Sub But_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Stop.Click
        ' Animation_Row is kept, so pressing Animate again resumes from the current row.
        SystemTimer.Stop()
    End Sub

    Private Sub AniResetBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AniResetBut.Click
        SystemTimer.Stop()

        ' Row 1 is the first data row, the same row where the save loop starts; the cistern bar is
        ' not redrawn until the next tick.
        Animation_Row = 1

        Lbl_AnimDate.Text = InputDataArray(Animation_Row, 2).ToString + "/" + InputDataArray(Animation_Row, 3).ToString + "/" + InputDataArray(Animation_Row, 1).ToString

    End Sub

    Private Sub ScrollSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollSpeed.Scroll
        ' Changing the slider while the animation runs takes effect on the next tick, using the
        ' same formula as the Animate button.
        SystemTimer.Interval = Animation_Rate / ScrollSpeed.Value
    End Sub


#End Region

#Region "Output Save Functions"

    ''' <summary>
    ''' Both branches write the same header block of inputs and summary outputs; they differ only in
    ''' the data table, where hourly runs add an Hour column taken from input column 5.
    ''' </summary>
    Private Sub SaveBrowse_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBrowse_But.Click

        OutSaveFileDialog.Filter = "csv files (*.csv)|*.csv|All files (*.*)|*.*"
        If OutSaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            OutputFileName = OutSaveFileDialog.FileName
            If Hourly_Simulation = False Then
                Dim MyWriter As StreamWriter
                ' Passing False overwrites any existing file instead of appending to it.
                MyWriter = My.Computer.FileSystem.OpenTextFileWriter(OutputFileName, False)
                MyWriter.WriteLine("Rainwater Harvester 1.5")
                MyWriter.WriteLine("")
                MyWriter.WriteLine("Model Inputs:")
                MyWriter.WriteLine("Input Data File: " & InputFileName.ToString)
                MyWriter.WriteLine("Roof Area: " & Roof_Area.ToString)
                MyWriter.WriteLine("Capture Factor: " & Capture_Ratio.ToString)
                MyWriter.WriteLine("City: " & City)
                MyWriter.WriteLine("Water Cost: " & Water_Cost.ToString)
                MyWriter.WriteLine("Nitrogen: " & Nitrogen_Conc.ToString)
                MyWriter.WriteLine("First Flush Depth: " & First_Flush_Depth.ToString)
                MyWriter.WriteLine("Cistern Volume: " & Cistern_Vol_Max.ToString)
                MyWriter.WriteLine("Cistern Cost: " & Cistern_Cost.ToString)
                MyWriter.WriteLine("")
                MyWriter.WriteLine("Model Outputs:")
                ' Summary values are copied from the text boxes exactly as displayed, so they
                ' reflect whatever the last run wrote there.
                MyWriter.WriteLine("Total Vol. Captured: " & TB_VolCapt.Text)
                MyWriter.WriteLine("Usage Replaced: " & TB_UsageReplaced.Text)
                MyWriter.WriteLine("Annual Water Usage: " & TB_TotalUsed.Text)
                MyWriter.WriteLine("Annual Water Savings: " & TB_Savings.Text)
                MyWriter.WriteLine("Overflow Frequency: " & TB_OverflowEvents.Text)
                MyWriter.WriteLine("Dry Cistern Frequency: " & TB_Failure.Text)
                MyWriter.WriteLine("First Flush Vol. Capt: " & TB_FirstFlushVol.Text)
                MyWriter.WriteLine("Annual Nitrogen Removed: " & TB_NitrogenOut.Text)
                MyWriter.WriteLine("Payback Period: " & TB_PaybackPeriod.Text)
                MyWriter.WriteLine("")
                MyWriter.WriteLine("Date,Rainfall (in.),Cistern Vol. (gal.),Overflow (gal.)")

                ' Rows 1 through num_rows - 1 are written, so row 0 of the arrays never appears in
                ' the file.
                For i = 1 To (num_rows - 1)
                    ' Fields are joined with commas and not quoted: input column 4 is rainfall,
                    ' output column 2 is cistern volume and output column 4 is overflow.
                    MyWriter.WriteLine(InputDataArray(i, 2).ToString + "/" + InputDataArray(i, 3).ToString + "/" + InputDataArray(i, 1) + "," + InputDataArray(i, 4).ToString + "," + OutputDataArray(i, 2).ToString + "," & OutputDataArray(i, 4))
                Next

                ' Closing flushes the buffered lines to disk; the file may be incomplete until
                ' this runs.
                MyWriter.Close()
            Else
                Dim MyWriter2 As StreamWriter
                MyWriter2 = My.Computer.FileSystem.OpenTextFileWriter(OutputFileName, False)
                MyWriter2.WriteLine("Rainwater Harvester 1.5")
                MyWriter2.WriteLine("")
                MyWriter2.WriteLine("Model Inputs:")
                MyWriter2.WriteLine("Input Data File: " & InputFileName.ToString)
                MyWriter2.WriteLine("Roof Area: " & Roof_Area.ToString)
                MyWriter2.WriteLine("Capture Factor: " & Capture_Ratio.ToString)
                MyWriter2.WriteLine("City: " & City)
                MyWriter2.WriteLine("Water Cost: " & Water_Cost.ToString)
                MyWriter2.WriteLine("Nitrogen: " & Nitrogen_Conc.ToString)
                MyWriter2.WriteLine("First Flush Depth: " & First_Flush_Depth.ToString)
                MyWriter2.WriteLine("Cistern Volume: " & Cistern_Vol_Max.ToString)
                MyWriter2.WriteLine("Cistern Cost: " & Cistern_Cost.ToString)

                MyWriter2.WriteLine("")
                MyWriter2.WriteLine("Model Outputs:")
                MyWriter2.WriteLine("Total Vol. Captured: " & TB_VolCapt.Text)
                MyWriter2.WriteLine("Usage Replaced: " & TB_UsageReplaced.Text)
                MyWriter2.WriteLine("Annual Water Usage: " & TB_TotalUsed.Text)
                MyWriter2.WriteLine("Annual Water Savings: " & TB_Savings.Text)
                MyWriter2.WriteLine("Overflow Frequency: " & TB_OverflowEvents.Text)
                MyWriter2.WriteLine("Dry Cistern Frequency: " & TB_Failure.Text)
                MyWriter2.WriteLine("First Flush Vol. Capt: " & TB_FirstFlushVol.Text)
                MyWriter2.WriteLine("Annual Nitrogen Removed: " & TB_NitrogenOut.Text)
                MyWriter2.WriteLine("Payback Period: " & TB_PaybackPeriod.Text)
                MyWriter2.WriteLine("")
                MyWriter2.WriteLine("Date,Hour,Rainfall (in.),Cistern Vol. (gal.),Overflow (gal.)")

                For i = 1 To (num_rows - 1)
                    ' Same layout as the daily row with the hour from input column 5 inserted
                    ' after the date.
                    MyWriter2.WriteLine(InputDataArray(i, 2).ToString + "/" + InputDataArray(i, 3).ToString + "/" + InputDataArray(i, 1) + "," + InputDataArray(i, 4).ToString + "," + InputDataArray(i, 5).ToString + "," + OutputDataArray(i, 2).ToString + "," & OutputDataArray(i, 4))
                Next
                ' Flushes and releases the hourly file in the same way as the daily branch.
                MyWriter2.Close()
            End If
        End If

    End Sub

#End Region

End Class
