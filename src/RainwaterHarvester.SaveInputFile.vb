' Saves the form's current inputs to an XML file the user picks. A menu click opens the save
' dialog, and the handler continues only when the user confirms a path. It then reads each input
' control's Text or Checked value directly off the form and builds one in-memory XDocument. The
' document has a single root, and under it one flat child element for each control. The finished
' document is written to the chosen path in one call. No value is validated, trimmed or converted
' beyond what LINQ to XML does itself, so the file records exactly what the controls showed at the
' moment of the click.
Imports System
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports System.Xml
Imports System.Math
Imports System.Windows.Forms.ComboBox
Imports System.Windows.Forms.Control


Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the menu item is clicked and works in a fixed order: dialog, then build, then
    ''' save. It returns nothing and reports failure only through a message box, so the rest of the
    ''' form gets no signal about whether a file was written. The whole tree exists in memory before
    ''' anything touches the disk, so an exception raised while reading a control or building an
    ''' element leaves the chosen file untouched.
    ''' </summary>
    Private Sub SaveInputFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveInputFileToolStripMenuItem.Click
        ' The Exit Sub below sits inside this block but is an ordinary return, not an exception,
        ' so leaving through it never reaches the Catch and shows no message.
        Try
            ' The filter string alternates a label and a pattern, separated by bars. The two pairs
            ' give the dialog two choices, XML files and all files, with the XML choice listed
            ' first. The filter is set on every click, just before the dialog is shown.
            XMLSaveFileDialog.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
            ' Any result other than OK ends the handler here, before a single element is built, so
            ' no file is created or changed. That covers both Cancel and closing the dialog.
            ' Passing Me makes this form the owner of the dialog while it is open.
            If XMLSaveFileDialog.ShowDialog(Me) <> DialogResult.OK Then
                Exit Sub
            End If

            ' The path is captured once, right after the dialog confirms it, and is used unchanged
            ' for the save at the end. It is not checked again between here and the write.
            Dim NewFileName As String = XMLSaveFileDialog.FileName

            ' The declaration states version 1.0 and encoding utf-8. Passing Nothing for the
            ' standalone argument leaves the standalone attribute out of the declaration
            ' altogether.
            Dim xdocNew As XDocument = New XDocument(New XDeclaration("1.0", "utf-8", Nothing))

            ' Only one call is made inside the With block, adding the root. The document therefore
            ' holds one SavedData element beneath the declaration and no other top-level content.
            With xdocNew
                ' Children appear in the file in argument order, 169 in all. These are 17 general
                ' settings, 12 monthly alternate-supply values, 84 usage values (12 months times 7
                ' days), 24 hourly checkboxes, 12 PET values, 8 irrigation settings and 12
                ' irrigation-month checkboxes. Element names are literal strings, so renaming or
                ' reordering one changes the layout of every file saved afterwards. Usage names
                ' put the month first, while control names put the day first, so TB_Sun_Jan is
                ' saved as JanSunUsage. Hourly checkbox names drop the underscore, so CB_1AM
                ' becomes CB1AMUsage.
                .Add(New XElement("SavedData", _
                         New XElement("RainFileName", TB_RainFileName.Text), _
                         New XElement("RoofArea", TB_RoofArea.Text), _
                         New XElement("CaptureFactor", TB_CaptureFactor.Text), _
                         New XElement("City", CB_City.Text), _
                         New XElement("WaterCost", TB_WaterCost.Text), _
                         New XElement("SewerCost", TB_SewerCost.Text), _
                         New XElement("Nitrogen", TB_Nitrogen.Text), _
                         New XElement("FirstFlush", TB_FirstFlush.Text), _
                         New XElement("MaxVolume", TB_MaxVolume.Text), _
                         New XElement("CisternCost", TB_CisternCost.Text), _
                         New XElement("WaterBackup", CB_WaterBackup.Checked), _
                         New XElement("BackupTrigger", TB_BackupTrigger.Text), _
                         New XElement("BackupStop", TB_BackupStop.Text), _
                         New XElement("PeopleFlushing", TB_PeopleFlushing.Text), _
                         New XElement("GallonsFlush", TB_GallonsFlush.Text), _
                         New XElement("ChkWeekend", ChkWeekend.Checked), _
                         New XElement("DailyUsage", TB_DailyUsage.Text), _
                         New XElement("JanAltSupply", TB_Jan.Text), _
                         New XElement("FebAltSupply", TB_Feb.Text), _
                         New XElement("MarAltSupply", TB_Mar.Text), _
                         New XElement("AprAltSupply", TB_Apr.Text), _
                         New XElement("MayAltSupply", TB_May.Text), _
                         New XElement("JunAltSupply", TB_Jun.Text), _
                         New XElement("JulAltSupply", TB_Jul.Text), _
                         New XElement("AugAltSupply", TB_Aug.Text), _
                         New XElement("SepAltSupply", TB_Sep.Text), _
                         New XElement("OctAltSupply", TB_Oct.Text), _
                         New XElement("NovAltSupply", TB_Nov.Text), _
                         New XElement("DecAltSupply", TB_Dec.Text), _
                         New XElement("JanSunUsage", TB_Sun_Jan.Text), _
                         New XElement("JanMonUsage", TB_Mon_Jan.Text), _
                         New XElement("JanTueUsage", TB_Tue_Jan.Text), _
                         New XElement("JanWedUsage", TB_Wed_Jan.Text), _
                         New XElement("JanThuUsage", TB_Thu_Jan.Text), _
                         New XElement("JanFriUsage", TB_Fri_Jan.Text), _
                         New XElement("JanSatUsage", TB_Sat_Jan.Text), _
                         New XElement("FebSunUsage", TB_Sun_Feb.Text), _
                         New XElement("FebMonUsage", TB_Mon_Feb.Text), _
                         New XElement("FebTueUsage", TB_Tue_Feb.Text), _
                         New XElement("FebWedUsage", TB_Wed_Feb.Text), _
                         New XElement("FebThuUsage", TB_Thu_Feb.Text), _
                         New XElement("FebFriUsage", TB_Fri_Feb.Text), _
                         New XElement("FebSatUsage", TB_Sat_Feb.Text), _
                         New XElement("MarSunUsage", TB_Sun_Mar.Text), _
                         New XElement("MarMonUsage", TB_Mon_Mar.Text), _
                         New XElement("MarTueUsage", TB_Tue_Mar.Text), _
                         New XElement("MarWedUsage", TB_Wed_Mar.Text), _
                         New XElement("MarThuUsage", TB_Thu_Mar.Text), _
                         New XElement("MarFriUsage", TB_Fri_Mar.Text), _
                         New XElement("MarSatUsage", TB_Sat_Mar.Text), _
                         New XElement("AprSunUsage", TB_Sun_Apr.Text), _
                         New XElement("AprMonUsage", TB_Mon_Apr.Text), _
                         New XElement("AprTueUsage", TB_Tue_Apr.Text), _
                         New XElement("AprWedUsage", TB_Wed_Apr.Text), _
                         New XElement("AprThuUsage", TB_Thu_Apr.Text), _
                         New XElement("AprFriUsage", TB_Fri_Apr.Text), _
                         New XElement("AprSatUsage", TB_Sat_Apr.Text), _
                         New XElement("MaySunUsage", TB_Sun_May.Text), _
                         New XElement("MayMonUsage", TB_Mon_May.Text), _
                         New XElement("MayTueUsage", TB_Tue_May.Text), _
                         New XElement("MayWedUsage", TB_Wed_May.Text), _
                         New XElement("MayThuUsage", TB_Thu_May.Text), _
                         New XElement("MayFriUsage", TB_Fri_May.Text), _
                         New XElement("MaySatUsage", TB_Sat_May.Text), _
                         New XElement("JunSunUsage", TB_Sun_Jun.Text), _
                         New XElement("JunMonUsage", TB_Mon_Jun.Text), _
                         New XElement("JunTueUsage", TB_Tue_Jun.Text), _
                         New XElement("JunWedUsage", TB_Wed_Jun.Text), _
                         New XElement("JunThuUsage", TB_Thu_Jun.Text), _
                         New XElement("JunFriUsage", TB_Fri_Jun.Text), _
                         New XElement("JunSatUsage", TB_Sat_Jun.Text), _
                         New XElement("JulSunUsage", TB_Sun_Jul.Text), _
                         New XElement("JulMonUsage", TB_Mon_Jul.Text), _
                         New XElement("JulTueUsage", TB_Tue_Jul.Text), _
                         New XElement("JulWedUsage", TB_Wed_Jul.Text), _
                         New XElement("JulThuUsage", TB_Thu_Jul.Text), _
                         New XElement("JulFriUsage", TB_Fri_Jul.Text), _
                         New XElement("JulSatUsage", TB_Sat_Jul.Text), _
                         New XElement("AugSunUsage", TB_Sun_Aug.Text), _
                         New XElement("AugMonUsage", TB_Mon_Aug.Text), _
                         New XElement("AugTueUsage", TB_Tue_Aug.Text), _
                         New XElement("AugWedUsage", TB_Wed_Aug.Text), _
                         New XElement("AugThuUsage", TB_Thu_Aug.Text), _
                         New XElement("AugFriUsage", TB_Fri_Aug.Text), _
                         New XElement("AugSatUsage", TB_Sat_Aug.Text), _
                         New XElement("SepSunUsage", TB_Sun_Sep.Text), _
                         New XElement("SepMonUsage", TB_Mon_Sep.Text), _
                         New XElement("SepTueUsage", TB_Tue_Sep.Text), _
                         New XElement("SepWedUsage", TB_Wed_Sep.Text), _
                         New XElement("SepThuUsage", TB_Thu_Sep.Text), _
                         New XElement("SepFriUsage", TB_Fri_Sep.Text), _
                         New XElement("SepSatUsage", TB_Sat_Sep.Text), _
                         New XElement("OctSunUsage", TB_Sun_Oct.Text), _
                         New XElement("OctMonUsage", TB_Mon_Oct.Text), _
                         New XElement("OctTueUsage", TB_Tue_Oct.Text), _
                         New XElement("OctWedUsage", TB_Wed_Oct.Text), _
                         New XElement("OctThuUsage", TB_Thu_Oct.Text), _
                         New XElement("OctFriUsage", TB_Fri_Oct.Text), _
                         New XElement("OctSatUsage", TB_Sat_Oct.Text), _
                         New XElement("NovSunUsage", TB_Sun_Nov.Text), _
                         New XElement("NovMonUsage", TB_Mon_Nov.Text), _
                         New XElement("NovTueUsage", TB_Tue_Nov.Text), _
                         New XElement("NovWedUsage", TB_Wed_Nov.Text), _
                         New XElement("NovThuUsage", TB_Thu_Nov.Text), _
                         New XElement("NovFriUsage", TB_Fri_Nov.Text), _
                         New XElement("NovSatUsage", TB_Sat_Nov.Text), _
                         New XElement("DecSunUsage", TB_Sun_Dec.Text), _
                         New XElement("DecMonUsage", TB_Mon_Dec.Text), _
                         New XElement("DecTueUsage", TB_Tue_Dec.Text), _
                         New XElement("DecWedUsage", TB_Wed_Dec.Text), _
                         New XElement("DecThuUsage", TB_Thu_Dec.Text), _
                         New XElement("DecFriUsage", TB_Fri_Dec.Text), _
                         New XElement("DecSatUsage", TB_Sat_Dec.Text), _
                         New XElement("CBMidnightUsage", CB_Midnight.Checked), _
                         New XElement("CB1AMUsage", CB_1AM.Checked), _
                         New XElement("CB2AMUsage", CB_2AM.Checked), _
                         New XElement("CB3AMUsage", CB_3AM.Checked), _
                         New XElement("CB4AMUsage", CB_4AM.Checked), _
                         New XElement("CB5AMUsage", CB_5AM.Checked), _
                         New XElement("CB6AMUsage", CB_6AM.Checked), _
                         New XElement("CB7AMUsage", CB_7AM.Checked), _
                         New XElement("CB8AMUsage", CB_8AM.Checked), _
                         New XElement("CB9AMUsage", CB_9AM.Checked), _
                         New XElement("CB10AMUsage", CB_10AM.Checked), _
                         New XElement("CB11AMUsage", CB_11AM.Checked), _
                         New XElement("CBNoonUsage", CB_Noon.Checked), _
                         New XElement("CB1PMUsage", CB_1PM.Checked), _
                         New XElement("CB2PMUsage", CB_2PM.Checked), _
                         New XElement("CB3PMUsage", CB_3PM.Checked), _
                         New XElement("CB4PMUsage", CB_4PM.Checked), _
                         New XElement("CB5PMUsage", CB_5PM.Checked), _
                         New XElement("CB6PMUsage", CB_6PM.Checked), _
                         New XElement("CB7PMUsage", CB_7PM.Checked), _
                         New XElement("CB8PMUsage", CB_8PM.Checked), _
                         New XElement("CB9PMUsage", CB_9PM.Checked), _
                         New XElement("CB10PMUsage", CB_10PM.Checked), _
                         New XElement("CB11PMUsage", CB_11PM.Checked), _
                         New XElement("JanPET", TB_Jan_PET.Text), _
                         New XElement("FebPET", TB_Feb_PET.Text), _
                         New XElement("MarPET", TB_Mar_PET.Text), _
                         New XElement("AprPET", TB_Apr_PET.Text), _
                         New XElement("MayPET", TB_May_PET.Text), _
                         New XElement("JunPET", TB_Jun_PET.Text), _
                         New XElement("JulPET", TB_Jul_PET.Text), _
                         New XElement("AugPET", TB_Aug_PET.Text), _
                         New XElement("SepPET", TB_Sep_PET.Text), _
                         New XElement("OctPET", TB_Oct_PET.Text), _
                         New XElement("NovPET", TB_Nov_PET.Text), _
                         New XElement("DecPET", TB_Dec_PET.Text), _
                         New XElement("IrrigatedArea", TB_IrrigatedArea.Text), _
                         New XElement("IrrigationSystem", CB_Irr_Sys.Text), _
                         New XElement("IrrigationEfficiency", TB_Irr_Eff.Text), _
                         New XElement("SoilTexture", CB_SoilTexture.Text), _
                         New XElement("PlantAvailWater", TB_PlantAvailWater.Text), _
                         New XElement("Crop", CB_Crop.Text), _
                         New XElement("RootDepth", TB_RootDepth.Text), _
                         New XElement("AllowableDepletion", TB_AllowableDepletion.Text), _
                         New XElement("IrrJan", CB_Irr_Jan.Checked), _
                         New XElement("IrrFeb", CB_Irr_Feb.Checked), _
                         New XElement("IrrMar", CB_Irr_Mar.Checked), _
                         New XElement("IrrApr", CB_Irr_Apr.Checked), _
                         New XElement("IrrMay", CB_Irr_May.Checked), _
                         New XElement("IrrJun", CB_Irr_Jun.Checked), _
                         New XElement("IrrJul", CB_Irr_Jul.Checked), _
                         New XElement("IrrAug", CB_Irr_Aug.Checked), _
                         New XElement("IrrSep", CB_Irr_Sep.Checked), _
                         New XElement("IrrOct", CB_Irr_Oct.Checked), _
                         New XElement("IrrNov", CB_Irr_Nov.Checked), _
                         New XElement("IrrDec", CB_Irr_Dec.Checked)))
            End With

            ' The whole tree is serialized in this one call to the path taken from the dialog,
            ' replacing any file already at that path. If the path cannot be opened or written,
            ' the exception passes to the Catch below.
            xdocNew.Save(NewFileName)

        Catch Ex As Exception
            ' Every exception from the dialog, the tree or the write ends here and is shown with
            ' its own message. Nothing is rethrown, so the handler returns normally and the form
            ' stays open.
            MessageBox.Show("The input file could not be saved: " + Ex.Message)
        End Try
    End Sub

End Class
