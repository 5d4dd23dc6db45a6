' The jobs of the main window, frmТабель.
Public Class ТабельTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the test class after every test, so this closes each test's form before the
    ''' next test opens another.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ЗакрытьТабель()
    End Sub

    <Fact>
    Public Sub Start_LoadsDatabaseAndSelectsSavedMonth()
        ' Two clicks on НовыйМесяц create two month rows. The saved setting must later be able to
        ' point at the second one, index 1.
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        ' The database path is kept so that the second ОткрытьТабель opens the same data again
        ' after the form is closed.
        Dim База As String = mdlMain.DatabaseName
        ЗакрытьТабель()

        ' Index 1 is written before reopening, so start-up must select the second month row rather
        ' than the first.
        Global.Employees_database.My.MySettings.Default.ТекущийМесяц = 1
        Форма = ОткрытьТабель(База)

        Assert.Equal(2, Форма.Grid1.RowCount)
        ' The current row follows the saved setting, not the last or the first row.
        Assert.Equal(1, Форма.Grid1.CurrentRow.Index)
        ' The test takes the second month to be the one after today's. For example, a run in
        ' December 2023 expects the year 2024 in the title.
        Dim Второй As Date = New Date(Now.Year, Now.Month, 1).AddMonths(1)
        Assert.Equal(Форма.Grid1("Месяц", 1).Value & " " & Второй.Year & " года", Форма.mLabel.Text)
    End Sub

    <Fact>
    Public Sub NewMonth_FollowsDecemberWithJanuaryAndContinuesShifts()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        ' Making the only month December 2023 forces the next new month to roll over to January of
        ' the next year.
        With Форма.DataSet1.tblДата.Rows(0)
            .Item("Месяц") = "декабрь"
            .Item("Год") = "2023"
        End With
        ' Mode 281 follows the rotation. СледМесяц and s32 hold values carried into the next
        ' month, and c1 is a comment that must not be carried.
        Dim Сменный As DataSet1.tblСотрудникиRow = ДобавитьСотрудника(Форма, "Иванов", "281")
        Сменный("СледМесяц") = "2" : Сменный("s32") = "3" : Сменный("c1") = "болел"
        Dim Дневной As DataSet1.tblСотрудникиRow = ДобавитьСотрудника(Форма, "Петров", "051")

        Форма.НовыйМесяцToolStripMenuItem.PerformClick()

        ' The checks use Сохранено() rather than the form's DataSet1.
        Dim Сохр As DataSet1 = Сохранено()
        Assert.Equal(2, Сохр.tblДата.Rows.Count)
        Dim Январь As DataRow = Сохр.tblДата.Rows(1)
        Assert.Equal("январь", Январь("Месяц"))
        Assert.Equal("2024", Январь("Год"))
        ' 1 January 2024 is a Monday, so Saturdays fall on 6, 13, 20, 27 and Sundays on 7, 14, 21,
        ' 28. These sorted bytes are the month's days off.
        Assert.Equal(New Byte() {6, 7, 13, 14, 20, 21, 27, 28}, CType(Январь("Выходные"), Byte()))

        ' Filtering by the new month's ДатаID leaves out December's rows.
        Dim Строки As DataRow() = Сохр.tblСотрудники.Select("ДатаID = " & Январь("ДатаID"))
        ' Each month ends with a blank row and the МОЛОКО НА ДЕНЬ summary row after the employees.
        Assert.Equal({"Иванов", "Петров", "", "МОЛОКО НА ДЕНЬ"}, Строки.Select(Function(r) r("ФИО").ToString).ToArray)
        ' д1 comes from СледМесяц, s1 from s32, and the rotation 1, 5, 2, 3, 4 goes on from there.
        Assert.Equal({"2", "3", "4", "1", "5", "2"}, Enumerable.Range(1, 6).Select(Function(d) Строки(0)("д" & d).ToString).ToArray)
        ' s1 starts from s32's "3". The rotation then gives "4" and "1".
        Assert.Equal({"3", "4", "1"}, Enumerable.Range(1, 3).Select(Function(d) Строки(0)("s" & d).ToString).ToArray)
        ' The previous month's comments stay with it.
        Assert.Equal("", Строки(0)("c1").ToString)
        ' Mode 051 works every day but the days off.
        Assert.Equal("51", Строки(1)("д5"))
        ' 6 January 2024 is a Saturday.
        Assert.Equal("", Строки(1)("д6"))
        ' 31 days less the 8 days off gives 23 working days, each counted once.
        Assert.Equal("23", Строки(1)("ИтогоМолоко"))
        ' Numbering restarts at 1 in the new month.
        Assert.Equal("1", Строки(0)("Номер").ToString)
        Assert.Equal("2", Строки(1)("Номер").ToString)
        ' The summary row's total is two figures joined by " \ ", for example "41 \ 41".
        Assert.Contains(" \ ", Строки(3)("ИтогоМолоко").ToString)
    End Sub

    ''' <summary>
    ''' This is the back colour of day-off columns. Working-day columns are expected in white.
    ''' </summary>
    Private Shared ReadOnly Зелёный As Color = Color.FromArgb(192, 255, 192)

    ''' <summary>The values in column Имя of the saved rows of Grid1's current month.</summary>
    Private Shared Function Сохранённые(Форма As frmТабель, Имя As String) As String()
        ' Grid1's current row picks the month through its ДатаID, so the helper reads whichever
        ' month is selected in the form.
        Dim Строки As DataRow() = Сохранено().tblСотрудники.Select("ДатаID = " & Форма.Grid1("ДатаID", Форма.Grid1.CurrentRow.Index).Value)
        Return Строки.Select(Function(r) r(Имя).ToString).ToArray
    End Function

    ''' <summary>
    ''' This returns Grid2's Д columns from С to По inclusive in row Строка. For example, С = 1 and
    ''' По = 14 gives 14 strings.
    ''' </summary>
    Private Shared Function Дни(Форма As frmТабель, Строка As Integer, С As Integer, По As Integer) As String()
        Return Enumerable.Range(С, По - С + 1).Select(Function(d) Форма.Grid2("Д" & d, Строка).Value.ToString).ToArray
    End Function

    <Fact>
    Public Sub ChoosingMonth_SetsTitleHidesDaysPastItsEndAndColoursDaysOff()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        With Форма.DataSet1.tblДата
            ' February 2024 is given its weekends, and April only days 1 and 2, so each month's
            ' colouring can be told apart.
            .Rows(0)("Месяц") = "февраль" : .Rows(0)("Год") = "2024" : .Rows(0)("Выходные") = New Byte() {3, 4, 10, 11, 17, 18, 24, 25}
            .Rows(1)("Месяц") = "апрель" : .Rows(1)("Год") = "2023" : .Rows(1)("Выходные") = New Byte() {1, 2}
        End With
        ДобавитьСотрудника(Форма, "С1", "281")("д2") = "5"
        ' Grid2 keeps one column set, so switching months must reset visibility and colours on the
        ' same columns.
        Dim Колонки As DataGridViewColumnCollection = Форма.Grid2.Columns

        Форма.Grid1.CurrentCell = Форма.Grid1("Месяц", 0)
        Assert.Equal("февраль 2024 года", Форма.mLabel.Text)
        ' 2024 is a leap year, so February shows Д29 but hides Д30 and Д31.
        Assert.Equal({True, False, False}, {Колонки("Д29").Visible, Колонки("Д30").Visible, Колонки("Д31").Visible})
        Assert.Equal(Зелёный, Колонки("Д3").DefaultCellStyle.BackColor)
        Assert.Equal(Color.White, Колонки("Д1").DefaultCellStyle.BackColor)

        ' A 30-day month shows Д29 and Д30 again, drops February's days off and greys its "5".
        Форма.Grid1.CurrentCell = Форма.Grid1("Месяц", 1)
        Assert.Equal("апрель 2023 года", Форма.mLabel.Text)
        ' April has 30 days, so Д30 comes back and only Д31 stays hidden.
        Assert.Equal({True, True, False}, {Колонки("Д29").Visible, Колонки("Д30").Visible, Колонки("Д31").Visible})
        Assert.Equal(Зелёный, Колонки("Д1").DefaultCellStyle.BackColor)
        Assert.Equal(Color.White, Колонки("Д3").DefaultCellStyle.BackColor)
        ' The employee is in April. Its "5" on day 2 is drawn in light grey.
        Assert.Equal(Color.FromArgb(224, 224, 224), Форма.Grid2("Д2", 0).Style.ForeColor)

        ' From апрель's last row back to февраль, which has fewer rows.
        Форма.Grid2.CurrentCell = Форма.Grid2("Д1", 2)
        Форма.Grid1.CurrentCell = Форма.Grid1("Месяц", 0)
        ' Grid2's current row was index 2, which February lacks. The switch must still work and
        ' show February's two rows.
        Assert.Equal(2, Форма.Grid2.RowCount)
    End Sub

    <Fact>
    Public Sub DeleteMonth_AsksThenRemovesItWithItsEmployees()
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281")

        Нажать(Форма.УдалитьМесяцToolStripMenuItem, "No")
        ' Answering No leaves both months in place.
        Assert.Equal(2, Форма.DataSet1.tblДата.Count)

        ' The month before the last one goes; the last one becomes the current month.
        Форма.Grid1.CurrentCell = Форма.Grid1("Месяц", 0)
        Нажать(Форма.УдалитьМесяцToolStripMenuItem, "Yes")
        ' After the deletion, the label shows January, the remaining month.
        Assert.Equal("январь 2024 года", Форма.mLabel.Text)
        Dim Сохр As DataSet1 = Сохранено()
        Assert.Equal({"январь"}, Сохр.tblДата.Rows.Cast(Of DataRow).Select(Function(r) r("Месяц").ToString).ToArray)
        ' Only January's rows remain, so the deleted month's employee rows went with it.
        Assert.Equal({"С1", "", "МОЛОКО НА ДЕНЬ"}, Сохр.tblСотрудники.Rows.Cast(Of DataRow).Select(Function(r) r("ФИО").ToString).ToArray)
    End Sub

    <Fact>
    Public Sub DeleteEmployee_AsksThenRemovesItAndRenumbersTheOthers()
        ' Row 1 is С2, the employee that will be deleted.
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281", "282", "051")
        Форма.Grid2.CurrentCell = Форма.Grid2("Д1", 1)

        Нажать(Форма.УдалитьСотрудникаToolStripMenuItem, "Yes")

        Assert.Equal({"С1", "С3", "", "МОЛОКО НА ДЕНЬ"}, Сохранённые(Форма, "ФИО"))
        ' С3 moves from 3 to 2. The blank and summary rows carry no number.
        Assert.Equal({"1", "2", "", ""}, Сохранённые(Форма, "Номер"))
    End Sub

    <Fact>
    Public Sub DayOffAndWorkingDay_AreKeptInTheMonth()
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281")

        Форма.Grid2.CurrentCell = Форма.Grid2("Д5", 0)
        Нажать(Форма.УстановитьВыходнойToolStripMenuItem)
        ' 5 January 2024 is a Friday. Marking it colours the column green.
        Assert.Equal(Зелёный, Форма.Grid2.Columns("Д5").DefaultCellStyle.BackColor)
        ' The new day is kept in sorted order at the front of the saved list.
        Assert.Equal(New Byte() {5, 6, 7, 13, 14, 20, 21, 27, 28}, CType(Сохранено().tblДата.Rows(1)("Выходные"), Byte()))

        Форма.Grid2.CurrentCell = Форма.Grid2("Д6", 0)
        Нажать(Форма.УстановитьРабочийToolStripMenuItem)
        Assert.Equal(Color.White, Форма.Grid2.Columns("Д6").DefaultCellStyle.BackColor)
        ' Saturday the 6th is removed from the list, and the other days stay.
        Assert.Equal(New Byte() {5, 7, 13, 14, 20, 21, 27, 28}, CType(Сохранено().tblДата.Rows(1)("Выходные"), Byte()))
    End Sub

    <Fact>
    Public Sub Shifts_ForSelectedEmployeeFromCurrentDayAndForWholeMonth()
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281", "051")
        Форма.Grid2("Д10", 0).Value = "3"
        Форма.Grid2.CurrentCell = Форма.Grid2("Д10", 0)
        Нажать(Форма.ВыделенныйСотрудникToolStripMenuItem)
        ' Days 1-9 keep 1, 5, 2, 3, 4, 1, 5, 2, 3; from day 10 the rotation goes on from "3".
        Assert.Equal({"1", "5", "2", "3", "4", "1", "5", "2", "3", "3", "4", "1", "5", "2"}, Дни(Форма, 0, 1, 14))
        ' Day 10 is "3" and repeats every five days, so day 30 is "3" and day 31 is "4".
        Assert.Equal("4", Форма.Grid2("Д31", 0).Value)
        ' Days 1-9 count 6, less the "1" of day 1; days 10-31 count 13; СледМесяц "1" adds one.
        Assert.Equal({"19", "23"}, Сохранённые(Форма, "ИтогоМолоко").Take(2).ToArray)
        ' "1" follows day 31's "4" in the rotation. It becomes the next month's first day.
        Assert.Equal("1", Сохранённые(Форма, "СледМесяц")(0))

        Форма.ВесьМесяцToolStripMenuItem.PerformClick()
        Assert.Equal({"1", "5", "2", "3", "4", "1", "5", "2", "3", "4"}, Дни(Форма, 0, 1, 10))
        ' 30 days are six whole rotations, so day 31 starts a seventh with "1".
        Assert.Equal("1", Форма.Grid2("Д31", 0).Value)
        ' Six whole rotations count 18, day 31 one more, less the "1" of day 1.
        Assert.Equal({"18", "23", "", "41 \ 41"}, Сохранённые(Форма, "ИтогоМолоко"))
        ' Day 3: "2" and "51"; day 5: "4" but "1" on day 6, and "51"; day 6 (Saturday): none.
        Assert.Equal({"2", "2", "0"}, {Сохранённые(Форма, "д3")(3), Сохранённые(Форма, "д5")(3), Сохранённые(Форма, "д6")(3)})
    End Sub

    <Fact>
    Public Sub EditingDayCell_RecomputesTotalsRecoloursAndSaves()
        Dim Форма As frmТабель = ОткрытьТабель()
        Январь2024(Форма, "281")
        Форма.Grid2.CurrentCell = Форма.Grid2("Д3", 0)
        ' Day 3 holds "2" because the rotation runs 1, 5, 2.
        Assert.Equal("2", Форма.Grid2.CurrentCell.Value)

        Форма.Grid2.BeginEdit(True)
        Форма.Grid2.EditingControl.Text = "5"
        Форма.Grid2.EndEdit()

        ' Day 3 no longer counts: the total drops from 18 to 17 and the day's count from 1 to 0.
        Assert.Equal(Color.FromArgb(224, 224, 224), Форма.Grid2("Д3", 0).Style.ForeColor)
        Assert.Equal("5", Сохранённые(Форма, "д3")(0))
        ' Day 3 changes from "2" to "5", so the total drops from 18 to 17.
        Assert.Equal("17", Сохранённые(Форма, "ИтогоМолоко")(0))
        ' Grid2's row 2 is the summary row, holding each day's count.
        Assert.Equal("0", Форма.Grid2("Д3", 2).Value)
    End Sub

    <Fact>
    Public Sub About_ShowsTheProgramsTitleAndDescription()
        Dim Форма As frmТабель = ОткрытьТабель()
        ' The handler is set up before the click because it must run while the About box is open.
        ' It records the three labels and presses OK to close the box.
        Dim Надписи As String() = Nothing
        КогдаОткроется(Of frmAbout)(
            Sub(Окно)
                Надписи = {Окно.TitleLabel.Text, Окно.VersionLabel.Text, Окно.DescriptionLabel.Text}
                Окно.OKButton.PerformClick()
            End Sub)

        Форма.ОПрограммеToolStripMenuItem.PerformClick()

        Assert.Equal({"Табель", "Версия 1.0.0.0", "Табель"}, Надписи)
    End Sub

    <Fact>
    Public Sub Exit_AsksThenKeepsCurrentMonthAndCloses()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        ' Index 0 is written so that saving on exit can be seen to change it.
        Global.Employees_database.My.MySettings.Default.ТекущийМесяц = 0

        Нажать(Форма.ВыходToolStripMenuItem, "No")
        Assert.True(Форма.Visible)
        ' Answering No keeps the form open and does not save the month.
        Assert.Equal(0, Global.Employees_database.My.MySettings.Default.ТекущийМесяц)

        Ответить("Yes")
        Форма.Close()
        Assert.True(Форма.IsDisposed)
        ' Closing with Yes saves the current row's index, which is 1, the second month.
        Assert.Equal(1, Global.Employees_database.My.MySettings.Default.ТекущийМесяц)
    End Sub
End Class
