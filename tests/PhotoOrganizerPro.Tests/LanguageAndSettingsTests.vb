''' <summary>The language picker, the info and settings window, and the language switch in it.</summary>
Public Class LanguageAndSettingsTests
    <Fact>
    Sub ThePickerStoresTheChosenLanguageAndShowsTheMainWindowInIt()
        Ui.Run(Sub()
                   For Each choice In {("en", "Sort photos", "Info and Settings"), ("cs", "Roztřídit fotky", "Info a Nastavení")}
                       WithDialog("VyberJazyka", Sub(picked) Call If(choice.Item1 = "en", Picker.englishButton, Picker.czechButton).PerformClick(),
                                  Sub() Start(""))
                       ' Each pass starts with Language cleared, so showing the main form brings
                       ' up the picker. The timer in WithDialog then clicks the matching button
                       ' once the picker is visible.
                       Assert.Equal(choice.Item1, Settings.Language)
                       Assert.True(MainForm.Visible)
                       Assert.True(MainForm.Enabled)
                       ' The choice is applied before the main form is usable: the button and the
                       ' menu item come out in the picked language without another start.
                       Assert.Equal(choice.Item2, MainForm.RoztriditFotkyBtn.Text)
                       Assert.Equal(choice.Item3, MainForm.InfoAnastaveniMenuItem.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ClosingThePickerWithoutAChoiceEndsTheProgram()
        Ui.Run(Sub()
                   Dim main As Global.PhotoOrganizerPro.PhotoOrganizerPro = Nothing
                   ' main is assigned by Start inside act, so it can be read only after WithDialog
                   ' returns.
                   WithDialog("VyberJazyka", Sub(picker) picker.Close(), Sub() main = Start(""))
                   ' When the picker closes without a choice, the main form is disposed and
                   ' Language stays as Start left it.
                   Assert.True(main.IsDisposed)
                   Assert.Equal("", Settings.Language)
               End Sub)
    End Sub

    <Fact>
    Sub TheInfoWindowShowsTheProgramAndItsSettingsAndStoresChanges()
        Ui.Run(Sub()
                   Start("en")
                   ' These settings are written before the window opens, so the assertions below
                   ' check what the window reads on showing. FileName 3 selects the
                   ' day-hour-minute-second entry, and MonthsNames 3 checks the program-language
                   ' radio.
                   Settings.FileName = 3
                   Settings.MonthsNames = 3
                   Settings.Subfolders = False
                   Settings.CopyDuplicates = True
                   MainForm.InfoAnastaveniMenuItem.PerformClick()
                   Assert.True(Info.Visible)
                   Assert.Equal("Photo Organizer Pro - About the program", Info.Text)
                   Assert.Equal("Version 1.0.0.0", Info.text3.Text)
                   Assert.Equal("Company: PhotoOrganizerPro", Info.text4.Text)
                   Assert.Equal("English", Info.jazykNabidka.SelectedItem)
                   Assert.Equal("day-hour-minute-second", Info.nazevSouboruNabidka.SelectedItem)
                   Assert.True(Info.ProgramLanguageRadio.Checked)
                   Assert.False(Info.chTriditPodslozky.Checked)
                   ' chDuplicates shows the inverse of CopyDuplicates: with CopyDuplicates True
                   ' the box is unticked.
                   Assert.False(Info.chDuplicates.Checked)

                   ' Each control writes its setting at once, with no save or close. Index 5
                   ' stores FileName 6, so the stored style is the list index plus one. The
                   ' numeric radio stores MonthsNames 1 and the system-language radio stores 2.
                   Info.nazevSouboruNabidka.SelectedIndex = 5
                   Info.NumericMonthsRadio.Checked = True
                   Info.chTriditPodslozky.Checked = True
                   Info.chDuplicates.Checked = True
                   Assert.Equal(6S, Settings.FileName)
                   Assert.Equal(1S, Settings.MonthsNames)
                   Assert.True(Settings.Subfolders)
                   ' Ticking chDuplicates stores CopyDuplicates False, the same inversion seen on
                   ' reading.
                   Assert.False(Settings.CopyDuplicates)
                   Info.SystemLanguageRadio.Checked = True
                   Assert.Equal(2S, Settings.MonthsNames)
               End Sub)
    End Sub

    <Fact>
    Sub UntickedSubfoldersAndDuplicatesBoxesStayUntickedAfterTheWindowClosesAndAtTheNextStart()
        Ui.Run(Sub()
                   StartSorting()
                   Settings.Subfolders = True
                   MainForm.InfoAnastaveniMenuItem.PerformClick()
                   Info.chTriditPodslozky.Checked = False
                   Info.chDuplicates.Checked = False
                   Info.Close()
                   ' Start recreates only the forms and sets Language, so the values written
                   ' through the window must survive it.
                   Start("en")
                   Assert.False(Settings.Subfolders)
                   Assert.True(Settings.CopyDuplicates)
                   MainForm.InfoAnastaveniMenuItem.PerformClick()
                   Assert.False(Info.chTriditPodslozky.Checked)
                   Assert.False(Info.chDuplicates.Checked)
                   Info.Close()

                   ' Because Subfolders stayed False, the photo one level down is skipped, and
                   ' only the 2022 folder of november.JPEG appears.
                   Dim source = NewFolder(), target = NewFolder()
                   Photo("november.JPEG", source)
                   Photo("march.jpg", Directory.CreateDirectory(Path.Combine(source, "sub")).FullName)
                   Sort(source, target)
                   Assert.Equal({"2022"}, Directory.GetDirectories(target).Select(AddressOf Path.GetFileName))
               End Sub)
    End Sub

    <Fact>
    Sub SwitchingTheLanguageRetranslatesBothFormsAndWarnsWhenItIsAlreadySet()
        Ui.Run(Sub()
                   Start("en")
                   MainForm.InfoAnastaveniMenuItem.PerformClick()
                   MainForm.SeznamRoztridenych.Items.Add("sorted")
                   MainForm.NelzeRoztridit.Items.Add("unsortable")
                   ' Choosing the language already in use only shows this message. Language stays
                   ' en and the sorted list keeps its item.
                   Assert.Equal("This language is already set.", MessageOf(Sub() Info.jazykNastavitBtn.PerformClick()))
                   Assert.Equal("en", Settings.Language)
                   Assert.Single(MainForm.SeznamRoztridenych.Items)

                   ' Switching stores the new code, retranslates both open forms in place and
                   ' empties both result lists of the main form.
                   Info.jazykNabidka.SelectedItem = "Čeština"
                   Assert.Equal("Jazyk byl nastaven: Čeština", MessageOf(Sub() Info.jazykNastavitBtn.PerformClick()))
                   Assert.Equal("cs", Settings.Language)
                   Assert.Equal("Roztřídit fotky", MainForm.RoztriditFotkyBtn.Text)
                   Assert.Equal("Nastavit", Info.jazykNastavitBtn.Text)
                   Assert.Empty(MainForm.SeznamRoztridenych.Items)
                   Assert.Empty(MainForm.NelzeRoztridit.Items)
               End Sub)
    End Sub
End Class
