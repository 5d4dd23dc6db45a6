' The jobs of the main window, frmТабель.
Public Class ТабельTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ЗакрытьТабель()
    End Sub

    <Fact>
    Public Sub Start_LoadsDatabaseAndSelectsSavedMonth()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Dim База As String = mdlMain.DatabaseName
        ЗакрытьТабель()

        Global.Employees_database.My.MySettings.Default.ТекущийМесяц = 0
        Форма = ОткрытьТабель(База)

        Assert.Equal(2, Форма.Grid1.RowCount)
        Assert.Equal(0, Форма.Grid1.CurrentRow.Index)
        Dim Первый As Date = New Date(Now.Year, Now.Month, 1)
        Assert.Equal(Форма.Grid1("Месяц", 0).Value & " " & Первый.Year & " года", Форма.mLabel.Text)
    End Sub

    <Fact>
    Public Sub NewMonth_FollowsDecemberWithJanuaryAndContinuesShifts()
        Dim Форма As frmТабель = ОткрытьТабель()
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        With Форма.DataSet1.tblДата.Rows(0)
            .Item("Месяц") = "декабрь"
            .Item("Год") = "2023"
        End With
        Dim Сменный As DataSet1.tblСотрудникиRow = ДобавитьСотрудника(Форма, "Иванов", "281")
        Сменный("СледМесяц") = "2" : Сменный("s32") = "3"
        Dim Дневной As DataSet1.tblСотрудникиRow = ДобавитьСотрудника(Форма, "Петров", "051")

        Форма.НовыйМесяцToolStripMenuItem.PerformClick()

        Dim Сохр As DataSet1 = Сохранено()
        Assert.Equal(2, Сохр.tblДата.Rows.Count)
        Dim Январь As DataRow = Сохр.tblДата.Rows(1)
        Assert.Equal("январь", Январь("Месяц"))
        Assert.Equal("2024", Январь("Год"))
        Assert.Equal(New Byte() {6, 7, 13, 14, 20, 21, 27, 28}, CType(Январь("Выходные"), Byte()))

        Dim Строки As DataRow() = Сохр.tblСотрудники.Select("ДатаID = " & Январь("ДатаID"))
        Assert.Equal({"Иванов", "Петров", "", "МОЛОКО НА ДЕНЬ"}, Строки.Select(Function(r) r("ФИО").ToString).ToArray)
        ' д1 comes from СледМесяц, s1 from s32, and the rotation 1, 5, 2, 3, 4 goes on from there.
        Assert.Equal({"2", "3", "4", "1", "5", "2"}, Enumerable.Range(1, 6).Select(Function(d) Строки(0)("д" & d).ToString).ToArray)
        Assert.Equal({"3", "4", "1"}, Enumerable.Range(1, 3).Select(Function(d) Строки(0)("s" & d).ToString).ToArray)
        ' Mode 051 works every day but the days off.
        Assert.Equal("51", Строки(1)("д5"))
        Assert.Equal("", Строки(1)("д6"))
        Assert.Equal("23", Строки(1)("ИтогоМолоко"))
        Assert.Equal("1", Строки(0)("Номер").ToString)
        Assert.Equal("2", Строки(1)("Номер").ToString)
        Assert.Contains(" \ ", Строки(3)("ИтогоМолоко").ToString)
    End Sub
End Class
