' Declares the designer half of a Windows Forms form: the controls it holds and a large set of
' public fields that the rest of the partial class reads and writes. Every control field is
' declared WithEvents, so handlers elsewhere in the class can attach through Handles clauses, and
' each control stays Nothing until designer initialization assigns it. None of the data fields has
' an initializer, so numbers start at zero, Booleans at False, and strings and arrays at Nothing.
' Two fields are Shared, so one value is common to every instance of the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable anywhere in the assembly. With WithEvents, assigning a
    ''' new control to a field moves any Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents TB_NitrogenOut As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TB_Savings As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TB_TotalUsed As System.Windows.Forms.TextBox
    Friend WithEvents But_Animate As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TB_Failure As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TB_OverflowEvents As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TB_FirstFlushVol As System.Windows.Forms.TextBox
    Friend WithEvents SimulateBut As System.Windows.Forms.Button
    ''' <summary>
    ''' Each dialog is a separate instance, so settings made on one, such as Filter or FileName, do
    ''' not carry over to the others.
    ''' </summary>
    Friend WithEvents RainOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OutSaveFileDialog As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents SystemTimer As System.Windows.Forms.Timer
    Friend WithEvents XMLOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents XMLSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label_LoadedXMLFile As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenInputFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveInputFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabIrrigation As System.Windows.Forms.TabPage
    Friend WithEvents TabCustomUsage As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ClearTimesBut As System.Windows.Forms.Button
    Friend WithEvents LateAfternoonBut As System.Windows.Forms.Button
    Friend WithEvents EarlyAfternoonBut As System.Windows.Forms.Button
    Friend WithEvents LateMorningBut As System.Windows.Forms.Button
    Friend WithEvents EarlyMorningBut As System.Windows.Forms.Button
    ''' <summary>
    ''' Twenty-four check boxes, one per hour from CB_Midnight to CB_11PM. The order of these
    ''' declarations does not set screen layout or tab order, which come from control properties and
    ''' the order controls are added.
    ''' </summary>
    Friend WithEvents CB_11PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_10PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_9PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_8PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_7PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_6PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_5PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_4PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_3PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_2PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_1PM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Noon As System.Windows.Forms.CheckBox
    Friend WithEvents CB_11AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_10AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_9AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_8AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_7AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_6AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_5AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_4AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_3AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_2AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_1AM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Midnight As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NovtoDecBut As System.Windows.Forms.Button
    Friend WithEvents OcttoNovBut As System.Windows.Forms.Button
    Friend WithEvents SeptoOctBut As System.Windows.Forms.Button
    Friend WithEvents AugtoSepBut As System.Windows.Forms.Button
    Friend WithEvents JultoAugBut As System.Windows.Forms.Button
    Friend WithEvents JuntoJulBut As System.Windows.Forms.Button
    Friend WithEvents MaytoJunBut As System.Windows.Forms.Button
    ''' <summary>
    ''' Eight text boxes with a _Prev suffix. Six of them share a name stem with result boxes
    ''' declared above. They are separate controls, so writing to one never changes its partner.
    ''' </summary>
    Friend WithEvents TB_VolCapt_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_PaybackPeriod_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_NitrogenOut_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_Savings_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_TotalUsed_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_Failure_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_OverflowEvents_Prev As System.Windows.Forms.TextBox
    Friend WithEvents TB_FirstFlushVol_Prev As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents But_Graph As System.Windows.Forms.Button
    Friend WithEvents BUT_PETFilename As System.Windows.Forms.Button
    Friend WithEvents PETOpenFileDialog As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' These fields are Nothing until assigned, so String.IsNullOrEmpty treats an unset name and a
    ''' cleared name the same way.
    ''' </summary>
    Public InputFileName As String
    Public OutputFileName As String
    ''' <summary>
    ''' No bounds are declared, so the array is Nothing until it is ReDim'd or assigned, and
    ''' indexing it before then throws NullReferenceException.
    ''' </summary>
    Public InputDataArray(,) As String
    ''' <summary>
    ''' Shared: a single copy for the whole application, reachable as RainwaterHarvester.GraphArray
    ''' without a form instance, so a second open form overwrites what the first stored. Nothing in
    ''' the declarations ties num_rows to the size of GraphArray, and GraphArray.GetLength(0) gives
    ''' the real row count.
    ''' </summary>
    Public Shared GraphArray(,) As String
    Public Shared num_rows As Integer
    ''' <summary>
    ''' These are Double values that start at 0.0. Double division by zero gives Infinity or NaN
    ''' instead of throwing, so a cost or concentration left at zero spreads silently into later
    ''' results.
    ''' </summary>
    Public Nitrogen_Conc As Double
    Public Water_Cost As Double
    Public Sewer_Cost As Double
    Public City As String
    ''' <summary>
    ''' As with InputDataArray, this is Nothing until sized. After a ReDim, every element starts at
    ''' 0.0.
    ''' </summary>
    Public OutputDataArray(,) As Double
    Public Daily_Usage As Double
    Public Toilet_People As Double
    ''' <summary>
    ''' Animation_Step is an Integer counter starting at 0. Animation_Rate is a separate Double, and
    ''' the declarations keep the two independent.
    ''' </summary>
    Public Animation_Rate As Double
    Public Animation_Step As Integer
    Public Hours_Used As Double
    Public Alternate_Water_Used As Double
    ''' <summary>
    ''' Twelve Double fields, one for each month from Jan to Dec, each 0.0 until set.
    ''' </summary>
    Public Jan_Supply As Double
    Public Feb_Supply As Double
    Public Mar_Supply As Double
    Public Apr_Supply As Double
    Public May_Supply As Double
    Public Jun_Supply As Double
    Public Jul_Supply As Double
    Public Aug_Supply As Double
    Public Sep_Supply As Double
    Public Oct_Supply As Double
    Public Nov_Supply As Double
    Public Dec_Supply As Double
    ''' <summary>
    ''' Eighty-four Double fields, seven weekdays times twelve months (7 × 12 = 84), grouped by
    ''' month with Sunday first. They are individual fields, not an array, so code cannot loop over
    ''' a month or a weekday directly; it has to name each field.
    ''' </summary>
    Public Sun_Jan_Usage As Double
    Public Mon_Jan_Usage As Double
    Public Tue_Jan_Usage As Double
    Public Wed_Jan_Usage As Double
    Public Thu_Jan_Usage As Double
    Public Fri_Jan_Usage As Double
    Public Sat_Jan_Usage As Double
    Public Sun_Feb_Usage As Double
    Public Mon_Feb_Usage As Double
    Public Tue_Feb_Usage As Double
    Public Wed_Feb_Usage As Double
    Public Thu_Feb_Usage As Double
    Public Fri_Feb_Usage As Double
    Public Sat_Feb_Usage As Double
    Public Sun_Mar_Usage As Double
    Public Mon_Mar_Usage As Double
    Public Tue_Mar_Usage As Double
    Public Wed_Mar_Usage As Double
    Public Thu_Mar_Usage As Double
    Public Fri_Mar_Usage As Double
    Public Sat_Mar_Usage As Double
    Public Sun_Apr_Usage As Double
    Public Mon_Apr_Usage As Double
    Public Tue_Apr_Usage As Double
    Public Wed_Apr_Usage As Double
    Public Thu_Apr_Usage As Double
    Public Fri_Apr_Usage As Double
    Public Sat_Apr_Usage As Double
    Public Sun_May_Usage As Double
    Public Mon_May_Usage As Double
    Public Tue_May_Usage As Double
    Public Wed_May_Usage As Double
    Public Thu_May_Usage As Double
    Public Fri_May_Usage As Double
    Public Sat_May_Usage As Double
    Public Sun_Jun_Usage As Double
    Public Mon_Jun_Usage As Double
    Public Tue_Jun_Usage As Double
    Public Wed_Jun_Usage As Double
    Public Thu_Jun_Usage As Double
    Public Fri_Jun_Usage As Double
    Public Sat_Jun_Usage As Double
    Public Sun_Jul_Usage As Double
    Public Mon_Jul_Usage As Double
    Public Tue_Jul_Usage As Double
    Public Wed_Jul_Usage As Double
    Public Thu_Jul_Usage As Double
    Public Fri_Jul_Usage As Double
    Public Sat_Jul_Usage As Double
    Public Sun_Aug_Usage As Double
    Public Mon_Aug_Usage As Double
    Public Tue_Aug_Usage As Double
    Public Wed_Aug_Usage As Double
    Public Thu_Aug_Usage As Double
    Public Fri_Aug_Usage As Double
    Public Sat_Aug_Usage As Double
    Public Sun_Sep_Usage As Double
    Public Mon_Sep_Usage As Double
    Public Tue_Sep_Usage As Double
    Public Wed_Sep_Usage As Double
    Public Thu_Sep_Usage As Double
    Public Fri_Sep_Usage As Double
    Public Sat_Sep_Usage As Double
    Public Sun_Oct_Usage As Double
    Public Mon_Oct_Usage As Double
    Public Tue_Oct_Usage As Double
    Public Wed_Oct_Usage As Double
    Public Thu_Oct_Usage As Double
    Public Fri_Oct_Usage As Double
    Public Sat_Oct_Usage As Double
    Public Sun_Nov_Usage As Double
    Public Mon_Nov_Usage As Double
    Public Tue_Nov_Usage As Double
    Public Wed_Nov_Usage As Double
    Public Thu_Nov_Usage As Double
    Public Fri_Nov_Usage As Double
    Public Sat_Nov_Usage As Double
    Public Sun_Dec_Usage As Double
    Public Mon_Dec_Usage As Double
    Public Tue_Dec_Usage As Double
    Public Wed_Dec_Usage As Double
    Public Thu_Dec_Usage As Double
    Public Fri_Dec_Usage As Double
    Public Sat_Dec_Usage As Double
    ''' <summary>
    ''' Twenty-four Boolean hour flags from Midnight through PM11, one per hour check box above.
    ''' They are plain fields, distinct from the check boxes' Checked values, and all start False,
    ''' meaning no hour is marked.
    ''' </summary>
    Public Midnight_Usage As Boolean
    Public AM1_Usage As Boolean
    Public AM2_Usage As Boolean
    Public AM3_Usage As Boolean
    Public AM4_Usage As Boolean
    Public AM5_Usage As Boolean
    Public AM6_Usage As Boolean
    Public AM7_Usage As Boolean
    Public AM8_Usage As Boolean
    Public AM9_Usage As Boolean
    Public AM10_Usage As Boolean
    Public AM11_Usage As Boolean
    Public Noon_Usage As Boolean
    Public PM1_Usage As Boolean
    Public PM2_Usage As Boolean
    Public PM3_Usage As Boolean
    Public PM4_Usage As Boolean
    Public PM5_Usage As Boolean
    Public PM6_Usage As Boolean
    Public PM7_Usage As Boolean
    Public PM8_Usage As Boolean
    Public PM9_Usage As Boolean
    Public PM10_Usage As Boolean
    Public PM11_Usage As Boolean
    ''' <summary>
    ''' These strings are Nothing until assigned, so calling an instance method on one before then,
    ''' such as Trim or Equals, throws NullReferenceException.
    ''' </summary>
    Public Soil_Texture As String
    Public Crop As String
    Public Irrigation_System As String

End Class
