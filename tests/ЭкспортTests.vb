' Export of the current month to Excel, through the stand-in that writes the sheet to Excel.txt.
Public Class ЭкспортTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ЗакрытьТабель()
    End Sub

    <Fact>
    Public Sub Export_WritesTitleHeaderAndEachEmployeeWithModesForShifts()
        Dim Лист As String = Path.Combine(Path.GetTempPath(), "Excel.txt")
        File.Delete(Лист)
        Dim Форма As frmТабель = ОткрытьТабель()
        ' С1 and С2 work the same rotation 1, 5, 2, 3, 4…; С3 works "51" on working days; С4 has no mode.
        Январь2024(Форма, "281", "282", "051", "")
        Форма.Grid2("Д3", 0).Value = "Б"
        Форма.Grid2("Д4", 1).Value = "1"

        ' A failed export stops at a message box: it is closed, and the sheet is missing.
        КогдаОткроется(Of Form)(Sub(Окно) If Окно IsNot Форма Then Окно.AcceptButton.PerformClick())
        Форма.ЭкспортВФайлExcelToolStripMenuItem.PerformClick()
        Threading.Thread.Sleep(100)
        Application.DoEvents()

        Dim Строки As String()() = File.ReadAllLines(Лист).Select(Function(s) s.Split(ControlChars.Tab)).ToArray
        ' The title, the header and the four employees; the last two grid rows are not exported.
        Assert.Equal(6, Строки.Length)
        Assert.Equal({"№", "ФИО", "Табельный номер", "Режим", "январь 2024 года"}, Строки(0).Take(5).ToArray)
        Assert.Equal(Enumerable.Range(1, 31).Select(Function(d) d.ToString), Строки(1).Skip(4))
        Assert.Equal({"1", "С1", "", "281"}, Строки(2).Take(4).ToArray)
        Assert.Equal({"3", "С3", "", "051"}, Строки(4).Take(4).ToArray)
        Assert.Equal({"4", "С4", "", ""}, Строки(5).Take(4).ToArray)
        ' Day d is column 4 + d. С1's shifts on days 1 and 4 are С2's planned ones: mode 282;
        ' С2's "1" on day 4 is nobody else's plan that day; С3's "51" is "051", its Saturday empty.
        Assert.Equal({"282", "Б", "282"}, {Строки(2)(4), Строки(2)(6), Строки(2)(7)})
        Assert.Equal({"281", ""}, {Строки(3)(4), Строки(3)(7)})
        Assert.Equal({"051", ""}, {Строки(4)(4), Строки(4)(9)})
    End Sub
End Class
