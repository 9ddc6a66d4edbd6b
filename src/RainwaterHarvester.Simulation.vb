' Runs a rainwater cistern water balance when the Simulate button is clicked, then writes yearly
' results, percentages and a graph series back to the form. Form entries are checked and parsed
' into shared fields, and a comma-separated rain file is loaded into InputDataArray; the file's
' width picks a daily loop (five fields per line) or an hourly loop (six). Each step starts from
' the volume the previous step stored in OutputDataArray and may top it up with backup water. It
' then adds roof runoff plus alternate supply, spills any excess, and takes out demand built from
' fixed, weekday, toilet and irrigation use, capped at what is on hand. A soil-water store decides
' when irrigation demand is added. Running totals feed a summary that divides by the simulated
' years, fills GraphArray and sets visibility flags that the next run reads when it copies results
' into the _Prev boxes.
Imports ZedGraph
Imports ZedGraph.GraphPane
Imports ZedGraph.Axis
Imports ZedGraph.Scale
Imports System.IO
Imports System.Windows.Forms
Imports System.Object

Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in three stages nested inside the input checks: parse the form into shared fields,
    ''' load the rain file and step through its rows, then summarise. A blank required entry, a
    ''' missing file or a wrong column count ends the run after a message, before any result box is
    ''' written. Text that is not a valid number makes Double.Parse or Int32.Parse throw instead,
    ''' because nothing here catches exceptions.
    ''' </summary>
    Private Sub SimulateBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimulateBut.Click
        'Purpose: To Perform Daily or Hourly Simulations

        'Declare Variables
        Dim Alternate_Water As Double
        ' Per-day usage picked by month and weekday on every step. The hourly loop then zeroes it
        ' for unticked hours and divides it by Hours_Used, so it is rebuilt from the monthly
        ' fields each hour.
        Dim WeekDayUsage As Double
        Dim DayToiletVolume As Double
        Dim DayFirstFlushRainfall As Double
        Dim sr As StreamReader
        Dim nextLine As String
        ' In the hourly loop, the rain total since the last hour 0. It drives both the first-flush
        ' split and the once-a-day soil-water update at hour 23.
        Dim Daily_First_Flush As Double
        ' Runs 1 to 7, and 1 selects the Sun_ fields, 2 the Mon_ fields, and so on to 7 for Sat_.
        ' The toilet rule treats 1 and 7 as the weekend.
        Dim Day_Of_Week As Integer
        ' Days_Used and Days_Shorted count simulation steps, not calendar days. In hourly runs
        ' they count hours, so the failure percentage is a share of hours.
        Dim Days_Used As Integer
        Dim Days_Shorted As Integer
        Dim Failure_Frequency As Double
        Dim First_Flush_Rainfall_Percent As Double
        Dim i As Integer
        Dim x As Integer
        Dim Current_Month As Integer
        Dim Tot_Nitrogen_Out As Double
        Dim num_cols As Integer
        Dim Tot_Event_Overflow As Double
        Dim Events_Overflowed As Integer
        Dim Overflow_Days_Percent As Double
        Dim Nitrogen_Standard_Net As Double
        Dim Payback_Period As Double
        Dim First_Flush_Rainfall As Double
        Dim counter2 As Integer
        Dim Inputs As ArrayList
        Dim counter1 As Integer
        ' Counts steps with rain above zero, not a volume. It is the denominator of the overflow
        ' percentage.
        Dim Any_Rain_Captured As Integer
        Dim Simulation_Length As Double
        Dim Additional_Water_Cost As Double
        Dim Backup_Water_Used As Double
        Dim Tot_Event_Flush_First As Double
        Dim Tot_Savings As Double
        Dim Tot_Water_Captured As Double
        Dim Tot_Water_Used As Double
        Dim Total_Collected As Double
        Dim Total_Volume_Used As Double
        Dim Usage_Replaced_Percent As Double
        Dim DayVolumeCaptured As Double
        Dim Volume_Captured As Double
        Dim water As Double
        Dim DayVolumeUsed As Double
        Dim inputRow As Object
        Dim inputValue As Object
        Dim ArrayRow As Integer
        Dim ArrayNum As Integer
        ' True once the hour in which the day's rain passed First_Flush_Depth has added its
        ' partial first-flush volume. It is cleared at every hour 0.
        Dim First_Flush_Counted As Boolean
        Dim Day_Last_Rain As Integer

        ' The progress bar is given new limits during the file load and again in each loop, so
        ' this value only shows that a run has begun.
        ProgressBar.Value = 1

        'Keep the Previous Results
        TB_VolCapt_Prev.Text = TB_VolCapt.Text
        TB_UsageReplaced_Prev.Text = TB_UsageReplaced.Text
        TB_TotalUsed_Prev.Text = TB_TotalUsed.Text
        TB_Savings_Prev.Text = TB_Savings.Text
        TB_BackupWaterUsed_Prev.Text = TB_BackupWaterUsed.Text
        TB_BackupWaterCost_Prev.Text = TB_BackupWaterCost.Text
        TB_OverflowEvents_Prev.Text = TB_OverflowEvents.Text
        TB_Failure_Prev.Text = TB_Failure.Text
        TB_FirstFlushVol_Prev.Text = TB_FirstFlushVol.Text
        TB_NitrogenOut_Prev.Text = TB_NitrogenOut.Text
        TB_PaybackPeriod_Prev.Text = TB_PaybackPeriod.Text

        ' NitrogenOutVisible and FirstFlushVolVisible still hold the state set at the end of the
        ' previous run. The _Prev boxes therefore show or hide together with the values just copied
        ' into them.
        If FirstFlushVolVisible = True Then
            TB_FirstFlushVol_Prev.Visible = True
        Else
            TB_FirstFlushVol_Prev.Visible = False
        End If

        If NitrogenOutVisible = True Then
            TB_NitrogenOut_Prev.Visible = True
        Else
            TB_NitrogenOut_Prev.Visible = False
        End If

        ' InputFileName follows the text box through FileNameBox_TextChanged. The text box value
        ' is copied in again and checked again before the file is read.
        If File.Exists(InputFileName) Then
        Else
            MessageBox.Show("Input File Does Not Exist")
            Exit Sub
        End If

        'Check the Inputs
        If Trim(TB_RoofArea.Text) = "" Then
            MessageBox.Show("Enter Roof Area")
        ElseIf Trim(TB_MaxVolume.Text) = "" Then
            MessageBox.Show("Enter Cistern Volume")
        ElseIf Trim(TB_CaptureFactor.Text) = "" Then
            MessageBox.Show("Enter Capture Factor")
        ElseIf Trim(TB_CisternCost.Text) = "" Then
            MessageBox.Show("Enter Cistern Cost")
        ElseIf Trim(TB_FirstFlush.Text) = "" Then
            MessageBox.Show("Enter First Flush Depth")
        ElseIf Trim(TB_WaterCost.Text) = "" Then
            MessageBox.Show("Enter Water Cost or Select a City")
        ElseIf Trim(TB_Nitrogen.Text) = "" Then
            MessageBox.Show("Enter Nitrogen Concentration or Select a City")
        Else
            ' Blank optional boxes are filled with the text "0". The form then shows the zeros
            ' afterwards, and the parsing below reads those boxes as zero.
            If Trim(TB_DailyUsage.Text) = "" Then TB_DailyUsage.Text = 0
            If Trim(TB_PeopleFlushing.Text) = "" Then TB_PeopleFlushing.Text = 0
            ' The flush volume is demanded only when the people count is not zero. The comparison
            ' converts the box text to a number, so non-numeric text in the people box throws
            ' here.
            If Trim(TB_GallonsFlush.Text) = "" And TB_PeopleFlushing.Text <> 0 Then
                MessageBox.Show("Enter Toilet Flush Volume")
            Else
                If Trim(TB_SewerCost.Text) = "" Then TB_SewerCost.Text = 0
                ' With the backup option on, both percentage levels are required. Unlike the chain
                ' above, a blank one leaves the method at once through Exit Sub.
                If Trim(TB_BackupTrigger.Text) = "" And CB_WaterBackup.Checked Then MessageBox.Show("Enter % of Cistern Volume to Start Filling with Backup Water") : Exit Sub
                If Trim(TB_BackupStop.Text) = "" And CB_WaterBackup.Checked Then MessageBox.Show("Enter % of Cistern Volume to Stop Filling with Backup Water") : Exit Sub

                'Monthly Alternate Water Supply
                If Trim(TB_Jan.Text) = "" Then TB_Jan.Text = 0
                If Trim(TB_Feb.Text) = "" Then TB_Feb.Text = 0
                If Trim(TB_Mar.Text) = "" Then TB_Mar.Text = 0
                If Trim(TB_Apr.Text) = "" Then TB_Apr.Text = 0
                If Trim(TB_May.Text) = "" Then TB_May.Text = 0
                If Trim(TB_Jun.Text) = "" Then TB_Jun.Text = 0
                If Trim(TB_Jul.Text) = "" Then TB_Jul.Text = 0
                If Trim(TB_Aug.Text) = "" Then TB_Aug.Text = 0
                If Trim(TB_Sep.Text) = "" Then TB_Sep.Text = 0
                If Trim(TB_Oct.Text) = "" Then TB_Oct.Text = 0
                If Trim(TB_Nov.Text) = "" Then TB_Nov.Text = 0
                If Trim(TB_Dec.Text) = "" Then TB_Dec.Text = 0

                ' These supply values are read once per run and then picked up each step by the
                ' month selects in both loops. A value of 24 adds 24 a day in daily mode and 1 an
                ' hour in hourly mode, which is the same 24 a day.
                Jan_Supply = Double.Parse(TB_Jan.Text)
                Feb_Supply = Double.Parse(TB_Feb.Text)
                Mar_Supply = Double.Parse(TB_Mar.Text)
                Apr_Supply = Double.Parse(TB_Apr.Text)
                May_Supply = Double.Parse(TB_May.Text)
                Jun_Supply = Double.Parse(TB_Jun.Text)
                Jul_Supply = Double.Parse(TB_Jul.Text)
                Aug_Supply = Double.Parse(TB_Aug.Text)
                Sep_Supply = Double.Parse(TB_Sep.Text)
                Oct_Supply = Double.Parse(TB_Oct.Text)
                Nov_Supply = Double.Parse(TB_Nov.Text)
                Dec_Supply = Double.Parse(TB_Dec.Text)

                'Daily Usage by Month
                If Trim(TB_Sun_Jan.Text) = "" Then TB_Sun_Jan.Text = 0
                If Trim(TB_Mon_Jan.Text) = "" Then TB_Mon_Jan.Text = 0
                If Trim(TB_Tue_Jan.Text) = "" Then TB_Tue_Jan.Text = 0
                If Trim(TB_Wed_Jan.Text) = "" Then TB_Wed_Jan.Text = 0
                If Trim(TB_Thu_Jan.Text) = "" Then TB_Thu_Jan.Text = 0
                If Trim(TB_Fri_Jan.Text) = "" Then TB_Fri_Jan.Text = 0
                If Trim(TB_Sat_Jan.Text) = "" Then TB_Sat_Jan.Text = 0
                If Trim(TB_Sun_Feb.Text) = "" Then TB_Sun_Feb.Text = 0
                If Trim(TB_Mon_Feb.Text) = "" Then TB_Mon_Feb.Text = 0
                If Trim(TB_Tue_Feb.Text) = "" Then TB_Tue_Feb.Text = 0
                If Trim(TB_Wed_Feb.Text) = "" Then TB_Wed_Feb.Text = 0
                If Trim(TB_Thu_Feb.Text) = "" Then TB_Thu_Feb.Text = 0
                If Trim(TB_Fri_Feb.Text) = "" Then TB_Fri_Feb.Text = 0
                If Trim(TB_Sat_Feb.Text) = "" Then TB_Sat_Feb.Text = 0
                If Trim(TB_Sun_Mar.Text) = "" Then TB_Sun_Mar.Text = 0
                If Trim(TB_Mon_Mar.Text) = "" Then TB_Mon_Mar.Text = 0
                If Trim(TB_Tue_Mar.Text) = "" Then TB_Tue_Mar.Text = 0
                If Trim(TB_Wed_Mar.Text) = "" Then TB_Wed_Mar.Text = 0
                If Trim(TB_Thu_Mar.Text) = "" Then TB_Thu_Mar.Text = 0
                If Trim(TB_Fri_Mar.Text) = "" Then TB_Fri_Mar.Text = 0
                If Trim(TB_Sat_Mar.Text) = "" Then TB_Sat_Mar.Text = 0
                If Trim(TB_Sun_Apr.Text) = "" Then TB_Sun_Apr.Text = 0
                If Trim(TB_Mon_Apr.Text) = "" Then TB_Mon_Apr.Text = 0
                If Trim(TB_Tue_Apr.Text) = "" Then TB_Tue_Apr.Text = 0
                If Trim(TB_Wed_Apr.Text) = "" Then TB_Wed_Apr.Text = 0
                If Trim(TB_Thu_Apr.Text) = "" Then TB_Thu_Apr.Text = 0
                If Trim(TB_Fri_Apr.Text) = "" Then TB_Fri_Apr.Text = 0
                If Trim(TB_Sat_Apr.Text) = "" Then TB_Sat_Apr.Text = 0
                If Trim(TB_Sun_May.Text) = "" Then TB_Sun_May.Text = 0
                If Trim(TB_Mon_May.Text) = "" Then TB_Mon_May.Text = 0
                If Trim(TB_Tue_May.Text) = "" Then TB_Tue_May.Text = 0
                If Trim(TB_Wed_May.Text) = "" Then TB_Wed_May.Text = 0
                If Trim(TB_Thu_May.Text) = "" Then TB_Thu_May.Text = 0
                If Trim(TB_Fri_May.Text) = "" Then TB_Fri_May.Text = 0
                If Trim(TB_Sat_May.Text) = "" Then TB_Sat_May.Text = 0
                If Trim(TB_Sun_Jun.Text) = "" Then TB_Sun_Jun.Text = 0
                If Trim(TB_Mon_Jun.Text) = "" Then TB_Mon_Jun.Text = 0
                If Trim(TB_Tue_Jun.Text) = "" Then TB_Tue_Jun.Text = 0
                If Trim(TB_Wed_Jun.Text) = "" Then TB_Wed_Jun.Text = 0
                If Trim(TB_Thu_Jun.Text) = "" Then TB_Thu_Jun.Text = 0
                If Trim(TB_Fri_Jun.Text) = "" Then TB_Fri_Jun.Text = 0
                If Trim(TB_Sat_Jun.Text) = "" Then TB_Sat_Jun.Text = 0
                If Trim(TB_Sun_Jul.Text) = "" Then TB_Sun_Jul.Text = 0
                If Trim(TB_Mon_Jul.Text) = "" Then TB_Mon_Jul.Text = 0
                If Trim(TB_Tue_Jul.Text) = "" Then TB_Tue_Jul.Text = 0
                If Trim(TB_Wed_Jul.Text) = "" Then TB_Wed_Jul.Text = 0
                If Trim(TB_Thu_Jul.Text) = "" Then TB_Thu_Jul.Text = 0
                If Trim(TB_Fri_Jul.Text) = "" Then TB_Fri_Jul.Text = 0
                If Trim(TB_Sat_Jul.Text) = "" Then TB_Sat_Jul.Text = 0
                If Trim(TB_Sun_Aug.Text) = "" Then TB_Sun_Aug.Text = 0
                If Trim(TB_Mon_Aug.Text) = "" Then TB_Mon_Aug.Text = 0
                If Trim(TB_Tue_Aug.Text) = "" Then TB_Tue_Aug.Text = 0
                If Trim(TB_Wed_Aug.Text) = "" Then TB_Wed_Aug.Text = 0
                If Trim(TB_Thu_Aug.Text) = "" Then TB_Thu_Aug.Text = 0
                If Trim(TB_Fri_Aug.Text) = "" Then TB_Fri_Aug.Text = 0
                If Trim(TB_Sat_Aug.Text) = "" Then TB_Sat_Aug.Text = 0
                If Trim(TB_Sun_Sep.Text) = "" Then TB_Sun_Sep.Text = 0
                If Trim(TB_Mon_Sep.Text) = "" Then TB_Mon_Sep.Text = 0
                If Trim(TB_Tue_Sep.Text) = "" Then TB_Tue_Sep.Text = 0
                If Trim(TB_Wed_Sep.Text) = "" Then TB_Wed_Sep.Text = 0
                If Trim(TB_Thu_Sep.Text) = "" Then TB_Thu_Sep.Text = 0
                If Trim(TB_Fri_Sep.Text) = "" Then TB_Fri_Sep.Text = 0
                If Trim(TB_Sat_Sep.Text) = "" Then TB_Sat_Sep.Text = 0
                If Trim(TB_Sun_Oct.Text) = "" Then TB_Sun_Oct.Text = 0
                If Trim(TB_Mon_Oct.Text) = "" Then TB_Mon_Oct.Text = 0
                If Trim(TB_Tue_Oct.Text) = "" Then TB_Tue_Oct.Text = 0
                If Trim(TB_Wed_Oct.Text) = "" Then TB_Wed_Oct.Text = 0
                If Trim(TB_Thu_Oct.Text) = "" Then TB_Thu_Oct.Text = 0
                If Trim(TB_Fri_Oct.Text) = "" Then TB_Fri_Oct.Text = 0
                If Trim(TB_Sat_Oct.Text) = "" Then TB_Sat_Oct.Text = 0
                If Trim(TB_Sun_Nov.Text) = "" Then TB_Sun_Nov.Text = 0
                If Trim(TB_Mon_Nov.Text) = "" Then TB_Mon_Nov.Text = 0
                If Trim(TB_Tue_Nov.Text) = "" Then TB_Tue_Nov.Text = 0
                If Trim(TB_Wed_Nov.Text) = "" Then TB_Wed_Nov.Text = 0
                If Trim(TB_Thu_Nov.Text) = "" Then TB_Thu_Nov.Text = 0
                If Trim(TB_Fri_Nov.Text) = "" Then TB_Fri_Nov.Text = 0
                If Trim(TB_Sat_Nov.Text) = "" Then TB_Sat_Nov.Text = 0
                If Trim(TB_Sun_Dec.Text) = "" Then TB_Sun_Dec.Text = 0
                If Trim(TB_Mon_Dec.Text) = "" Then TB_Mon_Dec.Text = 0
                If Trim(TB_Tue_Dec.Text) = "" Then TB_Tue_Dec.Text = 0
                If Trim(TB_Wed_Dec.Text) = "" Then TB_Wed_Dec.Text = 0
                If Trim(TB_Thu_Dec.Text) = "" Then TB_Thu_Dec.Text = 0
                If Trim(TB_Fri_Dec.Text) = "" Then TB_Fri_Dec.Text = 0
                If Trim(TB_Sat_Dec.Text) = "" Then TB_Sat_Dec.Text = 0

                ' Each value is a per-day amount. The loops choose one by the row's month and by
                ' Day_Of_Week, and it is added on top of Daily_Usage, toilet volume and
                ' irrigation.
                Sun_Jan_Usage = Double.Parse(TB_Sun_Jan.Text)
                Mon_Jan_Usage = Double.Parse(TB_Mon_Jan.Text)
                Tue_Jan_Usage = Double.Parse(TB_Tue_Jan.Text)
                Wed_Jan_Usage = Double.Parse(TB_Wed_Jan.Text)
                Thu_Jan_Usage = Double.Parse(TB_Thu_Jan.Text)
                Fri_Jan_Usage = Double.Parse(TB_Fri_Jan.Text)
                Sat_Jan_Usage = Double.Parse(TB_Sat_Jan.Text)
                Sun_Feb_Usage = Double.Parse(TB_Sun_Feb.Text)
                Mon_Feb_Usage = Double.Parse(TB_Mon_Feb.Text)
                Tue_Feb_Usage = Double.Parse(TB_Tue_Feb.Text)
                Wed_Feb_Usage = Double.Parse(TB_Wed_Feb.Text)
                Thu_Feb_Usage = Double.Parse(TB_Thu_Feb.Text)
                Fri_Feb_Usage = Double.Parse(TB_Fri_Feb.Text)
                Sat_Feb_Usage = Double.Parse(TB_Sat_Feb.Text)
                Sun_Mar_Usage = Double.Parse(TB_Sun_Mar.Text)
                Mon_Mar_Usage = Double.Parse(TB_Mon_Mar.Text)
                Tue_Mar_Usage = Double.Parse(TB_Tue_Mar.Text)
                Wed_Mar_Usage = Double.Parse(TB_Wed_Mar.Text)
                Thu_Mar_Usage = Double.Parse(TB_Thu_Mar.Text)
                Fri_Mar_Usage = Double.Parse(TB_Fri_Mar.Text)
                Sat_Mar_Usage = Double.Parse(TB_Sat_Mar.Text)
                Sun_Apr_Usage = Double.Parse(TB_Sun_Apr.Text)
                Mon_Apr_Usage = Double.Parse(TB_Mon_Apr.Text)
                Tue_Apr_Usage = Double.Parse(TB_Tue_Apr.Text)
                Wed_Apr_Usage = Double.Parse(TB_Wed_Apr.Text)
                Thu_Apr_Usage = Double.Parse(TB_Thu_Apr.Text)
                Fri_Apr_Usage = Double.Parse(TB_Fri_Apr.Text)
                Sat_Apr_Usage = Double.Parse(TB_Sat_Apr.Text)
                Sun_May_Usage = Double.Parse(TB_Sun_May.Text)
                Mon_May_Usage = Double.Parse(TB_Mon_May.Text)
                Tue_May_Usage = Double.Parse(TB_Tue_May.Text)
                Wed_May_Usage = Double.Parse(TB_Wed_May.Text)
                Thu_May_Usage = Double.Parse(TB_Thu_May.Text)
                Fri_May_Usage = Double.Parse(TB_Fri_May.Text)
                Sat_May_Usage = Double.Parse(TB_Sat_May.Text)
                Sun_Jun_Usage = Double.Parse(TB_Sun_Jun.Text)
                Mon_Jun_Usage = Double.Parse(TB_Mon_Jun.Text)
                Tue_Jun_Usage = Double.Parse(TB_Tue_Jun.Text)
                Wed_Jun_Usage = Double.Parse(TB_Wed_Jun.Text)
                Thu_Jun_Usage = Double.Parse(TB_Thu_Jun.Text)
                Fri_Jun_Usage = Double.Parse(TB_Fri_Jun.Text)
                Sat_Jun_Usage = Double.Parse(TB_Sat_Jun.Text)
                Sun_Jul_Usage = Double.Parse(TB_Sun_Jul.Text)
                Mon_Jul_Usage = Double.Parse(TB_Mon_Jul.Text)
                Tue_Jul_Usage = Double.Parse(TB_Tue_Jul.Text)
                Wed_Jul_Usage = Double.Parse(TB_Wed_Jul.Text)
                Thu_Jul_Usage = Double.Parse(TB_Thu_Jul.Text)
                Fri_Jul_Usage = Double.Parse(TB_Fri_Jul.Text)
                Sat_Jul_Usage = Double.Parse(TB_Sat_Jul.Text)
                Sun_Aug_Usage = Double.Parse(TB_Sun_Aug.Text)
                Mon_Aug_Usage = Double.Parse(TB_Mon_Aug.Text)
                Tue_Aug_Usage = Double.Parse(TB_Tue_Aug.Text)
                Wed_Aug_Usage = Double.Parse(TB_Wed_Aug.Text)
                Thu_Aug_Usage = Double.Parse(TB_Thu_Aug.Text)
                Fri_Aug_Usage = Double.Parse(TB_Fri_Aug.Text)
                Sat_Aug_Usage = Double.Parse(TB_Sat_Aug.Text)
                Sun_Sep_Usage = Double.Parse(TB_Sun_Sep.Text)
                Mon_Sep_Usage = Double.Parse(TB_Mon_Sep.Text)
                Tue_Sep_Usage = Double.Parse(TB_Tue_Sep.Text)
                Wed_Sep_Usage = Double.Parse(TB_Wed_Sep.Text)
                Thu_Sep_Usage = Double.Parse(TB_Thu_Sep.Text)
                Fri_Sep_Usage = Double.Parse(TB_Fri_Sep.Text)
                Sat_Sep_Usage = Double.Parse(TB_Sat_Sep.Text)
                Sun_Oct_Usage = Double.Parse(TB_Sun_Oct.Text)
                Mon_Oct_Usage = Double.Parse(TB_Mon_Oct.Text)
                Tue_Oct_Usage = Double.Parse(TB_Tue_Oct.Text)
                Wed_Oct_Usage = Double.Parse(TB_Wed_Oct.Text)
                Thu_Oct_Usage = Double.Parse(TB_Thu_Oct.Text)
                Fri_Oct_Usage = Double.Parse(TB_Fri_Oct.Text)
                Sat_Oct_Usage = Double.Parse(TB_Sat_Oct.Text)
                Sun_Nov_Usage = Double.Parse(TB_Sun_Nov.Text)
                Mon_Nov_Usage = Double.Parse(TB_Mon_Nov.Text)
                Tue_Nov_Usage = Double.Parse(TB_Tue_Nov.Text)
                Wed_Nov_Usage = Double.Parse(TB_Wed_Nov.Text)
                Thu_Nov_Usage = Double.Parse(TB_Thu_Nov.Text)
                Fri_Nov_Usage = Double.Parse(TB_Fri_Nov.Text)
                Sat_Nov_Usage = Double.Parse(TB_Sat_Nov.Text)
                Sun_Dec_Usage = Double.Parse(TB_Sun_Dec.Text)
                Mon_Dec_Usage = Double.Parse(TB_Mon_Dec.Text)
                Tue_Dec_Usage = Double.Parse(TB_Tue_Dec.Text)
                Wed_Dec_Usage = Double.Parse(TB_Wed_Dec.Text)
                Thu_Dec_Usage = Double.Parse(TB_Thu_Dec.Text)
                Fri_Dec_Usage = Double.Parse(TB_Fri_Dec.Text)
                Sat_Dec_Usage = Double.Parse(TB_Sat_Dec.Text)

                'Hours of Usage
                Midnight_Usage = CB_Midnight.Checked
                AM1_Usage = CB_1AM.Checked
                AM2_Usage = CB_2AM.Checked
                AM3_Usage = CB_3AM.Checked
                AM4_Usage = CB_4AM.Checked
                AM5_Usage = CB_5AM.Checked
                AM6_Usage = CB_6AM.Checked
                AM7_Usage = CB_7AM.Checked
                AM8_Usage = CB_8AM.Checked
                AM9_Usage = CB_9AM.Checked
                AM10_Usage = CB_10AM.Checked
                AM11_Usage = CB_11AM.Checked
                Noon_Usage = CB_Noon.Checked
                PM1_Usage = CB_1PM.Checked
                PM2_Usage = CB_2PM.Checked
                PM3_Usage = CB_3PM.Checked
                PM4_Usage = CB_4PM.Checked
                PM5_Usage = CB_5PM.Checked
                PM6_Usage = CB_6PM.Checked
                PM7_Usage = CB_7PM.Checked
                PM8_Usage = CB_8PM.Checked
                PM9_Usage = CB_9PM.Checked
                PM10_Usage = CB_10PM.Checked
                PM11_Usage = CB_11PM.Checked

                'Irrigation Inputs
                If Trim(TB_AllowableDepletion.Text) = "" Then TB_AllowableDepletion.Text = 0
                If Trim(TB_PlantAvailWater.Text) = "" Then TB_PlantAvailWater.Text = 0
                If Trim(TB_RootDepth.Text) = "" Then TB_RootDepth.Text = 0
                If Trim(TB_IrrigatedArea.Text) = "" Then TB_IrrigatedArea.Text = 0
                If Trim(TB_Irr_Eff.Text) = "" Then TB_Irr_Eff.Text = 0
                If Trim(TB_Jan_PET.Text) = "" Then TB_Jan_PET.Text = 0
                If Trim(TB_Feb_PET.Text) = "" Then TB_Feb_PET.Text = 0
                If Trim(TB_Mar_PET.Text) = "" Then TB_Mar_PET.Text = 0
                If Trim(TB_Apr_PET.Text) = "" Then TB_Apr_PET.Text = 0
                If Trim(TB_May_PET.Text) = "" Then TB_May_PET.Text = 0
                If Trim(TB_Jun_PET.Text) = "" Then TB_Jun_PET.Text = 0
                If Trim(TB_Jul_PET.Text) = "" Then TB_Jul_PET.Text = 0
                If Trim(TB_Aug_PET.Text) = "" Then TB_Aug_PET.Text = 0
                If Trim(TB_Sep_PET.Text) = "" Then TB_Sep_PET.Text = 0
                If Trim(TB_Oct_PET.Text) = "" Then TB_Oct_PET.Text = 0
                If Trim(TB_Nov_PET.Text) = "" Then TB_Nov_PET.Text = 0
                If Trim(TB_Dec_PET.Text) = "" Then TB_Dec_PET.Text = 0

                ' Plant_Avail_Water and Root_Depth multiply into PAW_Depth below, and
                ' Allowable_Depletion is a percentage of that store.
                Plant_Avail_Water = Double.Parse(TB_PlantAvailWater.Text)
                Allowable_Depletion = Double.Parse(TB_AllowableDepletion.Text)
                Root_Depth = Double.Parse(TB_RootDepth.Text)
                Irrigated_Area = Double.Parse(TB_IrrigatedArea.Text)
                Irrigation_Efficiency = Double.Parse(TB_Irr_Eff.Text)

                ' Each monthly tick is copied into Irrigation_Month by the month select in the
                ' loops. An unticked month zeroes the irrigation volume after the soil store has
                ' already been refilled.
                Jan_Irr = CB_Irr_Jan.Checked
                Feb_Irr = CB_Irr_Feb.Checked
                Mar_Irr = CB_Irr_Mar.Checked
                Apr_Irr = CB_Irr_Apr.Checked
                May_Irr = CB_Irr_May.Checked
                Jun_Irr = CB_Irr_Jun.Checked
                Jul_Irr = CB_Irr_Jul.Checked
                Aug_Irr = CB_Irr_Aug.Checked
                Sep_Irr = CB_Irr_Sep.Checked
                Oct_Irr = CB_Irr_Oct.Checked
                Nov_Irr = CB_Irr_Nov.Checked
                Dec_Irr = CB_Irr_Dec.Checked

                ' Each monthly PET value is subtracted whole from the soil store once per
                ' simulated day. The daily loop does this on every row, and the hourly loop only
                ' at hour 23.
                Jan_PET = Double.Parse(TB_Jan_PET.Text)
                Feb_PET = Double.Parse(TB_Feb_PET.Text)
                Mar_PET = Double.Parse(TB_Mar_PET.Text)
                Apr_PET = Double.Parse(TB_Apr_PET.Text)
                May_PET = Double.Parse(TB_May_PET.Text)
                Jun_PET = Double.Parse(TB_Jun_PET.Text)
                Jul_PET = Double.Parse(TB_Jul_PET.Text)
                Aug_PET = Double.Parse(TB_Aug_PET.Text)
                Sep_PET = Double.Parse(TB_Sep_PET.Text)
                Oct_PET = Double.Parse(TB_Oct_PET.Text)
                Nov_PET = Double.Parse(TB_Nov_PET.Text)
                Dec_PET = Double.Parse(TB_Dec_PET.Text)

                ' PAW_Depth is the soil store in the same inches as rainfall and PET, since it is
                ' divided by 12 into feet for the irrigation volume. For example, 0.15 × 12 = 1.8.
                PAW_Depth = Plant_Avail_Water * Root_Depth
                ' The store may drop by Allowable_Depletion percent before irrigation starts. For
                ' example, with PAW_Depth 1.8 and 50 %, irrigation starts once soil water falls
                ' below 0.9.
                Irrigation_Trigger = PAW_Depth * (Allowable_Depletion / 100)

                ' Update repaints the label at once. The loading and simulation loops below run on
                ' the UI thread with no pause for other messages, so otherwise the label would not
                ' change until the end.
                StatusLabel.Text = "Loading Input Files..."
                StatusLabel.Update()

                ' These fields feed every step's formulas. Cistern_Vol_Max also scales the backup
                ' levels and is the divisor of every stored fill fraction.
                Cistern_Vol_Max = Double.Parse(TB_MaxVolume.Text)
                Roof_Area = CDbl(TB_RoofArea.Text)
                Capture_Ratio = Double.Parse(TB_CaptureFactor.Text)
                Cistern_Cost = Double.Parse(TB_CisternCost.Text)
                First_Flush_Depth = Double.Parse(TB_FirstFlush.Text)
                Water_Cost = Double.Parse(TB_WaterCost.Text)
                Nitrogen_Conc = Double.Parse(TB_Nitrogen.Text)
                ' Daily_Usage and Toilet_People are per-day values here, which is what the daily
                ' loop uses directly.
                Daily_Usage = Double.Parse(TB_DailyUsage.Text)
                Toilet_People = Double.Parse(TB_PeopleFlushing.Text)
                Toilet_Flush_Vol = Double.Parse(TB_GallonsFlush.Text)
                Sewer_Cost = Double.Parse(TB_SewerCost.Text)

                ' The backup levels are read only when the option is on, and the backup checks in the
                ' daily and hourly loops use them only then.
                If CB_WaterBackup.Checked Then
                    Backup_Trigger = Double.Parse(TB_BackupTrigger.Text)
                    Backup_Stop = Double.Parse(TB_BackupStop.Text)
                End If

                InputFileName = TB_RainFileName.Text

                If File.Exists(InputFileName) Then
                Else
                    MessageBox.Show("Input File Does Not Exist")
                    Exit Sub
                End If

                'Read the Input File
                counter1 = -1
                counter2 = -1
                num_cols = -1
                ' num_rows ends as the index of the last line, one less than the line count. For
                ' example, a 3,653-line file gives 3652, and the ReDim of InputDataArray then sizes
                ' rows 0 through 3652.
                num_rows = -1
                ' The whole file is read into memory before any row is converted, so the array can
                ' be sized from the final counts.
                sr = File.OpenText(InputFileName)
                Inputs = New ArrayList
                nextLine = sr.ReadLine()
                ' VB compares a String with Nothing as if Nothing were an empty string. Reading
                ' therefore stops at the end of the file or at the first empty line, and any lines
                ' after that are not loaded.
                Do While nextLine <> Nothing
                    num_rows = num_rows + 1
                    ' Each line becomes a String array split on commas only. Spaces and quotes
                    ' stay inside the fields, and Int32.Parse and Double.Parse later allow leading
                    ' and trailing white space.
                    Inputs.Add(nextLine.Split(","c))
                    nextLine = sr.ReadLine()
                Loop
                sr.Close()

                'Count the Columns
                For Each inputRow In Inputs
                    num_cols = -1
                    For Each inputValue In inputRow
                        num_cols = num_cols + 1
                    Next
                Next

                ' Columns run from 0 to num_cols. A line with more fields than the final one is
                ' wrapped by the fill loop rather than extending the array.
                ReDim InputDataArray(num_rows, num_cols)

                'Fill the InputDataArray
                For Each inputRow In Inputs
                    counter1 = counter1 + 1
                    ' The bar tracks rows loaded, from 0 up to num_rows, which matches the range
                    ' the counter covers.
                    ProgressBar.Minimum = 0
                    ProgressBar.Maximum = num_rows
                    ProgressBar.Value = counter1
                    For Each inputValue In inputRow
                        counter2 = counter2 + 1
                        If counter2 > num_cols Then counter2 = 0
                        InputDataArray(counter1, counter2) = CStr(inputValue)
                    Next
                Next

                ' Five fields per line (num_cols 4) choose the daily simulation, and six (num_cols
                ' 5) choose the hourly one. Any other width shows the message and leaves every
                ' result box unchanged.
                If num_cols < 4 Or num_cols > 5 Then
                    MessageBox.Show("Input data file is not formatted correctly")
                Else
                    'Initialize Variables
                    x = 0
                    water = 0
                    Total_Collected = 0
                    DayVolumeCaptured = 0
                    Tot_Event_Overflow = 0
                    Days_Shorted = 0
                    DayVolumeUsed = 0
                    ' The weekday is advanced before it is used, so the first simulated row of a
                    ' daily run counts as day 5 and takes the Thu_ usage values. An hourly run
                    ' keeps 4 (Wed_) until its first hour-0 row.
                    Day_Of_Week = 4
                    Daily_First_Flush = 0
                    Alternate_Water_Used = 0
                    Events_Overflowed = 0
                    Days_Used = 0
                    Failure_Frequency = 0
                    Any_Rain_Captured = 0
                    Overflow_Days_Percent = 0
                    Total_Volume_Used = 0
                    Tot_Event_Flush_First = 0
                    First_Flush_Rainfall = 0
                    First_Flush_Rainfall_Percent = 0
                    Tot_Savings = 0
                    Tot_Water_Captured = 0
                    Tot_Nitrogen_Out = 0
                    Payback_Period = 0
                    Nitrogen_Standard_Net = 0
                    Volume_Captured = 0
                    Usage_Replaced_Percent = 0
                    Tot_Water_Used = 0
                    Simulation_Length = 0
                    Backup_Water_Used = 0
                    Additional_Water_Cost = 0
                    ' The soil store starts full, so irrigation can begin only after enough dry
                    ' days have pulled it below Irrigation_Trigger.
                    Soil_Water = PAW_Depth
                    PET_Rows_Match = True

                    '1===================================================Daily Simulation===============================================================================
                    If num_cols = 4 Then
                        SimulationModeLabel.Text = "Daily Simulation Results"
                        StatusLabel.Text = "Performing Daily Simulations..."
                        StatusLabel.Update()

                        Animation_Rate = 400
                        ' Hourly_Simulation is read again at the end of this method. It decides
                        ' the graph label format and whether the first-flush result is shown.
                        Hourly_Simulation = False

                        'Convert the InputDataArray's Date Columns to Integers
                        For ArrayRow = 0 To num_rows - 1
                            ' Columns 0-3 must be integers. Column 0 is the day count used for
                            ' Simulation_Length, and columns 1-3 supply the year, month and day
                            ' used in the graph labels.
                            For ArrayNum = 0 To 3
                                InputDataArray(ArrayRow, ArrayNum) = Int32.Parse(InputDataArray(ArrayRow, ArrayNum))
                            Next
                        Next

                        'Convert Flow Data to Double
                        For ArrayRow = 0 To num_rows - 1
                            ' Column 4 holds each day's rain depth. Double.Parse follows the
                            ' current culture's decimal separator, so the file's decimals must
                            ' match it.
                            InputDataArray(ArrayRow, 4) = Double.Parse(InputDataArray(ArrayRow, 4))
                        Next

                        'Dimension the Output Data Array (1st Value=# of days to simulate, 2nd Value=2 Day #, Current Vol, Current Fraction, Overflow)
                        ReDim OutputDataArray(num_rows, 4)

                        ' The loop starts at row 1 because every step reads its starting volume
                        ' and fraction from row x - 1.
                        For x = 1 To num_rows - 1

                            Irrigation_Month = True
                            Irrigation_Volume = 0
                            ' The cistern state passes from step to step through OutputDataArray
                            ' rather than a running variable. The stored volume is also what the
                            ' graph reads later.
                            Current_Cistern_Vol = OutputDataArray(x - 1, 2)

                            'Check to see if the Current Cistern Volume is below the Backup Trigger (Backup Water Option on)
                            If CB_WaterBackup.Checked = True And OutputDataArray(x - 1, 3) < (Backup_Trigger / 100) Then
                                Backup_Water_Used = Backup_Water_Used + (Cistern_Vol_Max * (Backup_Stop / 100) - Current_Cistern_Vol)
                                Current_Cistern_Vol = Cistern_Vol_Max * (Backup_Stop / 100)
                            End If

                            ' The weekday cycles 1 to 7 and back to 1 once per row, so each daily
                            ' row must be one calendar day after the one before.
                            If Day_Of_Week = 7 Then
                                Day_Of_Week = 1
                            Else
                                Day_Of_Week = Day_Of_Week + 1
                            End If

                            ' The month comes from column 2 and selects the supply, PET,
                            ' irrigation flag and weekday usage below.
                            Current_Month = InputDataArray(x, 2)

                            'Set Monthly Parameters
                            Select Case Current_Month
                                Case 1   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Jan_Supply
                                    Monthly_PET = Jan_PET
                                    If Jan_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Jan_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Jan_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Jan_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Jan_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Jan_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Jan_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Jan_Usage
                                    End Select
                                Case 2   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Feb_Supply
                                    Monthly_PET = Feb_PET
                                    If Feb_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Feb_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Feb_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Feb_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Feb_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Feb_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Feb_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Feb_Usage
                                    End Select
                                Case 3   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Mar_Supply
                                    Monthly_PET = Mar_PET
                                    If Mar_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Mar_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Mar_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Mar_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Mar_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Mar_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Mar_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Mar_Usage
                                    End Select
                                Case 4   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Apr_Supply
                                    Monthly_PET = Apr_PET
                                    If Apr_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Apr_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Apr_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Apr_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Apr_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Apr_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Apr_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Apr_Usage
                                    End Select
                                Case 5   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = May_Supply
                                    Monthly_PET = May_PET
                                    If May_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_May_Usage
                                        Case 2
                                            WeekDayUsage = Mon_May_Usage
                                        Case 3
                                            WeekDayUsage = Tue_May_Usage
                                        Case 4
                                            WeekDayUsage = Wed_May_Usage
                                        Case 5
                                            WeekDayUsage = Thu_May_Usage
                                        Case 6
                                            WeekDayUsage = Fri_May_Usage
                                        Case 7
                                            WeekDayUsage = Sat_May_Usage
                                    End Select
                                Case 6   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Jun_Supply
                                    Monthly_PET = Jun_PET
                                    If Jun_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Jun_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Jun_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Jun_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Jun_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Jun_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Jun_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Jun_Usage
                                    End Select
                                Case 7   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Jul_Supply
                                    Monthly_PET = Jul_PET
                                    If Jul_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Jul_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Jul_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Jul_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Jul_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Jul_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Jul_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Jul_Usage
                                    End Select
                                Case 8   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Aug_Supply
                                    Monthly_PET = Aug_PET
                                    If Aug_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Aug_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Aug_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Aug_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Aug_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Aug_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Aug_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Aug_Usage
                                    End Select
                                Case 9   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Sep_Supply
                                    Monthly_PET = Sep_PET
                                    If Sep_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Sep_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Sep_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Sep_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Sep_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Sep_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Sep_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Sep_Usage
                                    End Select
                                Case 10   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Oct_Supply
                                    Monthly_PET = Oct_PET
                                    If Oct_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Oct_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Oct_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Oct_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Oct_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Oct_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Oct_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Oct_Usage
                                    End Select
                                Case 11   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Nov_Supply
                                    Monthly_PET = Nov_PET
                                    If Nov_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Nov_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Nov_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Nov_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Nov_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Nov_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Nov_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Nov_Usage
                                    End Select
                                Case 12   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Dec_Supply
                                    Monthly_PET = Dec_PET
                                    If Dec_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Dec_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Dec_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Dec_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Dec_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Dec_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Dec_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Dec_Usage
                                    End Select
                            End Select

                            ' Inflow is runoff (Capture_Ratio × rain / 12 × Roof_Area × 7.4805)
                            ' plus the day's alternate supply. Example: 0.9 × 1.0 in / 12 × 1,000
                            ' × 7.4805 ≈ 561.04, and an alternate supply of 20 makes 581.04.
                            water = Capture_Ratio * InputDataArray(x, 4) / 12 * Roof_Area * 7.4805 + Alternate_Water
                            ' Total_Collected includes the alternate supply and overflow. It is
                            ' the denominator of the captured-volume percentage below.
                            Total_Collected = Total_Collected + water
                            Alternate_Water_Used = Alternate_Water_Used + Alternate_Water

                            'Overflow Event
                            If Current_Cistern_Vol + water > Cistern_Vol_Max Then
                                Tot_Event_Overflow = Tot_Event_Overflow + water - (Cistern_Vol_Max - Current_Cistern_Vol)
                                OutputDataArray(x, 4) = water - (Cistern_Vol_Max - Current_Cistern_Vol)
                                DayVolumeCaptured = (Cistern_Vol_Max - Current_Cistern_Vol)
                                Events_Overflowed = Events_Overflowed + 1
                            Else
                                DayVolumeCaptured = water
                            End If

                            ' The captured total holds only what fit in the cistern. Divided by
                            ' Total_Collected, it gives the captured-volume percentage.
                            Tot_Water_Captured = Tot_Water_Captured + DayVolumeCaptured

                            'Deduct Usage from Soil Water
                            Soil_Water = Soil_Water - Monthly_PET + InputDataArray(x, 4)
                            If Soil_Water > PAW_Depth Then Soil_Water = PAW_Depth
                            ' When the store falls below the trigger, it is refilled in one step.
                            ' Example: PAW_Depth 1.8, soil 0.85, area 500 and 80 % efficiency give
                            ' (0.95 / 12) × 500 × 7.4805 / 0.8 ≈ 370.1.
                            If Soil_Water < Irrigation_Trigger Then
                                Irrigation_Volume = ((PAW_Depth - Soil_Water) / 12) * Irrigated_Area * 7.4805 / (Irrigation_Efficiency / 100)
                                Soil_Water = PAW_Depth
                            End If
                            ' This runs after the store has been reset to PAW_Depth. In a month
                            ' without irrigation the soil is therefore still treated as refilled,
                            ' but no water is drawn for it.
                            If Irrigation_Month = False Then Irrigation_Volume = 0

                            ' Saturday and Sunday get no toilet volume while ChkWeekend is
                            ' unchecked. Other days get Toilet_People × 5 flushes ×
                            ' Toilet_Flush_Vol, e.g. 3 × 5 × 1.6 = 24 gal.
                            If (Day_Of_Week = 1 Or Day_Of_Week = 7) And ChkWeekend.Checked = False Then
                                DayToiletVolume = 0
                            Else
                                DayToiletVolume = Toilet_People * 5 * Toilet_Flush_Vol
                            End If

                            ' A day's demand adds four parts. Example: Daily_Usage 50 +
                            ' WeekDayUsage 20 + toilet 24 + irrigation 370.1 = 464.1.
                            DayVolumeUsed = Daily_Usage + WeekDayUsage + DayToiletVolume + Irrigation_Volume

                            ' Demand is added here, before the cap below. Tot_Water_Used is
                            ' therefore what was asked for, and Total_Volume_Used is what the
                            ' cistern delivered. Usage_Replaced_Percent relies on this order.
                            Tot_Water_Used = Tot_Water_Used + DayVolumeUsed

                            ' Any step with demand above zero counts, and this count is the
                            ' denominator of the failure percentage.
                            If DayVolumeUsed > 0 Then Days_Used = Days_Used + 1

                            ' Use is capped at the start volume plus this step's capture, so the
                            ' updated volume never drops below zero. Each capped step counts as a
                            ' shortfall.
                            If DayVolumeUsed > (Current_Cistern_Vol + DayVolumeCaptured) Then
                                DayVolumeUsed = Current_Cistern_Vol + DayVolumeCaptured
                                ' A capped step counts once however large the shortfall is.
                                ' Example: 30 stored plus 20 captured against a demand of 94
                                ' delivers 50 and adds one shortfall.
                                Days_Shorted = Days_Shorted + 1
                            End If
                            Total_Volume_Used = Total_Volume_Used + DayVolumeUsed

                            ' Steps with rain count here even when nothing overflows. The ratio of
                            ' overflow events to these steps becomes the overflow percentage.
                            If InputDataArray(x, 4) > 0 Then Any_Rain_Captured = Any_Rain_Captured + 1

                            ' On a day with rain at or below First_Flush_Depth, everything
                            ' captured counts as first flush, including the alternate supply in
                            ' that volume.
                            If InputDataArray(x, 4) <= First_Flush_Depth Then Tot_Event_Flush_First = Tot_Event_Flush_First + DayVolumeCaptured
                            If InputDataArray(x, 4) > First_Flush_Depth Then
                                ' On a wetter day, only the first-flush depth's runoff counts,
                                ' limited to the room left in the cistern. Example: 0.9 × 0.1 in /
                                ' 12 × 1,000 × 7.4805 ≈ 56.10, so 40 of room counts 40 and 100 of
                                ' room counts 56.10.
                                If Current_Cistern_Vol + (((Capture_Ratio * (First_Flush_Depth / 12)) * Roof_Area * 7.4805) + Alternate_Water) > Cistern_Vol_Max Then
                                    Tot_Event_Flush_First = Tot_Event_Flush_First + (Cistern_Vol_Max - Current_Cistern_Vol)
                                Else
                                    Tot_Event_Flush_First = Tot_Event_Flush_First + (((Capture_Ratio * (First_Flush_Depth / 12)) * Roof_Area * 7.4805))
                                End If
                            End If

                            ' First_Flush_Rainfall is the first-flush volume offered, before the
                            ' room limit. It is the denominator for Tot_Event_Flush_First in the
                            ' first-flush percentage.
                            If InputDataArray(x, 4) <= First_Flush_Depth Then First_Flush_Rainfall = First_Flush_Rainfall + water
                            If InputDataArray(x, 4) > First_Flush_Depth Then First_Flush_Rainfall = First_Flush_Rainfall + (((Capture_Ratio * (First_Flush_Depth / 12)) * Roof_Area * 7.4805))

                            'Update the Current Cistern Volume
                            Current_Cistern_Vol = Current_Cistern_Vol + DayVolumeCaptured - DayVolumeUsed

                            ' The next step reads both values. The fraction also drives the backup
                            ' test and the graph percentages.
                            OutputDataArray(x, 2) = Current_Cistern_Vol
                            OutputDataArray(x, 3) = Current_Cistern_Vol / Cistern_Vol_Max

                            ' The limits are set again on every step. The hourly loop resets them
                            ' too, which keeps this method's uses of the bar separate.
                            ProgressBar.Minimum = 1
                            ProgressBar.Maximum = num_rows
                            ProgressBar.Value = x
                        Next x

                        '1===================================================Hourly Simlulation===============================================================================
                    Else
                        ' The hourly branch shares the daily branch's totals, so every summary
                        ' formula below applies to both modes. Steps are hours here.
                        SimulationModeLabel.Text = "Hourly Simulation Results"
                        StatusLabel.Text = "Performing Hourly Simulations..."
                        StatusLabel.Update()

                        Hourly_Simulation = True
                        Animation_Rate = 400

                        'Convert the InputDataArray's Date and Hour Columns to Integers
                        For ArrayRow = 0 To num_rows - 1
                            For ArrayNum = 0 To 4
                                InputDataArray(ArrayRow, ArrayNum) = Int32.Parse(InputDataArray(ArrayRow, ArrayNum))
                            Next
                        Next

                        'Convert Flow Data to Double
                        For ArrayRow = 0 To num_rows - 1
                            InputDataArray(ArrayRow, 5) = Double.Parse(InputDataArray(ArrayRow, 5))
                        Next
                        'Dimension the Output Data Array (1st Value=# of days to simulate, 2nd Value=2 Day #, Current Vol, Current Fraction, Overflow)
                        ReDim OutputDataArray(num_rows, 4)

                        ' Both values are reset here rather than at the first hour 0, in case the
                        ' file does not begin at midnight.
                        Day_Last_Rain = 0
                        First_Flush_Counted = False
                        ' These lines give each hour its share of the daily values. They are
                        ' shared fields, but they are parsed again from the text boxes at the
                        ' start of every run, so the division does not build up across runs.
                        Toilet_People = Toilet_People / 24
                        Daily_Usage = Daily_Usage / 24

                        ' The count of ticked hours becomes the divisor that spreads each day's
                        ' weekday usage across those hours. Example: 8 ticked hours turn a weekday
                        ' usage of 40 into 5 per ticked hour.
                        Hours_Used = 0

                        If Midnight_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM1_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM2_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM3_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM4_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM5_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM6_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM7_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM8_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM9_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM10_Usage = True Then Hours_Used = Hours_Used + 1
                        If AM11_Usage = True Then Hours_Used = Hours_Used + 1
                        If Noon_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM1_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM2_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM3_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM4_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM5_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM6_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM7_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM8_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM9_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM10_Usage = True Then Hours_Used = Hours_Used + 1
                        If PM11_Usage = True Then Hours_Used = Hours_Used + 1
                        ' When no hour is ticked, the Select Case Hour below zeroes WeekDayUsage.
                        ' The value 24 then only keeps the divisor of WeekDayUsage nonzero.
                        If Hours_Used = 0 Then Hours_Used = 24

                        For x = 1 To num_rows - 1

                            ' Column 4 is the hour, 0-23. The Select Case Hour below handles only
                            ' those values.
                            Hour = InputDataArray(x, 4)
                            Current_Month = InputDataArray(x, 2)

                            Irrigation_Month = True
                            ' As in the daily loop, the starting volume comes from the previous
                            ' row. Each row must therefore be the hour after the one before.
                            Current_Cistern_Vol = OutputDataArray(x - 1, 2)

                            ' Both are cleared each hour so that no inflow carries over into an
                            ' hour whose inflow is not computed.
                            water = 0
                            DayVolumeCaptured = 0

                            'Current Hour is Midnight do the following
                            If Hour = 0 Then
                                Daily_First_Flush = 0
                                First_Flush_Counted = False
                                If Day_Of_Week = 7 Then
                                    Day_Of_Week = 1
                                Else
                                    Day_Of_Week = Day_Of_Week + 1
                                End If
                            End If

                            'Check to see if the Current Cistern Volume is below the Backup Trigger (Backup Water Option on)
                            If CB_WaterBackup.Checked = True And OutputDataArray(x - 1, 3) < (Backup_Trigger / 100) Then
                                Backup_Water_Used = Backup_Water_Used + (Cistern_Vol_Max * (Backup_Stop / 100) - Current_Cistern_Vol)
                                Current_Cistern_Vol = Cistern_Vol_Max * (Backup_Stop / 100)
                            End If

                            ' The day's running rain total is built before the first-flush tests
                            ' and the hour-23 soil update. Both of those need it to include this
                            ' hour's rain.
                            Daily_First_Flush = Daily_First_Flush + InputDataArray(x, 5)
                            If InputDataArray(x, 5) = 0 Then
                                DayFirstFlushRainfall = 0
                            Else
                                DayFirstFlushRainfall = DayFirstFlushRainfall + InputDataArray(x, 5)
                            End If

                            'Set Monthly Parameters
                            Select Case Current_Month
                                Case 1   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Jan_Supply
                                    Monthly_PET = Jan_PET
                                    If Jan_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Jan_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Jan_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Jan_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Jan_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Jan_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Jan_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Jan_Usage
                                    End Select
                                Case 2   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Feb_Supply
                                    Monthly_PET = Feb_PET
                                    If Feb_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Feb_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Feb_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Feb_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Feb_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Feb_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Feb_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Feb_Usage
                                    End Select
                                Case 3   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Mar_Supply
                                    Monthly_PET = Mar_PET
                                    If Mar_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Mar_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Mar_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Mar_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Mar_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Mar_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Mar_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Mar_Usage
                                    End Select
                                Case 4   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Apr_Supply
                                    Monthly_PET = Apr_PET
                                    If Apr_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Apr_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Apr_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Apr_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Apr_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Apr_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Apr_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Apr_Usage
                                    End Select
                                Case 5   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = May_Supply
                                    Monthly_PET = May_PET
                                    If May_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_May_Usage
                                        Case 2
                                            WeekDayUsage = Mon_May_Usage
                                        Case 3
                                            WeekDayUsage = Tue_May_Usage
                                        Case 4
                                            WeekDayUsage = Wed_May_Usage
                                        Case 5
                                            WeekDayUsage = Thu_May_Usage
                                        Case 6
                                            WeekDayUsage = Fri_May_Usage
                                        Case 7
                                            WeekDayUsage = Sat_May_Usage
                                    End Select
                                Case 6   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Jun_Supply
                                    Monthly_PET = Jun_PET
                                    If Jun_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Jun_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Jun_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Jun_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Jun_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Jun_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Jun_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Jun_Usage
                                    End Select
                                Case 7   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Jul_Supply
                                    Monthly_PET = Jul_PET
                                    If Jul_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Jul_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Jul_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Jul_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Jul_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Jul_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Jul_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Jul_Usage
                                    End Select
                                Case 8   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Aug_Supply
                                    Monthly_PET = Aug_PET
                                    If Aug_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Aug_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Aug_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Aug_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Aug_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Aug_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Aug_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Aug_Usage
                                    End Select
                                Case 9   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Sep_Supply
                                    Monthly_PET = Sep_PET
                                    If Sep_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Sep_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Sep_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Sep_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Sep_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Sep_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Sep_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Sep_Usage
                                    End Select
                                Case 10   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Oct_Supply
                                    Monthly_PET = Oct_PET
                                    If Oct_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Oct_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Oct_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Oct_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Oct_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Oct_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Oct_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Oct_Usage
                                    End Select
                                Case 11   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Nov_Supply
                                    Monthly_PET = Nov_PET
                                    If Nov_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Nov_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Nov_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Nov_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Nov_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Nov_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Nov_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Nov_Usage
                                    End Select
                                Case 12   'Monthly Values - Alternate Water Supply and Daily Variables
                                    Alternate_Water = Dec_Supply
                                    Monthly_PET = Dec_PET
                                    If Dec_Irr = False Then Irrigation_Month = False
                                    Select Case Day_Of_Week
                                        Case 1
                                            WeekDayUsage = Sun_Dec_Usage
                                        Case 2
                                            WeekDayUsage = Mon_Dec_Usage
                                        Case 3
                                            WeekDayUsage = Tue_Dec_Usage
                                        Case 4
                                            WeekDayUsage = Wed_Dec_Usage
                                        Case 5
                                            WeekDayUsage = Thu_Dec_Usage
                                        Case 6
                                            WeekDayUsage = Fri_Dec_Usage
                                        Case 7
                                            WeekDayUsage = Sat_Dec_Usage
                                    End Select
                            End Select

                            ' Hourly inflow is the hour's runoff plus a twenty-fourth of the
                            ' monthly supply. Example: 0.9 × 0.1 in / 12 × 1,000 × 7.4805 ≈ 56.10,
                            ' plus 48 / 24 = 2, gives 58.10.
                            water = ((Capture_Ratio * (InputDataArray(x, 5) / 12) * Roof_Area * 7.4805) + (Alternate_Water / 24))
                            Total_Collected = Total_Collected + water
                            Alternate_Water_Used = Alternate_Water_Used + Alternate_Water

                            'If water and base flow > Capacity, there is Overflow
                            If Current_Cistern_Vol + water > Cistern_Vol_Max Then
                                Tot_Event_Overflow = Tot_Event_Overflow + water - (Cistern_Vol_Max - Current_Cistern_Vol)
                                OutputDataArray(x, 4) = water - (Cistern_Vol_Max - Current_Cistern_Vol)
                                DayVolumeCaptured = (Cistern_Vol_Max - Current_Cistern_Vol)
                                Events_Overflowed = Events_Overflowed + 1
                            Else
                                DayVolumeCaptured = water
                            End If

                            Tot_Water_Captured = Tot_Water_Captured + DayVolumeCaptured


                            ' Soil water is updated once a day, at hour 23. The irrigation volume
                            ' found here is carried through the next day's early hours, until hour
                            ' 16 draws it.
                            If Hour = 23 Then
                                Irrigation_Volume = 0

                                Day_Last_Rain = Day_Last_Rain + 1

                                'Deduct Usage from Soil Water
                                Soil_Water = Soil_Water - Monthly_PET + Daily_First_Flush
                                If Soil_Water > PAW_Depth Then Soil_Water = PAW_Depth
                                If Soil_Water < Irrigation_Trigger Then
                                    Irrigation_Volume = ((PAW_Depth - Soil_Water) / 12) * Irrigated_Area * 7.4805 / (Irrigation_Efficiency / 100)
                                    Soil_Water = PAW_Depth
                                Else : Irrigation_Volume = 0
                                End If
                                ' The month check uses the hour-23 row's month, so on a month's
                                ' last day it decides the next morning's irrigation.
                                If Irrigation_Month = False Then Irrigation_Volume = 0

                            End If

                            ' As in the daily loop, weekend hours get no toilet volume while
                            ' ChkWeekend is unchecked. Toilet_People was divided by 24 above, so
                            ' 3 people × 5 × 1.6 gal gives 1 gal per hour and 24 gal per day.
                            If (Day_Of_Week = 1 Or Day_Of_Week = 7) And ChkWeekend.Checked = False Then
                                DayToiletVolume = 0
                            Else
                                DayToiletVolume = Toilet_People * 5 * Toilet_Flush_Vol
                            End If

                            ' A day's weekday usage goes only to ticked hours. The hour value must
                            ' be 0 to 23, because any other value leaves usage undivided by the
                            ' ticks and only scaled by Hours_Used.
                            Select Case Hour

                                Case 0
                                    If Midnight_Usage = False Then WeekDayUsage = 0
                                Case 1
                                    If AM1_Usage = False Then WeekDayUsage = 0
                                Case 2
                                    If AM2_Usage = False Then WeekDayUsage = 0
                                Case 3
                                    If AM3_Usage = False Then WeekDayUsage = 0
                                Case 4
                                    If AM4_Usage = False Then WeekDayUsage = 0
                                Case 5
                                    If AM5_Usage = False Then WeekDayUsage = 0
                                Case 6
                                    If AM6_Usage = False Then WeekDayUsage = 0
                                Case 7
                                    If AM7_Usage = False Then WeekDayUsage = 0
                                Case 8
                                    If AM8_Usage = False Then WeekDayUsage = 0
                                Case 9
                                    If AM9_Usage = False Then WeekDayUsage = 0
                                Case 10
                                    If AM10_Usage = False Then WeekDayUsage = 0
                                Case 11
                                    If AM11_Usage = False Then WeekDayUsage = 0
                                Case 12
                                    If Noon_Usage = False Then WeekDayUsage = 0
                                Case 13
                                    If PM1_Usage = False Then WeekDayUsage = 0
                                Case 14
                                    If PM2_Usage = False Then WeekDayUsage = 0
                                Case 15
                                    If PM3_Usage = False Then WeekDayUsage = 0
                                Case 16
                                    If PM4_Usage = False Then WeekDayUsage = 0
                                Case 17
                                    If PM5_Usage = False Then WeekDayUsage = 0
                                Case 18
                                    If PM6_Usage = False Then WeekDayUsage = 0
                                Case 19
                                    If PM7_Usage = False Then WeekDayUsage = 0
                                Case 20
                                    If PM8_Usage = False Then WeekDayUsage = 0
                                Case 21
                                    If PM9_Usage = False Then WeekDayUsage = 0
                                Case 22
                                    If PM10_Usage = False Then WeekDayUsage = 0
                                Case 23
                                    If PM11_Usage = False Then WeekDayUsage = 0

                            End Select

                            ' Dividing after the zeroing spreads the daily amount evenly across
                            ' the ticked hours. Example: 40 over 8 ticked hours gives 5 in each,
                            ' for 40 per day.
                            WeekDayUsage = WeekDayUsage / Hours_Used

                            ' Irrigation demand is drawn all at once in the hour-16 row and then
                            ' cleared. A day's irrigation therefore depends on an hour-16 row
                            ' following the hour-23 row where it was computed.
                            If Hour = 16 Then
                                DayVolumeUsed = Daily_Usage + WeekDayUsage + DayToiletVolume + Irrigation_Volume
                                Irrigation_Volume = 0
                            Else
                                DayVolumeUsed = Daily_Usage + WeekDayUsage + DayToiletVolume
                            End If


                            Tot_Water_Used = Tot_Water_Used + DayVolumeUsed

                            ' Here each hour with demand counts, and with a nonzero Daily_Usage
                            ' that is every hour. The failure percentage then reads as the share
                            ' of hours that were short.
                            If DayVolumeUsed > 0 Then Days_Used = Days_Used + 1

                            ' This is the same cap as in the daily loop. A shortfall in any hour
                            ' counts once, however small it is.
                            If DayVolumeUsed > (Current_Cistern_Vol + DayVolumeCaptured) Then
                                DayVolumeUsed = Current_Cistern_Vol + DayVolumeCaptured
                                Days_Shorted = Days_Shorted + 1
                            End If
                            Total_Volume_Used = Total_Volume_Used + DayVolumeUsed

                            ' Rainy hours, not rainy days, are counted here, so hourly and daily
                            ' runs give overflow percentages on different bases.
                            If InputDataArray(x, 5) > 0 Then Any_Rain_Captured = Any_Rain_Captured + 1

                            ' While the day's total is still within the first-flush depth, each
                            ' hour's whole captured volume and inflow count, as in the daily rule
                            ' for a small storm.
                            If Daily_First_Flush <= First_Flush_Depth Then
                                Tot_Event_Flush_First = Tot_Event_Flush_First + DayVolumeCaptured
                                First_Flush_Rainfall = First_Flush_Rainfall + water
                            End If

                            If Daily_First_Flush > First_Flush_Depth Then
                                ' First_Flush_Counted marks that the hour in which the day's rain
                                ' crossed First_Flush_Depth has been counted. It is set true here
                                ' and resets only at hour 0, so later hours that day add nothing.
                                If First_Flush_Counted = False Then
                                    ' In the crossing hour, only the part of this hour's rain that
                                    ' reaches the depth counts. Example: with a depth of 0.1, 0.06
                                    ' before this hour and 0.08 in it, the part is 0.04 in, so 0.9
                                    ' × 0.04 / 12 × 1,000 × 7.4805 ≈ 22.44.
                                    First_Flush_Rainfall = First_Flush_Rainfall + ((Capture_Ratio * (First_Flush_Depth - (Daily_First_Flush - InputDataArray(x, 5))) / 12) * Roof_Area * 7.4805)
                                    ' This limits the partial volume to the room left in the
                                    ' cistern, as the daily loop does for a full-depth first
                                    ' flush.
                                    If Current_Cistern_Vol + ((Capture_Ratio * (First_Flush_Depth - (Daily_First_Flush - InputDataArray(x, 5))) / 12) * Roof_Area * 7.4805) > Cistern_Vol_Max Then
                                        Tot_Event_Flush_First = Tot_Event_Flush_First + (Cistern_Vol_Max - Current_Cistern_Vol)
                                    Else
                                        Tot_Event_Flush_First = Tot_Event_Flush_First + (((Capture_Ratio * (First_Flush_Depth - (Daily_First_Flush - InputDataArray(x, 5))) / 12) * Roof_Area * 7.4805))
                                    End If
                                End If
                                First_Flush_Counted = True
                            End If

                            'Update the Current Cistern Volume
                            Current_Cistern_Vol = Current_Cistern_Vol + DayVolumeCaptured - DayVolumeUsed
                            OutputDataArray(x, 2) = Current_Cistern_Vol
                            OutputDataArray(x, 3) = Current_Cistern_Vol / Cistern_Vol_Max

                            ProgressBar.Minimum = 1
                            ProgressBar.Maximum = num_rows
                            ProgressBar.Value = x
                        Next x
                    End If

                    '2================================== Output the Results =================================================================================================

                    Simulation_Length = (InputDataArray(num_rows - 1, 0) - InputDataArray(1, 0)) / 365
                    ' Debug.Write runs only in builds with the DEBUG constant defined and writes
                    ' to any attached debug listeners. The form is unaffected.
                    Debug.Write("Simulation_Length " & Simulation_Length & "--  ")
                    Debug.Write("Total_Vol_Used " & Total_Volume_Used & "--  ")
                    Debug.Write("num_rows " & num_rows & "----")
                    Debug.Print("=======")

                    'Calculate Overall Values
                    Failure_Frequency = Days_Shorted / Days_Used
                    ' Overflow events per rainy step. Example: 12 spills over 60 rainy steps gives
                    ' 0.2. Overflows caused only by alternate supply on dry steps count as well.
                    Overflow_Days_Percent = Events_Overflowed / Any_Rain_Captured
                    ' The share of offered first-flush volume that fit in the cistern. Example:
                    ' 900 kept out of 1,200 offered gives 0.75, shown as 75 %.
                    First_Flush_Rainfall_Percent = Tot_Event_Flush_First / First_Flush_Rainfall
                    Nitrogen_Standard_Net = Tot_Event_Overflow / Total_Collected
                    ' The share of all inflow that stayed in the cistern. Example: 45,000 kept out
                    ' of 50,000 collected gives 0.9, shown as 90 %.
                    Volume_Captured = Tot_Water_Captured / Total_Collected
                    ' Delivered over demanded, using the two totals built before and after the
                    ' cap. Example: 80,000 delivered against 100,000 asked for gives 80 %.
                    Usage_Replaced_Percent = Total_Volume_Used / Tot_Water_Used
                    ' Backup water is charged at the same combined water and sewer rate that the
                    ' savings use. The savings are therefore the delivered volume's value minus
                    ' the backup cost.
                    Additional_Water_Cost = (Backup_Water_Used * (Water_Cost + Sewer_Cost))
                    ' Example: 100,000 delivered at 0.009 a gallon is 900, and minus 10,000 backup
                    ' gallons (90) it is 810. Over 10 years that becomes 81 a year on the next
                    ' lines.
                    Tot_Savings = (Total_Volume_Used * (Water_Cost + Sewer_Cost)) - Additional_Water_Cost
                    ' These divisions by years come after the cost and savings lines, which need
                    ' the run totals. Backup_Water_Used and Total_Volume_Used are themselves divided
                    ' only further down, after the cost, savings and nitrogen lines have read them.
                    Additional_Water_Cost = Additional_Water_Cost / Simulation_Length
                    Tot_Savings = Tot_Savings / Simulation_Length
                    ' Payback is the cistern cost over yearly savings. Example: 2,000 / 250 = 8
                    ' years. Math.Round rounds halves to the nearest even number, so 8.5 shows as
                    ' 8, and negative savings give a negative payback.
                    Payback_Period = System.Math.Round(Cistern_Cost / Tot_Savings)
                    ' Gallons × 3.7854118 L/gal × Nitrogen_Conc (mg/L) / 453,592 mg/lb gives
                    ' pounds, which are then spread per year. For example, 50,000 gal × 3.7854118
                    ' × 2 / 453,592 ≈ 0.83 lb. The line reads run totals, so it must stay before
                    ' Total_Volume_Used and Backup_Water_Used are divided by the years.
                    Tot_Nitrogen_Out = ((Total_Volume_Used - Backup_Water_Used) * 3.7854118 * Nitrogen_Conc) / 453592 / Simulation_Length
                    ' Rounds to two decimals. Example: 0.8347 × 100 = 83.47, which rounds to 83
                    ' and then gives 0.83.
                    Tot_Nitrogen_Out = System.Math.Round(Tot_Nitrogen_Out * 100) / 100
                    Total_Volume_Used = Total_Volume_Used / Simulation_Length
                    Backup_Water_Used = Backup_Water_Used / Simulation_Length
                    ' Each ratio becomes a whole percentage with Math.Round's default rounding of
                    ' halves to even, so 0.125 shows as 12 % and 0.135 as 14 %.
                    Failure_Frequency = System.Math.Round(Failure_Frequency * 100)
                    Overflow_Days_Percent = System.Math.Round(Overflow_Days_Percent * 100)
                    First_Flush_Rainfall_Percent = System.Math.Round(First_Flush_Rainfall_Percent * 100)
                    Nitrogen_Standard_Net = System.Math.Round(Nitrogen_Standard_Net * 100)
                    Volume_Captured = System.Math.Round(Volume_Captured * 100)
                    Usage_Replaced_Percent = System.Math.Round(Usage_Replaced_Percent * 100)
                    ' Volumes and money are rounded to whole numbers only after the per-year
                    ' division, so the display never rounds a run total and then divides it.
                    Tot_Event_Overflow = System.Math.Round(Tot_Event_Overflow)
                    Total_Volume_Used = System.Math.Round(Total_Volume_Used)
                    Tot_Savings = System.Math.Round(Tot_Savings)
                    Backup_Water_Used = System.Math.Round(Backup_Water_Used)
                    Additional_Water_Cost = System.Math.Round(Additional_Water_Cost)

                    'Display Totals on Outputs Page
                    TB_OverflowEvents.Text = Overflow_Days_Percent.ToString & " %"
                    TB_Failure.Text = Failure_Frequency.ToString & " %"
                    TB_TotalUsed.Text = Total_Volume_Used.ToString & " gal."
                    TB_UsageReplaced.Text = Usage_Replaced_Percent.ToString & " %"
                    TB_FirstFlushVol.Text = First_Flush_Rainfall_Percent.ToString & " %"
                    TB_Savings.Text = "$ " & Tot_Savings.ToString
                    TB_NitrogenOut.Text = Tot_Nitrogen_Out.ToString & " lbs."
                    TB_PaybackPeriod.Text = Payback_Period.ToString & " yrs."
                    TB_VolCapt.Text = Volume_Captured.ToString & " %"
                    TB_BackupWaterUsed.Text = Backup_Water_Used.ToString & " gal."
                    TB_BackupWaterCost.Text = "$ " & Additional_Water_Cost.ToString

                    'Copy the Data from the OuputDayaArray into the GraphArray so that we have the Month/Day in a String that is graphable
                    ReDim GraphArray(num_rows, 1)

                    If Hourly_Simulation = False Then
                        ' Each GraphArray row pairs that input row's date, written month/day/year
                        ' from columns 2, 3 and 1, with the fill stored for the same row. Row 0 is
                        ' the empty starting state.
                        For i = 0 To num_rows - 4
                            GraphArray(i, 0) = InputDataArray(i, 2).ToString & "/" & InputDataArray(i, 3).ToString & "/" & InputDataArray(i, 1).ToString
                            ' The stored fill fraction is turned into a whole percentage. Example:
                            ' 0.456 becomes 45.6, which rounds to 46.
                            GraphArray(i, 1) = System.Math.Round((100 * OutputDataArray(i, 3)))
                        Next
                    Else
                        For i = 0 To num_rows - 4
                            ' Hourly labels add the hour and ":00" without zero padding, so hour 7
                            ' ends in "7:00" and hour 13 in "13:00".
                            GraphArray(i, 0) = InputDataArray(i, 2).ToString & "/" & InputDataArray(i, 3).ToString & "/" & InputDataArray(i, 1).ToString & " " & InputDataArray(i, 4) & ":00"
                            GraphArray(i, 1) = System.Math.Round((100 * OutputDataArray(i, 3)))
                        Next i
                    End If

                    ' Status and tab change come only after every result box and the graph series
                    ' are filled, so the Outputs tab never opens on a partial run.
                    StatusLabel.Text = "Simulation Complete!"

                    MainTabControl.SelectedTab = Outputs

                    ' Nitrogen and first-flush results are hidden whenever backup water was used,
                    ' and first flush is also hidden for hourly runs. The next run reads these
                    ' flags at its start so that the _Prev boxes match what they hold.
                    If Backup_Water_Used > 0 Then
                        TB_NitrogenOut.Visible = False
                        TB_FirstFlushVol.Visible = False
                        NitrogenOutVisible = False
                        FirstFlushVolVisible = False
                    Else
                        TB_NitrogenOut.Visible = True
                        NitrogenOutVisible = True
                        If Hourly_Simulation = True Then
                            TB_FirstFlushVol.Visible = False
                            FirstFlushVolVisible = False
                        Else
                            TB_FirstFlushVol.Visible = True
                            FirstFlushVolVisible = True
                        End If

                    End If

                End If
            End If
        End If

        'X=================================================================================================================================================================

    End Sub
End Class
