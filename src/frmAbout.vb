''' <summary>
''' Fills the about box's title, version and description labels from the application's assembly info
''' each time it loads, and closes on OK.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        With My.Application.Info
            TitleLabel.Text = .Title
            VersionLabel.Text = "Версия " & .Version.ToString
            DescriptionLabel.Text = .Description
        End With
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
