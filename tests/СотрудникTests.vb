' Adding and editing an employee through frmСотрудник, as the menu items of frmТабель open it.
Public Class СотрудникTests
    Implements IDisposable

    ''' <summary>
    ''' Dropping the default frmТабель after each test keeps its dialogs and data out of the next
    ''' test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ЗакрытьТабель()
    End Sub

    ''' <summary>
    ''' Opens frmСотрудник through Пункт and runs Действие on it; the dialog is cancelled if
    ''' Действие left it open, and an exception inside is thrown here.
    ''' </summary>
    Private Sub Диалог(Пункт As ToolStripMenuItem, Действие As Action(Of frmСотрудник))
        ' An exception from Действие is raised inside the timer callback, so it is stored here
        ' rather than escaping from the tick. It is thrown again once Нажать has returned.
        Dim Ошибка As Exception = Nothing
        КогдаОткроется(Of frmСотрудник)(
            Sub(Окно)
                Try
                    Действие(Окно)
                Catch ex As Exception
                    Ошибка = ex
                End Try
                ' If Действие threw or did not close the dialog, Cancel closes it, so the click
                ' that opened the dialog can return.
                If Окно.Visible Then Окно.ОтменаButton.PerformClick()
            End Sub)
        Нажать(Пункт)
        If Ошибка IsNot Nothing Then Throw Ошибка
    End Sub

    ''' <summary>
    ''' Two months are made and the first one is selected, so the new employees must go above that
    ''' month's closing rows rather than at the end of the table.
    ''' </summary>
    <Fact>
    Public Sub Add_PutsEmployeesAboveTheClosingRowsOfTheMonth()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        ' The first month: its closing rows are not the last rows of the table.
        Форма.Grid1.CurrentCell = Форма.Grid1("Месяц", 0)

        Диалог(Форма.ДобавитьСотрудникаToolStripMenuItem,
            Sub(Окно)
                Окно.ФИОTextBox.Text = "Иванов И. И."
                Окно.ТабельныйНомерTextBox.Text = "101"
                Окно.РежимTextBox.Text = "281"
                Окно.ДатаРожденияPicker.Value = New Date(1980, 5, 17)
                Окно.ДатаРожденияPicker.Checked = True
                Окно.ДанныеTextBox.Text = "цех 2"
                Окно.OKButton.PerformClick()
            End Sub)
        ' The second opening must start empty: only the name and the mode are typed.
        Диалог(Форма.ДобавитьСотрудникаToolStripMenuItem,
            Sub(Окно)
                Окно.ФИОTextBox.Text = "Петров П. П."
                Окно.РежимTextBox.Text = "051"
                Окно.OKButton.PerformClick()
            End Sub)

        ' The grid shows the first month: the two added employees, then its two closing rows (an
        ' empty one and МОЛОКО НА ДЕНЬ).
        With Форма.Grid2
            Assert.Equal({"Иванов И. И.", "Петров П. П.", "", "МОЛОКО НА ДЕНЬ"}, Enumerable.Range(0, .RowCount).Select(Function(r) .Item("ФИО", r).Value.ToString).ToArray)
            ' Номер counts the employees from 1, in the order they were added.
            Assert.Equal({"1", "2"}, {.Item("Номер", 0).Value.ToString, .Item("Номер", 1).Value.ToString})
            ' The employee added last, on row 1, becomes the current row.
            Assert.Equal(1, .CurrentRow.Index)
        End With
        Dim Сохр As DataSet1 = Сохранено()
        ' The first month's rows are picked from the saved file by its ДатаID.
        Dim Строки As DataRow() = Сохр.tblСотрудники.Select("ДатаID = " & Сохр.tblДата.Rows(0)("ДатаID"))
        Assert.Equal({"Иванов И. И.", "Петров П. П.", "", "МОЛОКО НА ДЕНЬ"}, Строки.Select(Function(r) r("ФИО").ToString).ToArray)
        ' Every field typed in the first opening is written, along with Номер 1.
        Assert.Equal({"101", "281", "цех 2", "1"}, {Строки(0)("ТабельныйНомер"), Строки(0)("Режим"), Строки(0)("Данные"), Строки(0)("Номер").ToString})
        Assert.Equal(New Date(1980, 5, 17), Строки(0)("ДатаРождения"))
        ' The second employee's ТабельныйНомер is empty text, so the 101 from the first opening
        ' was not carried over.
        Assert.Equal({"", "051", "2"}, {Строки(1)("ТабельныйНомер"), Строки(1)("Режим"), Строки(1)("Номер").ToString})
        ' Dates that were never set stay null: ДатаПриема was never touched, and the second
        ' opening left ДатаРождения unchecked.
        Assert.True(Строки(0).IsNull("ДатаПриема") And Строки(1).IsNull("ДатаРождения"))
        ' The second month still has only its two closing rows.
        Assert.Equal(2, Сохр.tblСотрудники.Select("ДатаID = " & Сохр.tblДата.Rows(1)("ДатаID")).Length)
    End Sub

    ''' <summary>
    ''' Renames the second of two employees, gives it a number and a photo, then reopens both
    ''' employees to check that the photo belongs only to the edited one.
    ''' </summary>
    <Fact>
    Public Sub Edit_WritesTheRowAndPhotoAndShowsThemAgain()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        ДобавитьСотрудника(Форма, "Иванов", "281")
        ' The returned row keeps СотрудникID, so the saved row can still be found after the
        ' rename.
        Dim Петров As DataSet1.tblСотрудникиRow = ДобавитьСотрудника(Форма, "Петров", "051")
        Форма.Grid2.CurrentCell = Форма.Grid2("ФИО", 1)
        ' A new 8 by 6 PNG in the temp folder serves as the photo; its size identifies it later.
        Dim Файл As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Using Рисунок As New Bitmap(8, 6)
            Рисунок.Save(Файл, Imaging.ImageFormat.Png)
        End Using

        Dim Показано As String = Nothing
        Диалог(Форма.ИзменитьДанныеСотрудникаToolStripMenuItem,
            Sub(Окно)
                Показано = Окно.ФИОTextBox.Text
                Окно.ФИОTextBox.Text = "Петров П. П."
                Окно.ТабельныйНомерTextBox.Text = "17"
                Окно.ВыбратьФото(Файл)
                Окно.OKButton.PerformClick()
            End Sub)
        ' Another employee has no photo; then the edited one is opened again.
        Dim ФотоИванова As Image = Nothing, ФИО As String = Nothing, Фото As Image = Nothing
        Форма.Grid2.CurrentCell = Форма.Grid2("ФИО", 0)
        Диалог(Форма.ИзменитьДанныеСотрудникаToolStripMenuItem, Sub(Окно) ФотоИванова = Окно.ФотоPictureBox.Image)
        Форма.Grid2.CurrentCell = Форма.Grid2("ФИО", 1)
        Диалог(Форма.ИзменитьДанныеСотрудникаToolStripMenuItem,
            Sub(Окно)
                ФИО = Окно.ФИОTextBox.Text
                Фото = Окно.ФотоPictureBox.Image
            End Sub)

        Assert.Equal("Петров", Показано)
        ' Иванов has no photo, so his dialog shows no image and does not carry over the picture
        ' just chosen for Петров.
        Assert.Null(ФотоИванова)
        Assert.Equal("Петров П. П.", ФИО)
        ' When the edited employee is reopened, the dialog shows the saved 8 by 6 photo.
        Assert.Equal(New Size(8, 6), Фото.Size)
        Dim Сохр As DataSet1 = Сохранено()
        ' Editing adds no row: the table holds the two employees plus the month's two closing
        ' rows.
        Assert.Equal(4, Сохр.tblСотрудники.Rows.Count)
        Dim Строка As DataRow = Сохр.tblСотрудники.FindByСотрудникID(Петров("СотрудникID"))
        Assert.Equal({"Петров П. П.", "17"}, {Строка("ФИО"), Строка("ТабельныйНомер")})
        ' The photo is stored in tblФото under the new number 17.
        Assert.Equal("17", Сохр.tblФото.Rows(0)("ТабельныйНомер"))
        ' The saved bytes, decoded by mdlMain.BytesToImage, give back the 8 by 6 picture.
        Assert.Equal(New Size(8, 6), mdlMain.BytesToImage(Сохр.tblФото.Rows(0)("Фото")).Size)
    End Sub

    ''' <summary>
    ''' A name made only of spaces brings up a message titled Табель, and the dialog stays open and
    ''' adds no one.
    ''' </summary>
    <Fact>
    Public Sub Add_RefusesAnEmptyName()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()

        Dim Заголовок As String = Nothing, Открыта As Boolean
        Диалог(Форма.ДобавитьСотрудникаToolStripMenuItem,
            Sub(Окно)
                Окно.ФИОTextBox.Text = "  "
                КогдаОткроется(Of Form)(
                    Sub(Сообщение)
                        Заголовок = Сообщение.Text
                        ' Mono's message box gives its OK button no name.
                        Сообщение.AcceptButton.PerformClick()
                    End Sub)
                Окно.OKButton.PerformClick()
                Открыта = Окно.Visible
            End Sub)

        Assert.Equal("Табель", Заголовок)
        Assert.True(Открыта)
        ' Only the month's two closing rows exist, both in the grid and in the saved file.
        Assert.Equal(2, Форма.Grid2.RowCount)
        Assert.Equal(2, Сохранено().tblСотрудники.Rows.Count)
    End Sub
End Class
