Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Drawing.Imaging

Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

    '==================================================================================================================================================='
    Private Sub OpenInputFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenInputFileToolStripMenuItem.Click
        ' Fills the whole form from a saved scenario file, one element per control, in a fixed
        ' order. Only a successful Load followed by lookups that all succeed gives a fully
        ' consistent form.
        XMLOpenFileDialog.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
        ' Cancelling the dialog leaves every control unchanged. Passing Me makes the dialog modal
        ' to this form.
        If XMLOpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The chosen path is kept in a local variable. The label and every error message below
            ' use this same string, so each message names the file that was actually opened.
            Dim fileName As String = XMLOpenFileDialog.FileName
            ' Wnode is declared outside the Try so that the InvalidCastException handler can still
            ' read it. At that point it holds the element whose text failed to convert.
            Dim Wnode As XmlNode
            ' The document exists only for this one click and is discarded when the method ends.
            Dim doc As XmlDocument ' xml

            ' A new document is built on each open, so nodes from a file opened earlier can never
            ' answer the lookups below.
            doc = New XmlDocument
            ' Must be set before Load so that parsing does not fetch any DTD or external entity
            ' the file refers to, whether on disk or over the network. Moving it after Load would
            ' have no effect on this document.
            doc.XmlResolver = Nothing
            ' One Try covers the parse and every assignment, so the first failure ends the method.
            ' The Catch clauses are tested in order, so the two specific ones must stay above the
            ' general Exception clause, or it would take every error.
            Try
                ' A malformed or unreadable file throws here, before any field is touched, so the form
                ' keeps its previous values and the label its previous file, and the last Catch says why.
                doc.Load(fileName)

                ' The label is shown only once Load has succeeded. It is set before any field, so
                ' if a later lookup fails, the label still names the new file even though some
                ' controls keep old values.
                Label_LoadedXMLFile.Visible = True
                ' String concatenation with + is used, so an empty fileName would give just the
                ' prefix. A successful dialog result always returns a non-empty path.
                Label_LoadedXMLFile.Text = "Loaded File: " + fileName

                ' Every lookup below follows the same rules. "//Name" searches the whole document and
                ' takes the first element with that exact name in document order, so duplicates later
                ' in the file are ignored. If the element is missing, Wnode is Nothing and reading
                ' InnerText throws. The fields already assigned keep their new values and the ones
                ' after keep their old values, which the first two Catches tell the user.
                Wnode = doc.SelectSingleNode("//RainFileName")
                ' InnerText joins all text inside the element, so any child markup is flattened into
                ' one string.
                TB_RainFileName.Text = Wnode.InnerText
                ' Setting the text box above also runs FileNameBox_TextChanged, so InputFileName
                ' takes the saved path here. As with a typed path, nothing checks that the rain
                ' file still exists.
                TB_RainFileName.SelectionStart = Len(TB_RainFileName.Text) ' to see the end of the text

                ' Lookups go by element name alone. The name of the root element and the nesting
                ' inside the file are never checked, so any layout that holds a matching element
                ' is accepted.
                Wnode = doc.SelectSingleNode("//RoofArea")
                ' Numeric fields are copied as raw text and are not parsed here, so a non-numeric
                ' value loads without error at this point.
                TB_RoofArea.Text = Wnode.InnerText

                ' Only the text box changes here. Capture_Ratio, which the form copied into this
                ' box at load time, is not updated by this method.
                Wnode = doc.SelectSingleNode("//CaptureFactor")
                TB_CaptureFactor.Text = Wnode.InnerText

                ' Setting Text on a combo box selects a matching list entry. If that changes the
                ' selection, CB_City_SelectedIndexChanged runs and writes that city's rates into
                ' the cost and nitrogen boxes and their fields.
                Wnode = doc.SelectSingleNode("//City")
                ' Combo boxes are filled through Text, not through an index, so the saved string is
                ' applied exactly as written in the file.
                CB_City.Text = Wnode.InnerText

                ' The cost and nitrogen lookups must stay after City. This way the values saved in
                ' the file replace the city defaults that the selection change may have just
                ' written into these three boxes.
                Wnode = doc.SelectSingleNode("//WaterCost")
                TB_WaterCost.Text = Wnode.InnerText

                ' A zero saved for sewer cost is copied as the text "0", the same way the city
                ' table gives zero for some cities.
                Wnode = doc.SelectSingleNode("//SewerCost")
                TB_SewerCost.Text = Wnode.InnerText

                ' For example, if a file has no Nitrogen element, the fields from RainFileName
                ' through SewerCost take the file's values. Nitrogen and everything after it keep
                ' their previous text, and the missing-value message appears.
                Wnode = doc.SelectSingleNode("//Nitrogen")
                TB_Nitrogen.Text = Wnode.InnerText

                ' The form filled this box from First_Flush_Depth at load time. The file's text
                ' replaces it here without changing that field.
                Wnode = doc.SelectSingleNode("//FirstFlush")
                TB_FirstFlush.Text = Wnode.InnerText

                ' The maximum volume is kept as text. A blank or non-numeric value only shows up
                ' as a problem when other code parses the box.
                Wnode = doc.SelectSingleNode("//MaxVolume")
                TB_MaxVolume.Text = Wnode.InnerText

                ' The cistern cost is copied as raw text like the other numeric boxes, with no
                ' range check.
                Wnode = doc.SelectSingleNode("//CisternCost")
                TB_CisternCost.Text = Wnode.InnerText

                ' This is the first boolean field in the file. A bad value here stops the load
                ' before the backup levels and every usage value are read.
                Wnode = doc.SelectSingleNode("//WaterBackup")
                ' CBool accepts "True" or "False" in any letter case, or a numeric string where zero
                ' gives False and any other number gives True. Any other text, including an empty
                ' element, throws InvalidCastException and stops the load at this field.
                CB_WaterBackup.Checked = CBool(Wnode.InnerText)

                ' The backup trigger and stop levels are loaded in that order. The form filled
                ' both from Backup_Trigger and Backup_Stop at load time, and those fields stay as
                ' they were.
                Wnode = doc.SelectSingleNode("//BackupTrigger")
                TB_BackupTrigger.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//BackupStop")
                TB_BackupStop.Text = Wnode.InnerText

                ' The number of people flushing is copied as text. Zero or a blank is accepted
                ' here.
                Wnode = doc.SelectSingleNode("//PeopleFlushing")
                TB_PeopleFlushing.Text = Wnode.InnerText

                ' The form filled this box from Toilet_Flush_Vol at load time. It now shows the
                ' file's value instead.
                Wnode = doc.SelectSingleNode("//GallonsFlush")
                TB_GallonsFlush.Text = Wnode.InnerText

                ' Uses the same CBool rule as WaterBackup. A value such as "yes" throws.
                Wnode = doc.SelectSingleNode("//ChkWeekend")
                ' The weekend flag sits between the flushing and daily usage values, so an invalid
                ' flag leaves DailyUsage and all later fields with their old text.
                ChkWeekend.Checked = CBool(Wnode.InnerText)

                ' The daily usage is copied as text, like the other numeric entries.
                Wnode = doc.SelectSingleNode("//DailyUsage")
                TB_DailyUsage.Text = Wnode.InnerText

                ' The twelve monthly alternate-supply values run from January to December, each
                ' element named with the month prefix and AltSupply.
                Wnode = doc.SelectSingleNode("//JanAltSupply")
                ' An element that is present but empty gives an empty box rather than an error,
                ' because only a missing element throws. The same holds for every text field in
                ' this method.
                TB_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebAltSupply")
                ' The remaining months follow in calendar order. Each pairs an element name with
                ' the text box carrying the same three-letter month.
                TB_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarAltSupply")
                TB_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprAltSupply")
                TB_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayAltSupply")
                TB_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunAltSupply")
                TB_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulAltSupply")
                TB_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugAltSupply")
                TB_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepAltSupply")
                TB_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctAltSupply")
                TB_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovAltSupply")
                TB_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecAltSupply")
                ' December closes the alternate-supply block. The weekday usage values come next,
                ' so a missing month here leaves all 84 usage boxes unchanged.
                TB_Dec.Text = Wnode.InnerText

                ' Element names put the month first, as in JanSunUsage, while the text boxes put the
                ' day first, as in TB_Sun_Jan. There are 84 pairs, 12 months times 7 days, running
                ' Sunday to Saturday within each month. Renaming either side must keep each pair
                ' matched.
                Wnode = doc.SelectSingleNode("//JanSunUsage")
                ' Sunday of January is the first of the 84 usage pairs. Each later month repeats
                ' the same seven-day order.
                TB_Sun_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JanMonUsage")
                TB_Mon_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JanTueUsage")
                TB_Tue_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JanWedUsage")
                TB_Wed_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JanThuUsage")
                TB_Thu_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JanFriUsage")
                TB_Fri_Jan.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JanSatUsage")
                TB_Sat_Jan.Text = Wnode.InnerText

                ' For example, if FebSunUsage is missing, all seven January boxes keep the file's
                ' values. February through December, and every field after them, keep their
                ' previous text.
                Wnode = doc.SelectSingleNode("//FebSunUsage")
                TB_Sun_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebMonUsage")
                TB_Mon_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebTueUsage")
                TB_Tue_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebWedUsage")
                TB_Wed_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebThuUsage")
                TB_Thu_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebFriUsage")
                TB_Fri_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebSatUsage")
                TB_Sat_Feb.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarSunUsage")
                TB_Sun_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarMonUsage")
                TB_Mon_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarTueUsage")
                TB_Tue_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarWedUsage")
                TB_Wed_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarThuUsage")
                TB_Thu_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarFriUsage")
                TB_Fri_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarSatUsage")
                TB_Sat_Mar.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprSunUsage")
                TB_Sun_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprMonUsage")
                TB_Mon_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprTueUsage")
                TB_Tue_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprWedUsage")
                TB_Wed_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprThuUsage")
                TB_Thu_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprFriUsage")
                TB_Fri_Apr.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprSatUsage")
                TB_Sat_Apr.Text = Wnode.InnerText

                ' May begins here. From this point on, the same month-first names and day-first
                ' boxes continue unchanged through December.
                Wnode = doc.SelectSingleNode("//MaySunUsage")
                TB_Sun_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayMonUsage")
                TB_Mon_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayTueUsage")
                TB_Tue_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayWedUsage")
                TB_Wed_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayThuUsage")
                TB_Thu_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayFriUsage")
                TB_Fri_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MaySatUsage")
                TB_Sat_May.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunSunUsage")
                TB_Sun_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunMonUsage")
                TB_Mon_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunTueUsage")
                TB_Tue_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunWedUsage")
                TB_Wed_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunThuUsage")
                TB_Thu_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunFriUsage")
                TB_Fri_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunSatUsage")
                TB_Sat_Jun.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulSunUsage")
                TB_Sun_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulMonUsage")
                TB_Mon_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulTueUsage")
                TB_Tue_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulWedUsage")
                TB_Wed_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulThuUsage")
                TB_Thu_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulFriUsage")
                TB_Fri_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulSatUsage")
                TB_Sat_Jul.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugSunUsage")
                TB_Sun_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugMonUsage")
                TB_Mon_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugTueUsage")
                TB_Tue_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugWedUsage")
                TB_Wed_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugThuUsage")
                TB_Thu_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugFriUsage")
                TB_Fri_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugSatUsage")
                TB_Sat_Aug.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepSunUsage")
                TB_Sun_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepMonUsage")
                TB_Mon_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepTueUsage")
                TB_Tue_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepWedUsage")
                TB_Wed_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepThuUsage")
                TB_Thu_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepFriUsage")
                TB_Fri_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepSatUsage")
                TB_Sat_Sep.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctSunUsage")
                TB_Sun_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctMonUsage")
                TB_Mon_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctTueUsage")
                TB_Tue_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctWedUsage")
                TB_Wed_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctThuUsage")
                TB_Thu_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctFriUsage")
                TB_Fri_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctSatUsage")
                TB_Sat_Oct.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovSunUsage")
                TB_Sun_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovMonUsage")
                TB_Mon_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovTueUsage")
                TB_Tue_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovWedUsage")
                TB_Wed_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovThuUsage")
                TB_Thu_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovFriUsage")
                TB_Fri_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovSatUsage")
                TB_Sat_Nov.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecSunUsage")
                TB_Sun_Dec.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecMonUsage")
                TB_Mon_Dec.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecTueUsage")
                TB_Tue_Dec.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecWedUsage")
                TB_Wed_Dec.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecThuUsage")
                TB_Thu_Dec.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecFriUsage")
                TB_Fri_Dec.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecSatUsage")
                ' Saturday of December is the last usage value. The hourly flags follow, so a load
                ' that stopped earlier never reaches any check box below.
                TB_Sat_Dec.Text = Wnode.InnerText

                ' There are 24 hourly check boxes, from CBMidnightUsage through CB11PMUsage, with Noon
                ' in place of 12PM. Each uses the same CBool rule, so each must hold a boolean or
                ' numeric string.
                Wnode = doc.SelectSingleNode("//CBMidnightUsage")
                ' The hourly flags come after all the numeric usage values. A bad flag therefore
                ' leaves the usage grid fully loaded but stops the PET and irrigation fields.
                CB_Midnight.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB1AMUsage")
                CB_1AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB2AMUsage")
                CB_2AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB3AMUsage")
                CB_3AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB4AMUsage")
                CB_4AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB5AMUsage")
                CB_5AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB6AMUsage")
                CB_6AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB7AMUsage")
                CB_7AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB8AMUsage")
                CB_8AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB9AMUsage")
                CB_9AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB10AMUsage")
                CB_10AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB11AMUsage")
                CB_11AM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CBNoonUsage")
                ' Noon sits between 11AM and 1PM in the file, in the same order as the check
                ' boxes, so the 24 lookups run in clock order from midnight.
                CB_Noon.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB1PMUsage")
                CB_1PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB2PMUsage")
                CB_2PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB3PMUsage")
                CB_3PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB4PMUsage")
                CB_4PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB5PMUsage")
                CB_5PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB6PMUsage")
                CB_6PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB7PMUsage")
                CB_7PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB8PMUsage")
                CB_8PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB9PMUsage")
                CB_9PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB10PMUsage")
                CB_10PM.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//CB11PMUsage")
                ' 11PM is the last hourly flag. If it holds something other than a boolean or
                ' numeric string, all monthly PET values and the irrigation settings keep their
                ' previous text.
                CB_11PM.Checked = CBool(Wnode.InnerText)

                ' The twelve monthly evapotranspiration values, one per month from January to
                ' December, are copied as text.
                Wnode = doc.SelectSingleNode("//JanPET")
                ' The PET values are read only after all 24 hourly flags convert. A load stopped
                ' by any flag leaves every one of these boxes unchanged.
                TB_Jan_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//FebPET")
                TB_Feb_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MarPET")
                TB_Mar_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AprPET")
                TB_Apr_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//MayPET")
                TB_May_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JunPET")
                TB_Jun_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//JulPET")
                TB_Jul_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AugPET")
                TB_Aug_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SepPET")
                TB_Sep_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//OctPET")
                TB_Oct_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//NovPET")
                TB_Nov_PET.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//DecPET")
                ' December's PET is the last monthly series. The irrigation settings that follow
                ' are single values, apart from the monthly flags at the end.
                TB_Dec_PET.Text = Wnode.InnerText

                ' The irrigated area is copied as text, with no check against the roof area or any
                ' other field.
                Wnode = doc.SelectSingleNode("//IrrigatedArea")
                TB_IrrigatedArea.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//IrrigationSystem")
                ' The irrigation system is applied through Text, like City, so the saved wording
                ' must match a list entry for that entry to become selected.
                CB_Irr_Sys.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//IrrigationEfficiency")
                ' The efficiency is loaded after the system choice, so the file's value is what
                ' the box shows once both are set.
                TB_Irr_Eff.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//SoilTexture")
                ' The soil texture is set through Text. A string not in the list is still shown as
                ' typed.
                CB_SoilTexture.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//PlantAvailWater")
                ' The plant-available water is copied as saved text, after the soil texture.
                TB_PlantAvailWater.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//Crop")
                ' The crop goes through Text, in the same way as the other combo boxes.
                CB_Crop.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//RootDepth")
                TB_RootDepth.Text = Wnode.InnerText

                Wnode = doc.SelectSingleNode("//AllowableDepletion")
                ' The form filled this box from Allowable_Depletion at load time. The file's value
                ' replaces only the text.
                TB_AllowableDepletion.Text = Wnode.InnerText

                ' The twelve irrigation-month flags, IrrJan through IrrDec, follow the CBool rule, so
                ' every one must be present and boolean or numeric.
                Wnode = doc.SelectSingleNode("//IrrJan")
                ' The form checks March through September by default when it loads. A file that
                ' reaches this point replaces those defaults with its own twelve flags.
                CB_Irr_Jan.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrFeb")
                CB_Irr_Feb.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrMar")
                CB_Irr_Mar.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrApr")
                CB_Irr_Apr.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrMay")
                CB_Irr_May.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrJun")
                CB_Irr_Jun.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrJul")
                CB_Irr_Jul.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrAug")
                CB_Irr_Aug.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrSep")
                CB_Irr_Sep.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrOct")
                CB_Irr_Oct.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrNov")
                CB_Irr_Nov.Checked = CBool(Wnode.InnerText)

                Wnode = doc.SelectSingleNode("//IrrDec")
                ' December is the last value read. Reaching the end of this assignment is the only
                ' way every control reflects the opened file.
                CB_Irr_Dec.Checked = CBool(Wnode.InnerText)
            Catch Ex As NullReferenceException
                ' The message cannot name the element. Wnode is Nothing at this point, since
                ' SelectSingleNode found no match, so reading its Name would throw again inside
                ' the handler.
                MessageBox.Show("A value is missing from " + fileName + ". The values before it were loaded and the rest were left as they were.")
            Catch Ex As InvalidCastException
                ' Each CBool runs right after its own lookup, so Wnode still points at the element
                ' whose text could not be converted. Its name tells the user which value to
                ' correct.
                MessageBox.Show(Wnode.Name + " in " + fileName + " is not True or False. The values before it were loaded and the rest were left as they were.")
            Catch Ex As Exception
                ' This clause catches anything else, such as a parse error or an unreadable path
                ' raised by Load. Ex.Message carries the reason given by the XML parser or the
                ' file system.
                MessageBox.Show(fileName + " could not be loaded: " + Ex.Message)
            End Try

        End If
    End Sub
End Class
