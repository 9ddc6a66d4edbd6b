' Event handlers for the form's outdoor irrigation inputs. A file dialog loads twelve monthly PET
' values from XML into the PET boxes, and chains of copy buttons pass a value from one month to
' the next in three sets of boxes: one box per month, a seven-box weekday row per month, and the
' PET boxes. Three combo boxes store their selection in form-level fields and fill default values
' into related boxes. Hour checkboxes are ticked in six-hour blocks or cleared, and a button opens
' the graph form modally.
Imports ZedGraph

Partial Public Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

    'Variables for Outdoor Crop Irrigation Model

#Region "Function/Subroutine for PET file"
    ''' <summary>
    ''' Nothing is read unless the user confirms the dialog with OK. Each value goes into its box
    ''' exactly as the file holds it, with no number parsing, so any text reaches the PET boxes
    ''' unchecked here.
    ''' </summary>
    Private Sub BUT_PETFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUT_PETFilename.Click

        ' The filter holds three description|pattern pairs. The dialog starts on the first pair,
        ' so .pet files are listed by default and .xml or any file can be chosen from the list.
        PETOpenFileDialog.Filter = "pet files (*.pet)|*.pet|xml files (*.xml)|*.xml|All files (*.*)|*.*"
        If PETOpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim petFilePath As String = PETOpenFileDialog.FileName
            Dim petFile As New System.Xml.XmlDocument()
            ' With no resolver, Load does not fetch external DTDs or entities named in the file.
            ' Only the file's own content is read.
            petFile.XmlResolver = Nothing
            Try
                ' If the file is not well-formed XML, Load throws here, before any PET box has been
                ' changed, and the last Catch says why.
                petFile.Load(petFilePath)

                ' The months are read and written one at a time in calendar order. If one element is
                ' absent, SelectSingleNode returns Nothing for it and the read stops there, leaving
                ' the earlier months already replaced and the later ones untouched, as the first Catch
                ' tells the user. So the file must hold all twelve elements.
                Dim JanPET, FebPET, MarPET, AprPET, MayPET, JunPET, JulPET, AugPET, SepPET, OctPET, NovPET, DecPET As System.Xml.XmlNode
                ' "//JanPET" matches an element of that name at any depth, so the file's nesting
                ' does not matter. If there are duplicates, the first in document order wins.
                ' InnerText joins all text beneath the node, so <JanPET>3.2</JanPET> gives "3.2".
                JanPET = petFile.SelectSingleNode("//JanPET")
                TB_Jan_PET.Text = JanPET.InnerText
                FebPET = petFile.SelectSingleNode("//FebPET")
                TB_Feb_PET.Text = FebPET.InnerText
                MarPET = petFile.SelectSingleNode("//MarPET")
                TB_Mar_PET.Text = MarPET.InnerText
                AprPET = petFile.SelectSingleNode("//AprPET")
                TB_Apr_PET.Text = AprPET.InnerText
                MayPET = petFile.SelectSingleNode("//MayPET")
                TB_May_PET.Text = MayPET.InnerText
                JunPET = petFile.SelectSingleNode("//JunPET")
                TB_Jun_PET.Text = JunPET.InnerText
                JulPET = petFile.SelectSingleNode("//JulPET")
                TB_Jul_PET.Text = JulPET.InnerText
                AugPET = petFile.SelectSingleNode("//AugPET")
                TB_Aug_PET.Text = AugPET.InnerText
                SepPET = petFile.SelectSingleNode("//SepPET")
                TB_Sep_PET.Text = SepPET.InnerText
                OctPET = petFile.SelectSingleNode("//OctPET")
                TB_Oct_PET.Text = OctPET.InnerText
                NovPET = petFile.SelectSingleNode("//NovPET")
                TB_Nov_PET.Text = NovPET.InnerText
                DecPET = petFile.SelectSingleNode("//DecPET")
                TB_Dec_PET.Text = DecPET.InnerText
            Catch Ex As NullReferenceException
                MessageBox.Show("A month is missing from " + petFilePath + ". The months before it were loaded and the rest were left as they were.")
            Catch Ex As Exception
                ' Other failures end here, such as an unreadable path, denied access or malformed
                ' XML, with the exception's message added after the path.
                MessageBox.Show(petFilePath + " could not be loaded: " + Ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Each of these buttons copies one month's box to the following month only; there is no
    ''' December-to-January button. Clicking Jan→Feb and then Feb→Mar fills three months with
    ''' January's value. Clicking them in the reverse order copies February's old value into March
    ''' instead.
    ''' </summary>
    Private Sub But_JantoFebAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_JantoFebAlt.Click
        TB_Feb.Text = TB_Jan.Text
    End Sub
    ''' <summary>
    ''' Like the other copy buttons, this overwrites the target box even when the source is empty.
    ''' </summary>
    Private Sub But_FebtoMarAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_FebtoMarAlt.Click
        TB_Mar.Text = TB_Feb.Text
    End Sub

    Private Sub But_MartoAprAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_MartoAprAlt.Click
        TB_Apr.Text = TB_Mar.Text
    End Sub

    Private Sub But_AprtoMayAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_AprtoMayAlt.Click
        TB_May.Text = TB_Apr.Text
    End Sub
    Private Sub But_MaytoJunAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_MaytoJunAlt.Click
        TB_Jun.Text = TB_May.Text
    End Sub

    Private Sub But_JuntoJulAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_JuntoJulAlt.Click
        TB_Jul.Text = TB_Jun.Text
    End Sub
    Private Sub But_JultoAugAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_JultoAugAlt.Click
        TB_Aug.Text = TB_Jul.Text
    End Sub


    Private Sub But_AugtoSepAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_AugtoSepAlt.Click
        TB_Sep.Text = TB_Aug.Text
    End Sub
    Private Sub But_SeptoOctAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_SeptoOctAlt.Click
        TB_Oct.Text = TB_Sep.Text
    End Sub
    Private Sub But_OcttoNovAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_OcttoNovAlt.Click
        TB_Nov.Text = TB_Oct.Text
    End Sub
    Private Sub But_NovtoDecAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_NovtoDecAlt.Click
        TB_Dec.Text = TB_Nov.Text
    End Sub
    ''' <summary>
    ''' Each weekday box goes to the same weekday in the next month, so Sunday feeds Sunday and
    ''' Saturday feeds Saturday. All seven boxes are overwritten together, including with empty
    ''' text.
    ''' </summary>
    Private Sub JantoFebBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JantoFebBut.Click

        TB_Sun_Feb.Text = TB_Sun_Jan.Text
        TB_Mon_Feb.Text = TB_Mon_Jan.Text
        TB_Tue_Feb.Text = TB_Tue_Jan.Text
        TB_Wed_Feb.Text = TB_Wed_Jan.Text
        TB_Thu_Feb.Text = TB_Thu_Jan.Text
        TB_Fri_Feb.Text = TB_Fri_Jan.Text
        TB_Sat_Feb.Text = TB_Sat_Jan.Text

    End Sub

    ''' <summary>
    ''' Same seven-box weekday copy, February to March. The same pattern repeats through November to
    ''' December with no wrap back to January.
    ''' </summary>
    Private Sub FebtoMarBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FebtoMarBut.Click

        TB_Sun_Mar.Text = TB_Sun_Feb.Text
        TB_Mon_Mar.Text = TB_Mon_Feb.Text
        TB_Tue_Mar.Text = TB_Tue_Feb.Text
        TB_Wed_Mar.Text = TB_Wed_Feb.Text
        TB_Thu_Mar.Text = TB_Thu_Feb.Text
        TB_Fri_Mar.Text = TB_Fri_Feb.Text
        TB_Sat_Mar.Text = TB_Sat_Feb.Text

    End Sub

    Private Sub MartoAprBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MartoAprBut.Click

        TB_Sun_Apr.Text = TB_Sun_Mar.Text
        TB_Mon_Apr.Text = TB_Mon_Mar.Text
        TB_Tue_Apr.Text = TB_Tue_Mar.Text
        TB_Wed_Apr.Text = TB_Wed_Mar.Text
        TB_Thu_Apr.Text = TB_Thu_Mar.Text
        TB_Fri_Apr.Text = TB_Fri_Mar.Text
        TB_Sat_Apr.Text = TB_Sat_Mar.Text

    End Sub


    Private Sub AprtoMayBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AprtoMayBut.Click

        TB_Sun_May.Text = TB_Sun_Apr.Text
        TB_Mon_May.Text = TB_Mon_Apr.Text
        TB_Tue_May.Text = TB_Tue_Apr.Text
        TB_Wed_May.Text = TB_Wed_Apr.Text
        TB_Thu_May.Text = TB_Thu_Apr.Text
        TB_Fri_May.Text = TB_Fri_Apr.Text
        TB_Sat_May.Text = TB_Sat_Apr.Text

    End Sub
    Private Sub MaytoJunBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaytoJunBut.Click

        TB_Sun_Jun.Text = TB_Sun_May.Text
        TB_Mon_Jun.Text = TB_Mon_May.Text
        TB_Tue_Jun.Text = TB_Tue_May.Text
        TB_Wed_Jun.Text = TB_Wed_May.Text
        TB_Thu_Jun.Text = TB_Thu_May.Text
        TB_Fri_Jun.Text = TB_Fri_May.Text
        TB_Sat_Jun.Text = TB_Sat_May.Text

    End Sub
    Private Sub JuntoJulBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JuntoJulBut.Click

        TB_Sun_Jul.Text = TB_Sun_Jun.Text
        TB_Mon_Jul.Text = TB_Mon_Jun.Text
        TB_Tue_Jul.Text = TB_Tue_Jun.Text
        TB_Wed_Jul.Text = TB_Wed_Jun.Text
        TB_Thu_Jul.Text = TB_Thu_Jun.Text
        TB_Fri_Jul.Text = TB_Fri_Jun.Text
        TB_Sat_Jul.Text = TB_Sat_Jun.Text

    End Sub

    Private Sub JultoAugBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JultoAugBut.Click

        TB_Sun_Aug.Text = TB_Sun_Jul.Text
        TB_Mon_Aug.Text = TB_Mon_Jul.Text
        TB_Tue_Aug.Text = TB_Tue_Jul.Text
        TB_Wed_Aug.Text = TB_Wed_Jul.Text
        TB_Thu_Aug.Text = TB_Thu_Jul.Text
        TB_Fri_Aug.Text = TB_Fri_Jul.Text
        TB_Sat_Aug.Text = TB_Sat_Jul.Text

    End Sub

    Private Sub AugtoSepBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AugtoSepBut.Click

        TB_Sun_Sep.Text = TB_Sun_Aug.Text
        TB_Mon_Sep.Text = TB_Mon_Aug.Text
        TB_Tue_Sep.Text = TB_Tue_Aug.Text
        TB_Wed_Sep.Text = TB_Wed_Aug.Text
        TB_Thu_Sep.Text = TB_Thu_Aug.Text
        TB_Fri_Sep.Text = TB_Fri_Aug.Text
        TB_Sat_Sep.Text = TB_Sat_Aug.Text

    End Sub
    Private Sub SeptoOctBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeptoOctBut.Click

        TB_Sun_Oct.Text = TB_Sun_Sep.Text
        TB_Mon_Oct.Text = TB_Mon_Sep.Text
        TB_Tue_Oct.Text = TB_Tue_Sep.Text
        TB_Wed_Oct.Text = TB_Wed_Sep.Text
        TB_Thu_Oct.Text = TB_Thu_Sep.Text
        TB_Fri_Oct.Text = TB_Fri_Sep.Text
        TB_Sat_Oct.Text = TB_Sat_Sep.Text

    End Sub

    Private Sub OcttoNovBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcttoNovBut.Click

        TB_Sun_Nov.Text = TB_Sun_Oct.Text
        TB_Mon_Nov.Text = TB_Mon_Oct.Text
        TB_Tue_Nov.Text = TB_Tue_Oct.Text
        TB_Wed_Nov.Text = TB_Wed_Oct.Text
        TB_Thu_Nov.Text = TB_Thu_Oct.Text
        TB_Fri_Nov.Text = TB_Fri_Oct.Text
        TB_Sat_Nov.Text = TB_Sat_Oct.Text

    End Sub
    Private Sub NovtoDecBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovtoDecBut.Click

        TB_Sun_Dec.Text = TB_Sun_Nov.Text
        TB_Mon_Dec.Text = TB_Mon_Nov.Text
        TB_Tue_Dec.Text = TB_Tue_Nov.Text
        TB_Wed_Dec.Text = TB_Wed_Nov.Text
        TB_Thu_Dec.Text = TB_Thu_Nov.Text
        TB_Fri_Dec.Text = TB_Fri_Nov.Text
        TB_Sat_Dec.Text = TB_Sat_Nov.Text

    End Sub

    ''' <summary>
    ''' The chosen texture is stored in Soil_Texture, then used to set a default
    ''' plant-available-water value. The user can still edit that value afterward.
    ''' </summary>
    Private Sub CB_SoilTexture_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SoilTexture.SelectedIndexChanged
        ' SelectedItem is Nothing when the selection is cleared. No case matches then, so the box
        ' keeps its previous value while the field still changes.
        Soil_Texture = CB_SoilTexture.SelectedItem
        ' Only item text that exactly matches a case sets the box, including the spelling "Course
        ' Sand". Any other item leaves the box as it was. Values run from 0.04 for Course Sand up
        ' to 0.15 for Silt Loam, and five textures share 0.13.
        Select Case Soil_Texture
            Case "Course Sand"
                TB_PlantAvailWater.Text = "0.04"
            Case "Sand"
                TB_PlantAvailWater.Text = "0.08"
            Case "Loamy Sand"
                TB_PlantAvailWater.Text = "0.12"
            Case "Sandy Loam"
                TB_PlantAvailWater.Text = "0.13"
            Case "Loam"
                TB_PlantAvailWater.Text = "0.14"
            Case "Silt Loam"
                TB_PlantAvailWater.Text = "0.15"
            Case "Silty Clay Loam"
                TB_PlantAvailWater.Text = "0.13"
            Case "Clay Loam"
                TB_PlantAvailWater.Text = "0.13"
            Case "Sandy Clay Loam"
                TB_PlantAvailWater.Text = "0.12"
            Case "Silty Clay"
                TB_PlantAvailWater.Text = "0.13"
            Case "Clay"
                TB_PlantAvailWater.Text = "0.13"
        End Select
    End Sub

    ''' <summary>
    ''' The chosen crop is stored in Crop and sets a default root depth. Turfgrass and Flowers both
    ''' get 6 and Corn gets 12. Any other item leaves the depth box unchanged.
    ''' </summary>
    Private Sub CB_Crop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Crop.SelectedIndexChanged
        Crop = CB_Crop.SelectedItem
        Select Case Crop
            Case "Turfgrass"
                TB_RootDepth.Text = "6"
            Case "Corn"
                TB_RootDepth.Text = "12"
            Case "Flowers"
                TB_RootDepth.Text = "6"
        End Select

    End Sub

    ''' <summary>
    ''' This is wired to CB_Irr_Sys despite the handler's name. The efficiency is written as a whole
    ''' number, 75 or 90, unlike the fractional plant-available-water values. An unlisted system
    ''' leaves TB_Irr_Eff unchanged.
    ''' </summary>
    Private Sub CB_IrrEff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Irr_Sys.SelectedIndexChanged
        Irrigation_System = CB_Irr_Sys.SelectedItem
        Select Case Irrigation_System
            Case "Impact Sprinkler"
                TB_Irr_Eff.Text = "75"
            Case "Drip Irrigation"
                TB_Irr_Eff.Text = "90"
        End Select
    End Sub

    ''' <summary>
    ''' These copy buttons work like the monthly ones above but act on the PET boxes. A later PET
    ''' file load overwrites whatever they set, up to the first missing month.
    ''' </summary>
    Private Sub But_JantoFebIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_JantoFebIrr.Click
        TB_Feb_PET.Text = TB_Jan_PET.Text
    End Sub

    Private Sub But_FebtoMarIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_FebtoMarIrr.Click
        TB_Mar_PET.Text = TB_Feb_PET.Text
    End Sub

    Private Sub But_MartoAprIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_MartoAprIrr.Click
        TB_Apr_PET.Text = TB_Mar_PET.Text
    End Sub

    Private Sub But_AprtoMayIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_AprtoMayIrr.Click
        TB_May_PET.Text = TB_Apr_PET.Text
    End Sub
    Private Sub But_MaytoJunIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_MaytoJunIrr.Click
        TB_Jun_PET.Text = TB_May_PET.Text
    End Sub

    Private Sub But_JuntoJulIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_JuntoJulIrr.Click
        TB_Jul_PET.Text = TB_Jun_PET.Text
    End Sub
    Private Sub But_JultoAugIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_JultoAugIrr.Click
        TB_Aug_PET.Text = TB_Jul_PET.Text
    End Sub


    Private Sub But_AugtoSepIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_AugtoSepIrr.Click
        TB_Sep_PET.Text = TB_Aug_PET.Text
    End Sub
    Private Sub But_SeptoOctIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_SeptoOctIrr.Click
        TB_Oct_PET.Text = TB_Sep_PET.Text
    End Sub
    Private Sub But_OcttoNovIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_OcttoNovIrr.Click
        TB_Nov_PET.Text = TB_Oct_PET.Text
    End Sub
    Private Sub But_NovtoDecIrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_NovtoDecIrr.Click
        TB_Dec_PET.Text = TB_Nov_PET.Text
    End Sub

    ''' <summary>
    ''' Each range button ticks the six hour boxes of its range and leaves the other boxes as they
    ''' are. "Clear All Times" unticks all 24.
    ''' </summary>
    Private Sub EarlyMorningBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EarlyMorningBut.Click

        ' These are hours 0 through 5. Any box whose state actually changes raises its
        ' CheckedChanged event. Pressing two range buttons leaves twelve hours ticked, because
        ' nothing is unticked.
        CB_Midnight.Checked = True
        CB_1AM.Checked = True
        CB_2AM.Checked = True
        CB_3AM.Checked = True
        CB_4AM.Checked = True
        CB_5AM.Checked = True

    End Sub

    Private Sub LateMorningBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LateMorningBut.Click

        ' These are hours 6 through 11.
        CB_6AM.Checked = True
        CB_7AM.Checked = True
        CB_8AM.Checked = True
        CB_9AM.Checked = True
        CB_10AM.Checked = True
        CB_11AM.Checked = True

    End Sub

    Private Sub EarlyAfternoonBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EarlyAfternoonBut.Click

        ' These are hours 12 through 17.
        CB_Noon.Checked = True
        CB_1PM.Checked = True
        CB_2PM.Checked = True
        CB_3PM.Checked = True
        CB_4PM.Checked = True
        CB_5PM.Checked = True

    End Sub

    Private Sub LateAfternoonBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LateAfternoonBut.Click

        ' These are hours 18 through 23. The four range buttons together cover all 24 hour boxes
        ' with no overlap.
        CB_6PM.Checked = True
        CB_7PM.Checked = True
        CB_8PM.Checked = True
        CB_9PM.Checked = True
        CB_10PM.Checked = True
        CB_11PM.Checked = True

    End Sub

    Private Sub ClearTimesBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearTimesBut.Click

        ' The four range buttons never untick anything. To get exactly one block, clear first and
        ' then press its button; for example, clearing and then pressing the late afternoon button
        ' leaves only 6PM to 11PM ticked.
        CB_Midnight.Checked = False
        CB_1AM.Checked = False
        CB_2AM.Checked = False
        CB_3AM.Checked = False
        CB_4AM.Checked = False
        CB_5AM.Checked = False
        CB_6AM.Checked = False
        CB_7AM.Checked = False
        CB_8AM.Checked = False
        CB_9AM.Checked = False
        CB_10AM.Checked = False
        CB_11AM.Checked = False
        CB_Noon.Checked = False
        CB_1PM.Checked = False
        CB_2PM.Checked = False
        CB_3PM.Checked = False
        CB_4PM.Checked = False
        CB_5PM.Checked = False
        CB_6PM.Checked = False
        CB_7PM.Checked = False
        CB_8PM.Checked = False
        CB_9PM.Checked = False
        CB_10PM.Checked = False
        CB_11PM.Checked = False

    End Sub

    Private Sub But_Graph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Graph.Click

        ' A new Graph instance is made on each click, so nothing held in that form carries over
        ' from an earlier viewing.
        Dim GraphForm As New Graph
        ' ShowDialog blocks this handler until the graph form closes. During that time the user
        ' cannot interact with this form.
        GraphForm.ShowDialog()
        ' A form shown with ShowDialog is only hidden when it closes, not disposed. This call
        ' releases it once the dialog returns.
        GraphForm.Dispose()

    End Sub
#End Region

End Class
