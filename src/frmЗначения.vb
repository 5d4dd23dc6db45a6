Public Class frmЗначения
    ''' <summary>The code put into the days, e.g. "От", and its name shown to the user, e.g. "отпуск".</summary>
    Public Значение As String
    Public Описание As String

    ''' <summary>
    ''' The form is the default instance and ShowDialog only hides it, so Load runs once; it is
    ''' filled each time it becomes visible. Both days start at the current day cell, e.g. "Д12"
    ''' gives 12, or at day 1 from a cell that is not a day, and cannot pass the month's last
    ''' visible day column.
    ''' </summary>
    Private Sub frmЗначения_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim Дней As Integer = 0
        With frmТабель.Grid2
            For d As Integer = 1 To 31
                If .Columns("Д" & d.ToString).Visible Then Дней += 1
            Next
            ' The maximum is set before the value, so a day past the previous month's end fits.
            ДеньС.Maximum = Дней : ДеньПо.Maximum = Дней
            ДеньС.Value = Math.Max(1, Val(Mid(.Columns(.CurrentCell.ColumnIndex).Name, 2)))
            ДеньПо.Value = ДеньС.Value
        End With
        ОписаниеLabel.Text = Значение & " - " & Описание
    End Sub

    ''' <summary>
    ''' Only the day cells (д) of the current employee get the code; the planned shifts (s) stay.
    ''' OK closes the form through its DialogResult.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        With frmТабель.Grid2
            Dim Строка As Integer = .CurrentRow.Index
            For d As Integer = ДеньС.Value To ДеньПо.Value
                .Item("Д" & d.ToString, Строка).Value = Значение
            Next
            frmТабель.РасчитатьМолоко()
            frmТабель.РасставитьЦвета(Строка)
        End With
        mdlMain.WriteXML(frmТабель.DataSet1, mdlMain.DatabaseName)
    End Sub
End Class
