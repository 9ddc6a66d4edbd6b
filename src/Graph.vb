' Plots cistern water level against date from the shared GraphArray table, where column 0 holds
' dates and column 1 holds percentages, using rows 0 through num_rows - 4. On load, the x-axis
' spans the first and last plotted dates. Two sliders then pick row indices whose dates become new
' axis bounds, kept in the public fields and shown in labels. Slider changes reach the chart only
' when the redraw button reruns CreateGraphLevel, which reads XAxisMin and XAxisMax.
Imports ZedGraph

Public Class Graph
    ''' <summary>
    ''' Each bound is kept as a date for the labels and as an OLE Automation double, the form
    ''' ZedGraph's date axis uses.
    ''' </summary>
    Public XAxisMaxDate As Date
    Public XAxisMax As Double
    Public XAxisMinDate As Date
    Public XAxisMin As Double

    Private Sub Graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set max values
        XAxisMinDate = CDate(GraphArray(0, 0))
        XAxisMin = XAxisMinDate.ToOADate
        ' The last plotted row is num_rows - 4, matching the loop bound in CreateGraphLevel.
        XAxisMaxDate = CDate(GraphArray(num_rows - 4, 0))
        XAxisMax = XAxisMaxDate.ToOADate

        'Graph Level
        CreateGraphLevel(ZG_Level)
        SetSize()

        'set other parameters
        Slide_XAxisMin.Maximum = num_rows - 5
        Slide_XAxisMax.Maximum = num_rows - 4
        Slide_XAxisMax.Minimum = 1

        Slide_XAxisMin.Value = Slide_XAxisMin.Minimum
        Slide_XAxisMax.Value = Slide_XAxisMax.Maximum

        Label_MinDate.Text = "Min. Date: " & XAxisMinDate.ToString
        Label_MaxDate.Text = "Max. Date: " & XAxisMaxDate.ToString
    End Sub

    Private Sub CreateGraphLevel(ByVal ZG_Level As ZedGraphControl)
        ' Get a reference to the GraphPane
        Dim myPane As GraphPane = ZG_Level.GraphPane

        ' Set the Titles
        myPane.Title.Text = "Cistern Water Level"
        myPane.XAxis.Title.IsVisible = False
        myPane.YAxis.Title.Text = "Cistern Water Level (%)"

        Dim list As PointPairList = New PointPairList()
        Dim x, y As Double

        For n As Integer = 0 To num_rows - 4
            x = CDate(GraphArray(n, 0)).ToOADate
            y = CDbl(GraphArray(n, 1))

            list.Add(x, y)
        Next

        ' Generate a line curve item with the given x,y data. 
        ' Property state is based on the appropriate default settings
        Dim myCurve As LineItem = myPane.AddCurve( _
            "Level", list, Color.Black, SymbolType.None)

        ' Set the Curve fill
        myCurve.Line.Fill = New Fill(Color.White, Color.Blue, 45.0F)
        myCurve.Line.Width = 0.1F

        myPane.Chart.Fill = New Fill(Color.White, Color.LightGray, 45.0F)
        myPane.Fill = New Fill(Color.White, Color.FromArgb(220, 220, 255), 45.0F)

        ' Make legend disappear
        myPane.Legend.IsVisible = False

        ' Set data axis
        myPane.XAxis.Type = AxisType.Date
        ' Setting Scale.Min and Max explicitly keeps AxisChange from autoscaling them, so levels
        ' stay 0 to 100 and dates use the chosen range.
        myPane.YAxis.Scale.Max = 100
        myPane.YAxis.Scale.Min = 0

        myPane.XAxis.Scale.Max = XAxisMax
        myPane.XAxis.Scale.Min = XAxisMin

        ' Calculate the Axis Scale Ranges
        ZG_Level.AxisChange()
    End Sub

    Private Sub Graph_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SetSize()
    End Sub

    Private Sub SetSize()
        ZG_Level.Location = New Point(5, 5)
        ' Leaves the bottom 100 pixels of the form for the sliders, labels and button.
        ZG_Level.Size = New Size(Width - 20, Height - 100)

        Slide_XAxisMin.Location = New Point(10, Height - 90)
        Slide_XAxisMax.Location = New Point(300, Height - 90)
        Label_MinDate.Location = New Point(10, Height - 50)
        Label_MaxDate.Location = New Point(300, Height - 50)
        But_Redraw.Location = New Point(Width - 120, Height - 80)
    End Sub

    Private Sub Slide_XAxisMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide_XAxisMin.ValueChanged
        Dim SliderValue As Integer = Slide_XAxisMin.Value
        XAxisMinDate = CDate(GraphArray(SliderValue, 0))
        XAxisMin = XAxisMinDate.ToOADate
        Label_MinDate.Text = "Min. Date: " & XAxisMinDate.ToString

        ' Pushing the other slider fires its handler, which updates that bound and label; with min
        ' and max both at 5, max becomes 6.
        If Slide_XAxisMin.Value > Slide_XAxisMax.Value - 1 Then
            Slide_XAxisMax.Value = Slide_XAxisMin.Value + 1
        End If
    End Sub

    Private Sub Slide_XAxisMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide_XAxisMax.ValueChanged
        Dim SliderValue As Integer = Slide_XAxisMax.Value
        XAxisMaxDate = CDate(GraphArray(SliderValue, 0))
        XAxisMax = XAxisMaxDate.ToOADate
        Label_MaxDate.Text = "Max. Date: " & XAxisMaxDate.ToString

        If Slide_XAxisMax.Value < Slide_XAxisMin.Value + 1 Then
            Slide_XAxisMin.Value = Slide_XAxisMax.Value - 1
        End If
    End Sub

    Private Sub But_Redraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Redraw.Click
        ZG_Level.AxisChange()
        CreateGraphLevel(ZG_Level)
        ZG_Level.Invalidate()
    End Sub

End Class
