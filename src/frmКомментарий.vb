Public Class frmКомментарий

    ''' <summary>
    ''' The form is the default instance and ShowDialog only hides it, so Load runs once; the
    ''' comment is read each time it becomes visible. Day column "Д12" keeps its comment in "c12".
    ''' </summary>
    Private Sub frmКомментарий_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        With frmТабель.Grid2
            Текст.Text = .Item("c" & Mid(.Columns(.CurrentCell.ColumnIndex).Name, 2), .CurrentRow.Index).Value.ToString
        End With
    End Sub

    ''' <summary>
    ''' An empty text removes the comment; РасставитьЦвета then drops the cell's blue. OK closes the
    ''' form through its DialogResult.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        With frmТабель.Grid2
            .Item("c" & Mid(.Columns(.CurrentCell.ColumnIndex).Name, 2), .CurrentRow.Index).Value = Текст.Text
            frmТабель.РасставитьЦвета(.CurrentRow.Index)
        End With
        frmТабель.Comment.Text = Текст.Text
        mdlMain.WriteXML(frmТабель.DataSet1, mdlMain.DatabaseName)
    End Sub
End Class
