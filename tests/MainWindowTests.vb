Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test opens its own Session, which shows a fresh form over an emptied temporary folder. It
''' drives the form only through its controls and through file paths and window actions queued
''' before the click that opens a dialog. Assertions read control text and the message-box texts the
''' Session recorded.
''' </summary>
Public Class MainWindowTests

    ''' <summary>Daily rain lines, one a day from 1 January 2009: daycount, year, month, day, inches.</summary>
    Friend Shared Function DailyRain(ByVal ParamArray inches() As String) As String()
        ' The index sets both the day count and the day of the month, with the month fixed at
        ' January. DailyRain("0", "1.0") gives "1,2009,1,1,0" and "2,2009,1,2,1.0", so more than
        ' 31 values would produce January days that do not exist.
        Return inches.Select(Function(rain, i) $"{i + 1},2009,1,{i + 1},{rain}").ToArray()
    End Function

    ''' <summary>Volume captured, usage replaced, annual use, savings, overflow, dry cistern, first flush, nitrogen, payback.</summary>
    Friend Shared Function Outputs(ByVal form As RainwaterHarvester) As String()
        ' The order of this array is the order every expected array in these tests is written in,
        ' so reordering it breaks each comparison.
        Return {form.TB_VolCapt.Text, form.TB_UsageReplaced.Text, form.TB_TotalUsed.Text, form.TB_Savings.Text, form.TB_OverflowEvents.Text,
                form.TB_Failure.Text, form.TB_FirstFlushVol.Text, form.TB_NitrogenOut.Text, form.TB_PaybackPeriod.Text}
    End Function

    ''' <summary>
    ''' Hourly rain lines for 7 January 2009 and the first two hours of the 8th, with the given
    ''' inches at the given hours of the 7th.
    ''' </summary>
    Private Shared Function HourlyRain(ByVal inches As String, ByVal ParamArray hours() As Integer) As String()
        ' Rows run from i = 0 to 25. The value i \ 24 is 0 for the first 24 rows and 1 for the
        ' last two, which moves the day count to 2 and the date to the 8th. HourlyRain("0.6", 2,
        ' 3) puts 0.6 on the rows "1,2009,1,7,2" and "1,2009,1,7,3", and hours 24 or 25 would wet
        ' the 8th at hours 0 and 1.
        Return Enumerable.Range(0, 26).Select(Function(i) $"{1 + i \ 24},2009,1,{7 + i \ 24},{i Mod 24},{If(hours.Contains(i), inches, "0")}").ToArray()
    End Function

    ' 1 in on 1,000 sq ft at 0.9 gives 561.0375 gal; 200 gal a day is drawn from a 1,000 gal cistern.
    Private Shared ReadOnly WeekOfRain() As String = DailyRain("0", "1.0", "2.0", "0", "0", "0", "0.5", "0", "0", "0")

    ''' <summary>Runs the week of rain, 200 gal drawn a day, and returns the rain file.</summary>
    Private Shared Function SimulateWeek(ByVal s As Session) As String
        Dim rain As String = s.WriteFile("week.rai", WeekOfRain)
        ' Session.Simulate fills the design fields but not daily usage, so the usage has to be set
        ' before it runs. The cistern keeps Simulate's default of 1000 gal.
        s.Form.TB_DailyUsage.Text = "200"
        s.Simulate(rain)
        Return rain
    End Function

    ''' <summary>
    ''' Ticking 3 AM and Noon before Clear matters because both lie outside every range pressed
    ''' afterwards. The dashes at hours 3 and 12 therefore show that Clear unticked them. 9 PM falls
    ''' inside the late-afternoon range and proves nothing on its own.
    ''' </summary>
    <Fact>
    Public Sub HourButtons_TickTheirRanges_AndClearUnticksAll()
        Using s As New Session()
            Dim f = s.Form
            f.CB_3AM.Checked = True
            f.CB_Noon.Checked = True
            f.CB_9PM.Checked = True
            s.Click(f.TabCustomUsage, f.ClearTimesBut)
            s.Click(f.TabCustomUsage, f.LateMorningBut)
            s.Click(f.TabCustomUsage, f.LateAfternoonBut)

            Dim hours() As CheckBox = {f.CB_Midnight, f.CB_1AM, f.CB_2AM, f.CB_3AM, f.CB_4AM, f.CB_5AM, f.CB_6AM, f.CB_7AM, f.CB_8AM, f.CB_9AM, f.CB_10AM, f.CB_11AM,
                                       f.CB_Noon, f.CB_1PM, f.CB_2PM, f.CB_3PM, f.CB_4PM, f.CB_5PM, f.CB_6PM, f.CB_7PM, f.CB_8PM, f.CB_9PM, f.CB_10PM, f.CB_11PM}
            ' Each character stands for one hour from midnight. The x marks at 6–11 and 18–23 are
            ' the two late ranges.
            Assert.Equal("------xxxxxx------xxxxxx", String.Concat(hours.Select(Function(box) If(box.Checked, "x", "-"))))
            s.Click(f.TabCustomUsage, f.EarlyMorningBut)
            s.Click(f.TabCustomUsage, f.EarlyAfternoonBut)
            ' The two early buttons fill hours 0–5 and 12–17, which completes the day together
            ' with the late ranges.
            Assert.True(hours.All(Function(box) box.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub CityPick_FillsCosts_AndOtherKeepsThem()
        Using s As New Session()
            s.Form.CB_City.SelectedItem = "Charlotte"
            Assert.Equal({"0.00449", "0.00371", "1.5"}, {s.Form.TB_WaterCost.Text, s.Form.TB_SewerCost.Text, s.Form.TB_Nitrogen.Text})
            ' Choosing Other must leave the Charlotte costs in place rather than clear them.
            s.Form.CB_City.SelectedItem = "Other"
            Assert.Equal({"0.00449", "0.00371", "1.5"}, {s.Form.TB_WaterCost.Text, s.Form.TB_SewerCost.Text, s.Form.TB_Nitrogen.Text})
        End Using
    End Sub

    <Fact>
    Public Sub RainFile_BrowseOrTypedPath_IsTheFileSimulateReads()
        Using s As New Session()
            Dim chosen As String = s.WriteFile("chosen.rai", WeekOfRain)
            s.ChooseFile(chosen)
            s.Click(s.Form.TabSystemDesign, s.Form.OpenBut)
            Assert.Equal(chosen, s.Form.TB_RainFileName.Text)
            ' InputFileName follows the text box, whether the path came from the browse dialog or
            ' was typed.
            Assert.Equal(chosen, s.Form.InputFileName)

            ' The typed file is never written, so the property reflects the text alone and does
            ' not require an existing file.
            Dim typed As String = Path.Combine(s.Folder, "typed.rai")
            s.Form.TB_RainFileName.Text = typed
            Assert.Equal(typed, s.Form.InputFileName)
        End Using
    End Sub

    <Fact>
    Public Sub DailySimulation_FillsOutputs_AndSecondRunKeepsThePrevious()
        Using s As New Session()
            SimulateWeek(s)

            ' Any message box raised during the run would be recorded by the Session clock, so an
            ' empty list means the run met no input error.
            Assert.Empty(s.Messages)
            Assert.Equal("Daily Simulation Results", s.Form.SimulationModeLabel.Text)
            Dim first() As String = {"75 %", "93 %", "77198 gal.", "$ 390", "33 %", "12 %", "100 %", "0.77 lbs.", "3 yrs."}
            Assert.Equal(first, Outputs(s.Form))

            s.Form.TB_DailyUsage.Text = "100"
            ' The second run with a different usage should move the first run's outputs into the
            ' _Prev boxes, in the same order Outputs uses.
            s.Simulate(s.Form.TB_RainFileName.Text)
            Assert.Equal(first, {s.Form.TB_VolCapt_Prev.Text, s.Form.TB_UsageReplaced_Prev.Text, s.Form.TB_TotalUsed_Prev.Text, s.Form.TB_Savings_Prev.Text,
                                 s.Form.TB_OverflowEvents_Prev.Text, s.Form.TB_Failure_Prev.Text, s.Form.TB_FirstFlushVol_Prev.Text,
                                 s.Form.TB_NitrogenOut_Prev.Text, s.Form.TB_PaybackPeriod_Prev.Text})
            ' This shows the current boxes were refilled by the second run rather than left over
            ' from the first.
            Assert.NotEqual(first(2), s.Form.TB_TotalUsed.Text)
        End Using
    End Sub

    ''' <summary>
    ''' One day of hours with 0.6 in at 2 and 3 o'clock, 10 gal drawn each hour. The day's rain
    ''' passes the 1 in first-flush depth at 3 o'clock, where only the 0.4 in still needed counts.
    ''' </summary>
    <Fact>
    Public Sub HourlySimulation_FillsOutputs()
        Using s As New Session()
            s.Form.TB_DailyUsage.Text = "240"
            ' The rain file has six fields a row, with the hour in the fifth, and the mode label
            ' confirms the form ran hourly.
            s.Simulate(s.WriteFile("day.rai", HourlyRain("0.6", 2, 3)))

            Assert.Empty(s.Messages)
            Assert.Equal("Hourly Simulation Results", s.Form.SimulationModeLabel.Text)
            Assert.Equal({"100 %", "96 %", "83950 gal.", "$ 424", "0 %", "4 %", "100 %", "0.84 lbs.", "2 yrs."}, Outputs(s.Form))
            ' The first-flush box still holds "100 %" in Outputs, but hourly mode hides it.
            Assert.False(s.Form.TB_FirstFlushVol.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Simulate_StopsOnBadInput_WithItsMessage()
        Using s As New Session()
            ' This click runs with only the rain file set, so the missing roof area is the first
            ' thing reported.
            s.Form.TB_RainFileName.Text = s.WriteFile("week.rai", WeekOfRain)
            s.Form.SimulateBut.PerformClick()
            s.Simulate(Path.Combine(s.Folder, "missing.rai"))
            ' Rows with four fields and no rain column should give the format message.
            s.Simulate(s.WriteFile("four.rai", "1,2009,1,1", "2,2009,1,2", "3,2009,1,3", "4,2009,1,4"))
            s.Form.CB_WaterBackup.Checked = True
            s.Form.TB_BackupTrigger.Text = ""
            ' The rain file is still the four-field one here, yet the expected fourth message
            ' concerns the blank backup trigger. That means the backup field is checked before the
            ' file's format.
            s.Simulate(s.Form.TB_RainFileName.Text)

            Assert.Equal({"Enter Roof Area", "Input File Does Not Exist", "Input data file is not formatted correctly",
                          "Enter % of Cistern Volume to Start Filling with Backup Water"}, s.Messages)
            ' No run in this test completes, so the results box stays empty.
            Assert.Equal("", s.Form.TB_TotalUsed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveResults_WritesHeaderAndOneLineARow_DailyAndHourly()
        Using s As New Session()
            Dim rain As String = SimulateWeek(s)
            Dim daily As String = Path.Combine(s.Folder, "daily.csv")
            s.ChooseFile(daily)
            s.Click(s.Form.Outputs, s.Form.SaveBrowse_But)

            Dim lines() As String = File.ReadAllLines(daily)
            Assert.Equal({"Rainwater Harvester 1.5", "", "Model Inputs:", "Input Data File: " & rain, "Roof Area: 1000"}, lines.Take(5))
            Assert.Contains("Total Vol. Captured: 75 %", lines)
            ' Worked from the rows: on 1/3, 361.0375 + 2 × 561.0375 = 1483.1125 gal, which spills
            ' 483.1125 above the 1000 gal cap. The 200 gal draw then leaves 800, so the draw is
            ' taken after the overflow. Later days lose 200 gal each and stop at 0 on 1/9.
            Assert.Equal({"Date,Rainfall (in.),Cistern Vol. (gal.),Overflow (gal.)",
                          "1/2/2009,1,361.0375,0", "1/3/2009,2,800,483.1125", "1/4/2009,0,600,0", "1/5/2009,0,400,0",
                          "1/6/2009,0,200,0", "1/7/2009,0.5,280.51875,0", "1/8/2009,0,80.51875,0", "1/9/2009,0,0,0"}, lines.Skip(24))

            s.Form.TB_DailyUsage.Text = "0"
            ' With no draw, the 1 in at hour 2 should appear whole as 561.0375 gal in the cistern.
            s.Simulate(s.WriteFile("day.rai", HourlyRain("1", 2)))
            Dim hourly As String = Path.Combine(s.Folder, "hourly.csv")
            s.ChooseFile(hourly)
            s.Click(s.Form.Outputs, s.Form.SaveBrowse_But)

            lines = File.ReadAllLines(hourly)
            Assert.Equal("Date,Hour,Rainfall (in.),Cistern Vol. (gal.),Overflow (gal.)", lines(24))
            ' The first data row is hour 1 of the 7th, so no row for hour 0 is written.
            Assert.Equal({"1/7/2009,1,0,0,0", "1/7/2009,2,1,561.0375,0"}, lines.Skip(25).Take(2))
            ' The file holds the 24 lines before the hourly header, the header itself, and 24 data
            ' rows from the 26 hours in the rain file.
            Assert.Equal(25 + 24, lines.Length)
        End Using
    End Sub

    <Fact>
    Public Sub InputFile_SavedThenOpened_BringsEveryFieldBack_AndBadFilesAreReported()
        Using s As New Session()
            Dim inputTabs() As TabPage = {s.Form.TabSystemDesign, s.Form.TabBasicUsage, s.Form.TabCustomUsage, s.Form.TabIrrigation}
            Dim boxes = inputTabs.SelectMany(Function(tab) tab.Controls.OfType(Of TextBox)()).ToList()
            Dim ticks = inputTabs.SelectMany(Function(tab) tab.Controls.OfType(Of CheckBox)()).ToList()
            Dim picks = inputTabs.SelectMany(Function(tab) tab.Controls.OfType(Of ComboBox)()).ToList()
            For i As Integer = 0 To boxes.Count - 1
                ' Distinct numbers in every box make a field loaded into the wrong box show up as
                ' a mismatch.
                boxes(i).Text = (i + 1).ToString()
            Next
            ' Flipping every tick away from its starting state means a load that restored nothing
            ' would fail the comparison.
            ticks.ForEach(Sub(box) box.Checked = Not box.Checked)
            picks.ForEach(Sub(pick) pick.SelectedIndex = 1)
            Dim saved = boxes.Select(Function(box) box.Text).Concat(ticks.Select(Function(box) box.Checked.ToString())).Concat(picks.Select(Function(pick) pick.Text)).ToList()

            Dim file As String = Path.Combine(s.Folder, "inputs.xml")
            s.ChooseFile(file)
            s.Form.SaveInputFileToolStripMenuItem.PerformClick()
            ' Each field is scrambled differently from its saved value, so only a real load brings
            ' the snapshot back.
            boxes.ForEach(Sub(box) box.Text = "")
            ticks.ForEach(Sub(box) box.Checked = Not box.Checked)
            picks.ForEach(Sub(pick) pick.SelectedIndex = 2)
            s.ChooseFile(file)
            s.Form.OpenInputFileToolStripMenuItem.PerformClick()

            Assert.Empty(s.Messages)
            Assert.Equal("Loaded File: " & file, s.Form.Label_LoadedXMLFile.Text)
            Assert.Equal(saved, boxes.Select(Function(box) box.Text).Concat(ticks.Select(Function(box) box.Checked.ToString())).Concat(picks.Select(Function(pick) pick.Text)))

            Dim text As String = System.IO.File.ReadAllText(file)
            ' The two edited copies depend on the saved text holding exactly
            ' "<IrrDec>true</IrrDec>" after the flips above. Without it they would equal the good
            ' file and load with no message.
            Dim bad() As String = {s.WriteFile("bad.xml", "not xml"),
                                   s.WriteFile("old.xml", text.Replace("<IrrDec>true</IrrDec>", "")),
                                   s.WriteFile("yes.xml", text.Replace("<IrrDec>true</IrrDec>", "<IrrDec>yes</IrrDec>"))}
            For Each badFile In bad
                s.ChooseFile(badFile)
                s.Form.OpenInputFileToolStripMenuItem.PerformClick()
                ' A file that is not XML leaves the loaded-file label naming the last good file.
                If badFile Is bad(0) Then Assert.Equal("Loaded File: " & file, s.Form.Label_LoadedXMLFile.Text)
            Next
            ' Writing a file under /sys fails on Linux, which gives the save error path a message
            ' to check.
            s.ChooseFile("/sys/inputs.xml")
            s.Form.SaveInputFileToolStripMenuItem.PerformClick()

            ' The messages arrive in the same order as the three bad loads and the failed save.
            Assert.StartsWith(bad(0) & " could not be loaded: ", s.Messages(0))
            Assert.Equal("A value is missing from " & bad(1) & ". The values before it were loaded and the rest were left as they were.", s.Messages(1))
            Assert.StartsWith("IrrDec in " & bad(2) & " is not True or False.", s.Messages(2))
            Assert.StartsWith("The input file could not be saved: ", s.Messages(3))
        End Using
    End Sub

    <Fact>
    Public Sub PetFile_FillsTheTwelveMonths()
        Using s As New Session()
            Dim months() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
            ' This builds a document like <PET><JanPET>1.5</JanPET>…<DecPET>12.5</DecPET></PET>,
            ' one element per month with the values 1.5 to 12.5.
            Dim pet As String = s.WriteFile("monthly.pet", {"<PET>"}.Concat(months.Select(Function(m, i) $"<{m}PET>{i + 1}.5</{m}PET>")).Concat({"</PET>"}).ToArray())
            s.ChooseFile(pet)
            s.Click(s.Form.TabIrrigation, s.Form.BUT_PETFilename)

            Dim f = s.Form
            Assert.Equal(months.Select(Function(m, i) $"{i + 1}.5"),
                         {f.TB_Jan_PET.Text, f.TB_Feb_PET.Text, f.TB_Mar_PET.Text, f.TB_Apr_PET.Text, f.TB_May_PET.Text, f.TB_Jun_PET.Text,
                          f.TB_Jul_PET.Text, f.TB_Aug_PET.Text, f.TB_Sep_PET.Text, f.TB_Oct_PET.Text, f.TB_Nov_PET.Text, f.TB_Dec_PET.Text})

            Dim bad() As String = {s.WriteFile("bad.pet", "not xml"), s.WriteFile("short.pet", "<PET><JanPET>9</JanPET></PET>")}
            For Each badFile In bad
                s.ChooseFile(badFile)
                s.Click(s.Form.TabIrrigation, s.Form.BUT_PETFilename)
            Next
            Assert.StartsWith(bad(0) & " could not be loaded: ", s.Messages(0))
            Assert.Equal("A month is missing from " & bad(1) & ". The months before it were loaded and the rest were left as they were.", s.Messages(1))
            ' The short file overwrote January with 9 and stopped there, so February keeps the 2.5
            ' from the earlier good load.
            Assert.Equal({"9", "2.5"}, {f.TB_Jan_PET.Text, f.TB_Feb_PET.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Animation_MovesForward_StopHolds_ResetReturnsToFirstRow()
        Using s As New Session()
            SimulateWeek(s)

            s.Click(s.Form.Outputs, s.Form.But_Animate)
            ' The animation starts at the first output row, 1/2/2009, and the form's timer carries
            ' it forward while Wait pumps events. The date reached after one second depends on
            ' that timer's interval.
            s.Wait(1000)
            Assert.Equal("1/6/2009", s.Form.Lbl_AnimDate.Text)
            s.Click(s.Form.Outputs, s.Form.AniResetBut)
            ' Reset returns to 1/2/2009, the same first row the saved results begin with.
            Assert.Equal("1/2/2009", s.Form.Lbl_AnimDate.Text)

            s.Click(s.Form.Outputs, s.Form.But_Animate)
            ' Stopping before any event is pumped must disable the timer so the date never moves
            ' off the first row.
            s.Click(s.Form.Outputs, s.Form.But_Stop)
            s.Wait(300)
            Assert.False(s.Form.SystemTimer.Enabled)
            Assert.Equal("1/2/2009", s.Form.Lbl_AnimDate.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GraphWindow_TakesItsRangeFromTheRun_AndUpdateScaleRedraws()
        Using s As New Session()
            SimulateWeek(s)
            Dim labels As String = "", sliderMax As Integer, scaleMax As Double
            ' The Session clock runs this action on the modal graph window as soon as it opens,
            ' then closes the window.
            s.OnWindow(Sub(window)
                           Dim g = CType(window, Graph)
                           labels = g.Label_MinDate.Text & "|" & g.Label_MaxDate.Text
                           sliderMax = g.Slide_XAxisMax.Maximum
                           g.Slide_XAxisMax.Value = 3
                           g.But_Redraw.PerformClick()
                           scaleMax = g.ZG_Level.GraphPane.XAxis.Scale.Max
                       End Sub)
            s.Click(s.Form.Outputs, s.Form.But_Graph)

            Assert.Equal("Min. Date: " & New Date(2009, 1, 1).ToString() & "|Max. Date: " & New Date(2009, 1, 6).ToString(), labels)
            ' The run spans 1/1 to 1/6, so the slider's maximum counts the 5 days between those
            ' dates.
            Assert.Equal(5, sliderMax)
            ' A slider value of 3 after Redraw sets the axis maximum to 3 days past the minimum
            ' date, 1/1 + 3 = 1/4, in OLE Automation date units.
            Assert.Equal(New Date(2009, 1, 4).ToOADate(), scaleMax)
        End Using
    End Sub

    <Fact>
    Public Sub CopyButtons_CarryJanuaryThroughToDecember()
        Using s As New Session()
            Dim f = s.Form
            f.TB_Jan.Text = "5"
            f.TB_Jan_PET.Text = "4.5"
            Dim january() As TextBox = {f.TB_Sun_Jan, f.TB_Mon_Jan, f.TB_Tue_Jan, f.TB_Wed_Jan, f.TB_Thu_Jan, f.TB_Fri_Jan, f.TB_Sat_Jan}
            For i As Integer = 0 To 6
                ' The weekday values 10 to 70 are distinct, so a copy that swapped two days would
                ' show in December.
                january(i).Text = (10 * (i + 1)).ToString()
            Next
            ' Each tab's eleven buttons are pressed in calendar order, so every press carries the
            ' month just filled into the next, chaining January's values through to December.
            For Each b In {f.But_JantoFebAlt, f.But_FebtoMarAlt, f.But_MartoAprAlt, f.But_AprtoMayAlt, f.But_MaytoJunAlt, f.But_JuntoJulAlt,
                           f.But_JultoAugAlt, f.But_AugtoSepAlt, f.But_SeptoOctAlt, f.But_OcttoNovAlt, f.But_NovtoDecAlt}
                s.Click(f.TabBasicUsage, b)
            Next
            For Each b In {f.JantoFebBut, f.FebtoMarBut, f.MartoAprBut, f.AprtoMayBut, f.MaytoJunBut, f.JuntoJulBut,
                           f.JultoAugBut, f.AugtoSepBut, f.SeptoOctBut, f.OcttoNovBut, f.NovtoDecBut}
                s.Click(f.TabCustomUsage, b)
            Next
            For Each b In {f.But_JantoFebIrr, f.But_FebtoMarIrr, f.But_MartoAprIrr, f.But_AprtoMayIrr, f.But_MaytoJunIrr, f.But_JuntoJulIrr,
                           f.But_JultoAugIrr, f.But_AugtoSepIrr, f.But_SeptoOctIrr, f.But_OcttoNovIrr, f.But_NovtoDecIrr}
                s.Click(f.TabIrrigation, b)
            Next

            Assert.Equal("5", f.TB_Dec.Text)
            Assert.Equal("4.5", f.TB_Dec_PET.Text)
            Assert.Equal({"10", "20", "30", "40", "50", "60", "70"},
                         {f.TB_Sun_Dec.Text, f.TB_Mon_Dec.Text, f.TB_Tue_Dec.Text, f.TB_Wed_Dec.Text, f.TB_Thu_Dec.Text, f.TB_Fri_Dec.Text, f.TB_Sat_Dec.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SoilCropAndSystemPicks_FillTheirBoxes_AndOtherKeepsThem()
        Using s As New Session()
            s.Form.CB_SoilTexture.SelectedItem = "Silt Loam"
            s.Form.CB_Crop.SelectedItem = "Corn"
            s.Form.CB_Irr_Sys.SelectedItem = "Drip Irrigation"
            ' Choosing Other for the system after Drip Irrigation must leave the 90 efficiency
            ' that Drip filled in.
            s.Form.CB_Irr_Sys.SelectedItem = "Other"
            Assert.Equal({"0.15", "12", "90"}, {s.Form.TB_PlantAvailWater.Text, s.Form.TB_RootDepth.Text, s.Form.TB_Irr_Eff.Text})
        End Using
    End Sub
End Class
