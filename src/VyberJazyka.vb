Public Class VyberJazyka

    Private Sub czechButton_Click(sender As Object, e As EventArgs) Handles czechButton.Click
        PhotoOrganizerPro.Visible = True
        PhotoOrganizerPro.Opacity = 100
        PhotoOrganizerPro.Enabled = True
        PhotoOrganizerPro.Activate()
        ' Save the language before Me.Close(), because the Closed handler closes the main window
        ' while no language is stored.
        My.Settings.Language = "cs"
        PhotoOrganizerPro.jazyk("cs")
        Me.Close()
    End Sub

    Private Sub englishButton_Click(sender As Object, e As EventArgs) Handles englishButton.Click
        PhotoOrganizerPro.Visible = True
        PhotoOrganizerPro.Opacity = 100
        PhotoOrganizerPro.Enabled = True
        PhotoOrganizerPro.Activate()
        My.Settings.Language = "en"
        PhotoOrganizerPro.jazyk("en")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing without picking a language leaves Language empty, so the main window is closed too.
    ''' It is disposed, since Mono ignores Close() on a disabled form, as the main one is here.
    ''' </summary>
    Private Sub VyberJazyka_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If My.Settings.Language = "" Then
            PhotoOrganizerPro.Dispose()
        End If
    End Sub

    Private Sub VyberJazyka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMost = True
        Me.Activate()
    End Sub
End Class
