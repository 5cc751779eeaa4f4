Public NotInheritable Class info
    ' Načtení dialogového okna.
    Private Sub info_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Nastaví popisek takovým způsobem, ve formátu „Photo Organizer Pro - Informace o programu“.
        Dim title As String
        If My.Application.Info.Title <> "" Then
            title = My.Application.Info.Title
        Else
            ' Falls back to the assembly name when the assembly has no title, so the caption
            ' always has a name.
            title = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Text = System.String.Format(PhotoOrganizerPro.ziskatPreklad("infoLabel1"), title)
        text1.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel2")
        ' Vytvoří popisek pro verzi.
        text2.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel3")
        text3.Text = System.String.Format(PhotoOrganizerPro.ziskatPreklad("infoLabel4"), My.Application.Info.Version.ToString)
        ' Popisek pro společnost.
        text4.Text = System.String.Format(PhotoOrganizerPro.ziskatPreklad("infoLabel5"), My.Application.Info.CompanyName)
        ' Copyright.
        text5.Text = My.Application.Info.Copyright
        ' Jazykové nastavení.
        text6.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel6")
        text7.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel13")
        jazykNastavitBtn.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel7")
        chTriditPodslozky.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel8")
        text9.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel9")
        NumericMonthsRadio.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel10")
        SystemLanguageRadio.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel11")
        ProgramLanguageRadio.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel12")
        chDuplicates.Text = PhotoOrganizerPro.ziskatPreklad("infoLabel14")
        ' Vytvoření zdrojů pro menu - Název souboru.
        nazevSouboruNabidka.Items.Clear()
        nazevSouboruNabidka.Items.Insert(0, PhotoOrganizerPro.ziskatPreklad("infoDropDownItem1"))
        nazevSouboruNabidka.Items.Insert(1, PhotoOrganizerPro.ziskatPreklad("infoDropDownItem2"))
        nazevSouboruNabidka.Items.Insert(2, PhotoOrganizerPro.ziskatPreklad("infoDropDownItem3"))
        nazevSouboruNabidka.Items.Insert(3, PhotoOrganizerPro.ziskatPreklad("infoDropDownItem4"))
        nazevSouboruNabidka.Items.Insert(4, PhotoOrganizerPro.ziskatPreklad("infoDropDownItem5"))
        nazevSouboruNabidka.Items.Insert(5, PhotoOrganizerPro.ziskatPreklad("infoDropDownItem6"))
        ' FileName is stored 1-based (1 to 6) and the combo index is 0-based, so a stored 3
        ' selects index 2, the third item. The six items must be inserted before this line. A
        ' stored 0 gives -1 and leaves nothing selected, while a value above 6 is out of range for
        ' the combo.
        nazevSouboruNabidka.SelectedIndex = My.Settings.FileName - 1
        ' Načte aktuálně nastavený jazyk v programu.
        jazykNabidka.SelectedItem = PhotoOrganizerPro.ziskatNazevJazyka(My.Settings.Language)
        ' Nastaví nabídku „Název souboru“.
        nazevSouboruNabidka.SelectedIndex = My.Settings.FileName - 1
        ' Načte aktuální nastavení pro zahrnutí podsložek v organizaci fotek.
        If My.Settings.Subfolders = True Then chTriditPodslozky.Checked = True Else chTriditPodslozky.Checked = False
        ' Checked means that duplicates are not copied.
        If My.Settings.CopyDuplicates = True Then chDuplicates.Checked = False Else chDuplicates.Checked = True
        ' Načte aktuální nastavení pro zobrazení názvů měsíců v různých jazykových verzích.
        If My.Settings.MonthsNames = 1 Then
            ' Setting Checked here fires the CheckedChanged handlers, which write the same
            ' MonthsNames value back. If MonthsNames is not 1, 2 or 3, no radio button is checked.
            NumericMonthsRadio.Checked = True
            SystemLanguageRadio.Checked = False
            ProgramLanguageRadio.Checked = False
        ElseIf My.Settings.MonthsNames = 2 Then
            NumericMonthsRadio.Checked = False
            SystemLanguageRadio.Checked = True
            ProgramLanguageRadio.Checked = False
        ElseIf My.Settings.MonthsNames = 3 Then
            NumericMonthsRadio.Checked = False
            SystemLanguageRadio.Checked = False
            ProgramLanguageRadio.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Does nothing but warn if the chosen language already matches the saved one. Otherwise it
    ''' saves and applies the new language, then checks that the saved code maps back to the chosen
    ''' name.
    ''' </summary>
    Private Sub jazykNastavitBtn_Click(sender As Object, e As EventArgs) Handles jazykNastavitBtn.Click

        ' Pokud je vybrán stejný jazyk jako je aktuální, vyhodí to chybovou hlášku.
        If jazykNabidka.SelectedItem = PhotoOrganizerPro.ziskatNazevJazyka(My.Settings.Language) Then
            MsgBox(PhotoOrganizerPro.ziskatPreklad("UpozorneniZprava10"), vbExclamation)
            Exit Sub
        Else
            ' Uloží do nastavení nový zvolený jazyk.
            My.Settings.Language = PhotoOrganizerPro.ziskatZkratkuJazyka(CStr(jazykNabidka.SelectedItem))
            ' Nastaví jazyk, převedeno na zkratku. 
            PhotoOrganizerPro.jazyk(PhotoOrganizerPro.ziskatZkratkuJazyka(CStr(jazykNabidka.SelectedItem)))
        End If

        ' Pokud se jazyk úspěšně nastavil, hodí to informační hlášku.
        If PhotoOrganizerPro.ziskatNazevJazyka(My.Settings.Language) = jazykNabidka.SelectedItem Then
            ' Vyčistí protokol.
            PhotoOrganizerPro.SeznamRoztridenych.Items.Clear()
            ' Both lists are emptied only when the language check above succeeds.
            PhotoOrganizerPro.NelzeRoztridit.Items.Clear()
            ' The language name is appended directly to the translated text, with no separator
            ' added here.
            MsgBox(PhotoOrganizerPro.ziskatPreklad("UpozorneniZprava9") + PhotoOrganizerPro.ziskatNazevJazyka(My.Settings.Language), vbInformation)
            ' Pokud není jazyk programu nainstalovaný, hodí to chybovou hlášku.
        Else
            MsgBox(PhotoOrganizerPro.ziskatPreklad("UpozorneniZprava11"), vbCritical)
        End If

    End Sub
    ' Nastaví zahrnutí podsložek při organizaci fotek.
    Private Sub chTriditPodslozky_CheckedChanged(sender As Object, e As EventArgs) Handles chTriditPodslozky.CheckedChanged

        ' This also fires during Load when the saved value is True, as the box starts unchecked.
        If chTriditPodslozky.Checked Then
            My.Settings.Subfolders = True
        Else
            My.Settings.Subfolders = False
        End If

    End Sub
    ' Nastavení duplicitních fotografií.
    Private Sub chDuplicates_CheckedChanged(sender As Object, e As EventArgs) Handles chDuplicates.CheckedChanged
        ' The setting is inverted: a checked box means CopyDuplicates is False.
        If chDuplicates.Checked = True Then
            My.Settings.CopyDuplicates = False
        Else
            My.Settings.CopyDuplicates = True
        End If
    End Sub

    ' Nastavení názvů měsíců.
    Private Sub NumericMonthsRadio_CheckedChanged(sender As Object, e As EventArgs) Handles NumericMonthsRadio.CheckedChanged
        ' A handler writes only when its own button becomes checked, so the button being unchecked
        ' at the same time does not overwrite the value.
        If NumericMonthsRadio.Checked = True Then My.Settings.MonthsNames = 1
    End Sub
    Private Sub SystemLanguageRadio_CheckedChanged(sender As Object, e As EventArgs) Handles SystemLanguageRadio.CheckedChanged
        If SystemLanguageRadio.Checked = True Then My.Settings.MonthsNames = 2
    End Sub
    Private Sub ProgramLanguageRadio_CheckedChanged(sender As Object, e As EventArgs) Handles ProgramLanguageRadio.CheckedChanged
        If ProgramLanguageRadio.Checked = True Then My.Settings.MonthsNames = 3
    End Sub

    ''' <summary>
    ''' Maps index 0 to 5 onto stored values 1 to 6. Index -1, which means no selection, leaves
    ''' FileName unchanged. This handler also runs when Load sets SelectedIndex, writing the same
    ''' value back.
    ''' </summary>
    Private Sub nazevSouboruNabidka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles nazevSouboruNabidka.SelectedIndexChanged
        ' Pokud je index roven hodnotě 0, tak hodnota bude 1.
        If nazevSouboruNabidka.SelectedIndex = 0 Then
            My.Settings.FileName = 1
            ' Pokud je index roven hodnotě 1, tak hodnota bude 2.
        ElseIf nazevSouboruNabidka.SelectedIndex = 1 Then
            My.Settings.FileName = 2
            ' Pokud je index roven hodnotě 2, tak hodnota bude 3.
        ElseIf nazevSouboruNabidka.SelectedIndex = 2 Then
            My.Settings.FileName = 3
            ' Pokud je index roven hodnotě 3, tak hodnota bude 4.
        ElseIf nazevSouboruNabidka.SelectedIndex = 3 Then
            My.Settings.FileName = 4
            ' Pokud je index roven hodnotě 4, tak hodnota bude 5.
        ElseIf nazevSouboruNabidka.SelectedIndex = 4 Then
            My.Settings.FileName = 5
            ' Pokud je index roven hodnotě 5, tak hodnota bude 6.
        ElseIf nazevSouboruNabidka.SelectedIndex = 5 Then
            My.Settings.FileName = 6
        End If
    End Sub

    Private Sub jazykNabidka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles jazykNabidka.SelectedIndexChanged

    End Sub
End Class
