''' <summary>The start: the stored Language decides the texts of both forms.</summary>
Public Class StartTests
    <Fact>
    Sub LoadShowsBothFormsInTheStoredLanguage()
        Ui.Run(Sub()
                   Ui.Start("en")
                   Assert.Equal("Sort photos", MainForm.RoztriditFotkyBtn.Text)
                   Assert.Equal("Info and Settings", MainForm.InfoAnastaveniMenuItem.Text)
                   Assert.Equal("Photo Organizer Pro - About the program", Info.Text)
                   Assert.Equal("By program language", Info.ProgramLanguageRadio.Text)
                   Assert.Equal("Original", Info.nazevSouboruNabidka.Items(0))

                   Ui.Start("cs")
                   Assert.Equal("Roztřídit fotky", MainForm.RoztriditFotkyBtn.Text)
                   Assert.Equal("Info a Nastavení", MainForm.InfoAnastaveniMenuItem.Text)
                   Assert.Equal("Photo Organizer Pro - Informace o programu", Info.Text)
                   Assert.Equal("Dle jazyka programu", Info.ProgramLanguageRadio.Text)
                   Assert.Equal("Originální", Info.nazevSouboruNabidka.Items(0))
                   Assert.False(Picker.Visible)
               End Sub)
    End Sub
End Class
