''' <summary>The start: the stored Language decides the texts of both forms.</summary>
Public Class StartTests
    <Fact>
    Sub LoadShowsBothFormsInTheStoredLanguage()
        ' Each start recreates both forms with the stored language set, so the picker stays
        ' hidden. The info window is already translated at load, including its first file-name
        ' entry.
        Ui.Run(Sub()
                   For Each language In {("en", "Sort photos", "Info and Settings", "About the program", "By program language", "Original"),
                                         ("cs", "Roztřídit fotky", "Info a Nastavení", "Informace o programu", "Dle jazyka programu", "Originální")}
                       Ui.Start(language.Item1)
                       Assert.False(Picker.Visible)
                       Assert.Equal(language.Item2, MainForm.RoztriditFotkyBtn.Text)
                       Assert.Equal(language.Item3, MainForm.InfoAnastaveniMenuItem.Text)
                       Assert.Equal("Photo Organizer Pro - " & language.Item4, Info.Text)
                       Assert.Equal(language.Item5, Info.ProgramLanguageRadio.Text)
                       Assert.Equal(language.Item6, Info.nazevSouboruNabidka.Items(0))
                   Next
               End Sub)
    End Sub
End Class
