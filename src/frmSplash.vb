Public Class frmSplash

    ''' <summary>
    ''' Every start passes the trial check first; Protection ends the program once the starts are
    ''' used up, otherwise it returns the number of this start.
    ''' </summary>
    Private Sub frmSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ЗапускLabel.Text = "Запуск № " & mdlMain.Protection()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' The splash stays hidden, not closed: it is the main form, and frmТабель closes it to end
    ''' the program.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        My.Forms.frmТабель.Show()
        Me.Hide()
    End Sub
End Class
