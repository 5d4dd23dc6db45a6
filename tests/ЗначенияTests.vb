' The dialogs of the timesheet's day cells: codes over days (frmЗначения) and a day's comment
' (frmКомментарий).
Public Class ЗначенияTests
    Implements IDisposable

    ''' <summary>
    ''' Each test shows the program's default frmТабель; dropping that instance after the test lets
    ''' the next one start from a new window on its own database file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ЗакрытьТабель()
    End Sub

    ''' <summary>
    ''' Fills all of January with mode 281 and then checks three paths through frmЗначения: the
    ''' total after the fill, a cancelled dialog, and a span of days from 3 to 5.
    ''' </summary>
    <Fact>
    Public Sub Values_PutCodeOverDaysAndCountThemAsAbsence()
        ' January 2024 has 31 days, so the rotation 1, 5, 2, 3, 4 runs from day 1 to 31.
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281")
        Нажать(Форма.ВесьМесяцToolStripMenuItem)
        ' 19 days hold 1, 2 or 3; the "1" on day 1 belongs to December; СледМесяц is "5".
        Assert.Equal("18", Форма.Grid2("ИтогоМолоко", 0).Value)

        ' Cancel changes nothing; the reused dialog then shows the next code and day.
        Форма.Grid2.CurrentCell = Форма.Grid2("Д10", 0)
        КогдаОткроется(Of frmЗначения)(Sub(Окно) Окно.ОтменаButton.PerformClick())
        Нажать(Форма.ББольничныйToolStripMenuItem)
        ' Day 10 still holds 4 from the fill. With the rotation 1, 5, 2, 3, 4 starting on day 1,
        ' days 6 to 10 run 1, 5, 2, 3, 4, so day 10 gets 4.
        Assert.Equal("4", Форма.Grid2("Д10", 0).Value)

        ' The dialog is read and driven from the timer callback of КогдаОткроется, so what it
        ' shows is kept in these locals and asserted only after Нажать returns.
        Dim Описание As String = Nothing, С As Decimal
        Форма.Grid2.CurrentCell = Форма.Grid2("Д3", 0)
        КогдаОткроется(Of frmЗначения)(
            Sub(Окно)
                Описание = Окно.ОписаниеLabel.Text : С = Окно.ДеньС.Value
                Окно.ДеньПо.Value = 5
                Окно.OKButton.PerformClick()
            End Sub)
        Нажать(Форма.ОтОтпускToolStripMenuItem)

        ' The dialog names the chosen code, and because it was opened from Д3 it starts at day 3.
        ' The handler then moved the end to day 5.
        Assert.Equal("От - отпуск", Описание)
        Assert.Equal(3D, С)
        ' Сохранено reads the file back, so these checks cover what was written. December also has
        ' a С1, and the last match is taken as January's.
        Dim Строка As DataRow = Сохранено().tblСотрудники.Select("ФИО = 'С1'").Last()
        ' Days 3 to 5 now hold От, while days 2 and 6 keep their rotation codes 5 and 1.
        Assert.Equal({"5", "От", "От", "От", "1"}, Enumerable.Range(2, 5).Select(Function(d) Строка("д" & d).ToString).ToArray)
        ' Under От, the s columns of days 3 to 5 still hold their earlier codes 2, 3 and 4.
        Assert.Equal({"5", "2", "3", "4", "1"}, Enumerable.Range(2, 5).Select(Function(d) Строка("s" & d).ToString).ToArray)
        ' Days 3 ("2") and 4 ("3") no longer count.
        Assert.Equal("16", Строка("ИтогоМолоко"))
    End Sub

    ''' <summary>
    ''' Opened from the ФИО cell, which is not a day, the dialog uses day 1 for both ends. Two
    ''' employees are made so the test can see that only the current one changes.
    ''' </summary>
    <Fact>
    Public Sub Values_FromCellThatIsNotADay_StartAtDayOne()
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281", "281")
        Нажать(Форма.ВесьМесяцToolStripMenuItem)
        Форма.Grid2.CurrentCell = Форма.Grid2("ФИО", 0)

        Dim Описание As String = Nothing, С, По As Decimal
        КогдаОткроется(Of frmЗначения)(
            Sub(Окно)
                Описание = Окно.ОписаниеLabel.Text : С = Окно.ДеньС.Value : По = Окно.ДеньПо.Value
                Окно.OKButton.PerformClick()
            End Sub)
        Нажать(Форма.ББольничныйToolStripMenuItem)

        Assert.Equal("Б - больничный", Описание)
        Assert.Equal({1D, 1D}, {С, По})
        ' Skip(2) drops December's С1 and С2, which leaves January's С1 and С2 in that order.
        Dim Строки As DataRow() = Сохранено().tblСотрудники.Select("ФИО LIKE 'С*'").Skip(2).ToArray
        ' Only day 1 of the current employee becomes Б; day 2 keeps the 5 from the rotation.
        Assert.Equal({"Б", "5"}, {Строки(0)("д1").ToString, Строки(0)("д2").ToString})
        ' The other employee's day 1 keeps its rotation code 1.
        Assert.Equal("1", Строки(1)("д1"))
    End Sub

    <Fact>
    Public Sub Comment_SetsAndClearsDayComment()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        ДобавитьСотрудника(Форма, "Петров", "051")
        Форма.Grid2.CurrentCell = Форма.Grid2("Д2", 0)
        ' This is the back colour expected on a day cell that has a comment. After clearing, the
        ' test only requires the colour to differ from it.
        Dim Синий As Color = Color.FromArgb(192, 192, 255)

        КогдаОткроется(Of frmКомментарий)(
            Sub(Окно)
                Окно.Текст.Text = "донор"
                Окно.OKButton.PerformClick()
            End Sub)
        Нажать(Форма.КомментарийToolStripMenuItem)
        Assert.Equal(Синий, Форма.Grid2("Д2", 0).Style.BackColor)
        Assert.Equal("донор", Форма.Comment.Text)
        ' The comment of day 2 is saved in column c2.
        Assert.Equal("донор", Сохранено().tblСотрудники.Select("ФИО = 'Петров'")(0)("c2"))

        ' The reused dialog shows the saved comment again; emptied, it removes it.
        Dim Показан As String = Nothing
        КогдаОткроется(Of frmКомментарий)(
            Sub(Окно)
                Показан = Окно.Текст.Text
                Окно.Текст.Text = ""
                Окно.OKButton.PerformClick()
            End Sub)
        Нажать(Форма.КомментарийToolStripMenuItem)
        Assert.Equal("донор", Показан)
        Assert.NotEqual(Синий, Форма.Grid2("Д2", 0).Style.BackColor)
        Assert.Equal("", Форма.Comment.Text)
        ' ToString turns both an empty string and DBNull into "", so this passes whichever of the
        ' two the cleared comment is saved as.
        Assert.Equal("", Сохранено().tblСотрудники.Select("ФИО = 'Петров'")(0)("c2").ToString)
    End Sub
End Class
