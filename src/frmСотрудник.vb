Public Class frmСотрудник

    ''' <summary>Set by the caller: True adds a new employee, False shows the current one of Grid2.</summary>
    Public Добавить As Boolean

    ''' <summary>The employee shown; a new row not yet in the table when adding.</summary>
    Private Строка As DataSet1.tblСотрудникиRow

    ''' <summary>
    ''' The default instance is only hidden between openings, so the fields are filled each time it
    ''' is shown: empty for a new employee, otherwise from Grid2's current row and its photo.
    ''' </summary>
    Private Sub frmСотрудник_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        With frmТабель
            If Добавить Then
                Строка = .DataSet1.tblСотрудники.NewtblСотрудникиRow()
            Else
                Строка = .DataSet1.tblСотрудники.FindByСотрудникID(.Grid2("СотрудникID", .Grid2.CurrentRow.Index).Value)
            End If
        End With
        ФИОTextBox.Text = Строка("ФИО")
        ТабельныйНомерTextBox.Text = Строка("ТабельныйНомер")
        РежимTextBox.Text = Строка("Режим")
        ДанныеTextBox.Text = Строка("Данные")
        ПоказатьДату(ДатаРожденияPicker, Строка("ДатаРождения"))
        ПоказатьДату(ДатаПриемаPicker, Строка("ДатаПриема"))
        Dim Фото As DataRow = If(Добавить, Nothing, НайтиФото(Строка("ТабельныйНомер")))
        ФотоPictureBox.Image = If(Фото Is Nothing, Nothing, mdlMain.BytesToImage(Фото("Фото")))
    End Sub

    ''' <summary>An empty date (DBNull) is shown as an unchecked box.</summary>
    Private Sub ПоказатьДату(ByVal Поле As DateTimePicker, ByVal Значение As Object)
        Поле.Value = If(Значение Is DBNull.Value, Today, Значение)
        Поле.Checked = Значение IsNot DBNull.Value
    End Sub

    ''' <summary>The tblФото row kept under the personnel number, or Nothing.</summary>
    Private Function НайтиФото(ByVal ТабельныйНомер As String) As DataRow
        For Each Фото As DataRow In frmТабель.DataSet1.tblФото.Rows
            If Фото("ТабельныйНомер") = ТабельныйНомер Then Return Фото
        Next
        Return Nothing
    End Function

    Private Sub ФотоButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ФотоButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then ВыбратьФото(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>Shows the picture file as the photo; it is stored when OK is pressed.</summary>
    Friend Sub ВыбратьФото(ByVal ИмяФайла As String)
        ФотоPictureBox.Image = mdlMain.BytesToImage(My.Computer.FileSystem.ReadAllBytes(ИмяФайла))
    End Sub

    ''' <summary>
    ''' Writes the fields into the row and the photo into tblФото, then saves. A new employee goes
    ''' into the month of Grid1's current row just above its blank row, and becomes Grid2's current
    ''' row. Without a name nothing is written and the form stays open.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        If mdlMain.ПустоеЗначение(ФИОTextBox.Text) Then
            MsgBox("Введите фамилию, имя и отчество сотрудника.", MsgBoxStyle.Exclamation, My.Application.Info.Description)
            Return
        End If

        Строка("ФИО") = ФИОTextBox.Text
        Строка("ТабельныйНомер") = ТабельныйНомерTextBox.Text
        Строка("Режим") = РежимTextBox.Text
        Строка("Данные") = ДанныеTextBox.Text
        Строка("ДатаРождения") = If(ДатаРожденияPicker.Checked, ДатаРожденияPicker.Value.Date, DBNull.Value)
        Строка("ДатаПриема") = If(ДатаПриемаPicker.Checked, ДатаПриемаPicker.Value.Date, DBNull.Value)

        With frmТабель
            If Добавить Then
                Строка("ДатаID") = .Grid1("ДатаID", .Grid1.CurrentRow.Index).Value
                ' The month's blank row is Grid2's second-to-last row; InsertAt at its table index
                ' puts the new row above it in Grid2 too.
                With .DataSet1.tblСотрудники
                    .Rows.InsertAt(Строка, .Rows.IndexOf(.FindByСотрудникID(frmТабель.Grid2("СотрудникID", frmТабель.Grid2.RowCount - 2).Value)))
                End With
                .РасставитьНомера()
                .Grid2.CurrentCell = .Grid2(mdlMain.ПерваяВидимаяКолонка(.Grid2), mdlMain.НайтиСтрокуТаблицы(.Grid2, "СотрудникID", Строка("СотрудникID")))
            End If

            If ФотоPictureBox.Image IsNot Nothing Then
                Dim Фото As DataRow = НайтиФото(Строка("ТабельныйНомер"))
                If Фото Is Nothing Then Фото = .DataSet1.tblФото.Rows.Add() : Фото("ТабельныйНомер") = Строка("ТабельныйНомер")
                Фото("Фото") = mdlMain.ImageToBytes(ФотоPictureBox.Image)
            End If

            mdlMain.WriteXML(.DataSet1, mdlMain.DatabaseName)
        End With
        DialogResult = DialogResult.OK
    End Sub
End Class
