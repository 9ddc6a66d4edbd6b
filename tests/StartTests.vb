Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub ProgramStart_MakesMainForm_AndLoadFillsDefaults()
        Dim seen As RainwaterHarvester = Nothing
        Dim values As String = ""
        Dim months As String = ""
        Dim clock As New Timer With {.Interval = 100}
        AddHandler clock.Tick, Sub()
                                   seen = Application.OpenForms.OfType(Of RainwaterHarvester)().FirstOrDefault()
                                   If seen Is Nothing Then Exit Sub
                                   clock.Stop()
                                   values = String.Join(" ", seen.TB_CaptureFactor.Text, seen.TB_FirstFlush.Text, seen.TB_GallonsFlush.Text,
                                                        seen.TB_BackupTrigger.Text, seen.TB_BackupStop.Text, seen.TB_AllowableDepletion.Text)
                                   months = String.Concat(New CheckBox() {seen.CB_Irr_Jan, seen.CB_Irr_Feb, seen.CB_Irr_Mar, seen.CB_Irr_Apr, seen.CB_Irr_May, seen.CB_Irr_Jun,
                                                                         seen.CB_Irr_Jul, seen.CB_Irr_Aug, seen.CB_Irr_Sep, seen.CB_Irr_Oct, seen.CB_Irr_Nov, seen.CB_Irr_Dec}.
                                                          Select(Function(box) If(box.Checked, "x", "-")))
                                   seen.Close()
                               End Sub
        clock.Start()

        Global.RainwaterHarvester.My.MyApplication.Main(New String() {})

        Assert.NotNull(seen)
        Assert.Equal("0.9 1 1.6 15 75 50", values)
        Assert.Equal("--xxxxxxx---", months)
    End Sub
End Class
