' Holds the form's handlers: export of Grid2 to a new Excel workbook, dialogs that set a value
' code (Б, Дон, От, Уч), comment and about dialogs, restoring the saved month in Grid1 on show,
' and storing a picked day colour. The export walks Grid2 row by row and copies visible columns
' left to right. For day columns it calls ПолучитьРежим, which replaces a shift value with the
' mode code most used by other rows on the same shift that day. Excel stays hidden until the sheet
' is built. The colour handler writes into DataSet1.tblСотрудники, not into the grid.
Partial Public Class frmТабель
    Inherits System.Windows.Forms.Form

#Region "Member Data"

#End Region

#Region "Экспорт в Excel"

    ''' <summary>
    ''' Builds the sheet with two header rows, four fixed columns A–D, then one column per visible
    ''' day column, with data from row 3. Sheet columns come from the vIndexAdd counter, not from
    ''' grid indexes, so hidden grid columns leave no gap.
    ''' </summary>
    Private Sub ЭкспортВФайлExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЭкспортВФайлExcelToolStripMenuItem.Click, ToolStripButton8.Click
        Dim CoordRange As Microsoft.Office.Interop.Excel.Range
        Dim vIndexAdd As Integer

        ' Every runtime error in this sub jumps to Err_Handler; only a failed Excel start is told as
        ' "Excel not installed".
        On Error GoTo Err_Handler
        ' The wait cursor and DoEvents let the cursor repaint before the slow Excel start.
        Me.Cursor = Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()
        'Создаетем объект приложение
        Dim ExcelApp As New Microsoft.Office.Interop.Excel.Application
        'Создаем книгу
        Dim ExcelBook As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
        'Устанавливаем первый лист как активный
        Dim Excelsheet As Microsoft.Office.Interop.Excel.Worksheet = ExcelBook.Sheets(1)
        Dim i, r, c As Integer
        ' Landscape with 10-point margins on all four sides.
        With Excelsheet.PageSetup
            .Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlLandscape
            .TopMargin = 10
            .BottomMargin = 10
            .LeftMargin = 10
            .RightMargin = 10
        End With
        With Grid2
            'Шапка таблицы
            Excelsheet.Range("E1:AI1").Merge()
            CoordRange = Excelsheet.Cells(1, 5)
            CoordRange.Value2 = mLabel.Text
            CoordRange.Font.Bold = True
            CoordRange.Font.Size = 12
            CoordRange.HorizontalAlignment = 3

            ' Each of A–D merges rows 1 and 2, so its heading stands beside the day-number row
            ' that is filled in later.
            Excelsheet.Range("A1:A2").Merge()
            Excelsheet.Range("B1:B2").Merge()
            Excelsheet.Range("C1:C2").Merge()
            Excelsheet.Range("D1:D2").Merge()
            Excelsheet.Cells(1, 1) = "№"
            Excelsheet.Cells(1, 1).HorizontalAlignment = 3
            Excelsheet.Cells(1, 1).BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)
            Excelsheet.Cells(2, 1).BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)
            Excelsheet.Cells(1, 2) = "ФИО"
            Excelsheet.Cells(1, 2).HorizontalAlignment = 3
            Excelsheet.Cells(1, 2).BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)
            Excelsheet.Cells(2, 2).BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)

            CoordRange = Excelsheet.Cells(1, 3)
            CoordRange.WrapText = True
            CoordRange.Value2 = "Табельный номер"
            CoordRange.HorizontalAlignment = 3
            CoordRange.VerticalAlignment = 3
            CoordRange.BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)
            Excelsheet.Cells(2, 3).BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)

            CoordRange = Excelsheet.Cells(1, 4)
            CoordRange.Value2 = "Режим"
            CoordRange.HorizontalAlignment = 3
            CoordRange.VerticalAlignment = 3
            CoordRange.BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)

            ' Grid row r-1 goes to sheet row r+2, so grid rows 0 to RowCount-3 fill sheet rows 3
            ' onward.
            For r = 1 To .RowCount - 2
                ' vIndexAdd restarts at sheet column 1 and c at 0 for every row.
                vIndexAdd = 1
                c = 0
                ' Only the first ColumnCount-65 grid columns are scanned for export.
                For q As Integer = 1 To .ColumnCount - 33 - 32
                    If .Columns(q - 1).Visible Then
                        CoordRange = Excelsheet.Cells(r + 2, vIndexAdd)
                        vIndexAdd = vIndexAdd + 1
                        ' Text format keeps codes such as "051" from being turned into the number
                        ' 51.
                        CoordRange.NumberFormat = "@"
                        CoordRange.BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)
                        ' A day column's name is "Д" followed by a positive number, such as "Д5".
                        ' Any other column, such as "ФИО" or a bare "Д", is copied as is.
                        If Not (Microsoft.VisualBasic.Left(.Columns(q - 1).Name, 1) = "Д" And Val(Mid(.Columns(q - 1).Name, 2)) > 0) Then
                            CoordRange.Value2 = .Item(q - 1, r - 1).Value

                        Else
                            ' c counts the visible day columns seen so far in this row.
                            ' ПолучитьРежим uses it to pick column "s" & c.
                            c += 1
                            Select Case .Item(q - 1, r - 1).Value.ToString
                                Case "Б", "Дон", "От", "Уч"
                                    CoordRange.Value2 = .Item(q - 1, r - 1).Value
                                Case "51"
                                    CoordRange.Value2 = "051"
                                Case Else
                                    ' Any other value is treated as a shift. It is replaced by the
                                    ' mode code that other rows with the same shift on that day
                                    ' use most, or left blank when none match.
                                    CoordRange.Value2 = ПолучитьРежим(r - 1, c, .Item(q - 1, r - 1).Value.ToString)
                                    ' Each code from 281 to 285 gets its own fill colour index.
                                    ' Other results stay unfilled.
                                    Select Case Convert.ToString(CoordRange.Value2)
                                        Case "281"
                                            CoordRange.Interior.ColorIndex = 34
                                        Case "282"
                                            CoordRange.Interior.ColorIndex = 35
                                        Case "283"
                                            CoordRange.Interior.ColorIndex = 19
                                        Case "284"
                                            CoordRange.Interior.ColorIndex = 28
                                        Case "285"
                                            CoordRange.Interior.ColorIndex = 24
                                    End Select


                            End Select
                        End If
                    End If
                    ' This check sits outside the Visible test and acts on CoordRange, the cell
                    ' last set. For a visible Режим column that is its own cell, which is
                    ' rewritten and filled with the same 281–285 scheme used for day cells.
                    If .Columns(q - 1).Name = "Режим" Then
                        CoordRange.Value2 = .Item(q - 1, r - 1).Value
                        Select Case Convert.ToString(CoordRange.Value2)
                            Case "281"
                                CoordRange.Interior.ColorIndex = 34
                            Case "282"
                                CoordRange.Interior.ColorIndex = 35
                            Case "283"
                                CoordRange.Interior.ColorIndex = 19
                            Case "284"
                                CoordRange.Interior.ColorIndex = 28
                            Case "285"
                                CoordRange.Interior.ColorIndex = 24
                        End Select

                    End If

                Next
            Next

            'Ширина одного столбца
            'ширина первого столбца
            Excelsheet.Columns(1).AutoFit()
            Excelsheet.Columns(2).AutoFit()
            Excelsheet.Columns(3).ColumnWidth = 9.71

            Excelsheet.Columns(4).ColumnWidth = 6.5

            ' vIndexAdd ends one past the last sheet column written for the final row, so columns
            ' 5 to vIndexAdd-1 are the day columns, and each gets its ordinal in row 2. For
            ' example, 31 visible days give vIndexAdd 36 and labels 1 to 31 in E2:AI2. With no
            ' exported rows, vIndexAdd stays at 0 and nothing is labelled.
            For i = 4 + 1 To vIndexAdd - 1
                Excelsheet.Cells(2, i) = (i - 4).ToString
                Excelsheet.Cells(2, i).BorderAround(, Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin, Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic)
                CoordRange = Excelsheet.Columns(i)
                CoordRange.NumberFormat = "@"

                CoordRange.ColumnWidth = 3.3
                CoordRange.HorizontalAlignment = 3

            Next
            'freeze panes
            ExcelApp.ActiveWindow.SplitColumn = 4
            ' Splitting after column 4 and row 2 keeps the fixed columns and both header rows in
            ' view while scrolling.
            ExcelApp.ActiveWindow.SplitRow = 2
            ExcelApp.ActiveWindow.FreezePanes = True
        End With
        ' Excel is shown only once the sheet is complete and is not quit on success, so the
        ' workbook stays open for the user.
        ExcelApp.Visible = True

        Me.Cursor = Cursors.Default
        Exit Sub
Err_Handler:
        Me.Cursor = Cursors.Default
        If ExcelApp Is Nothing Then
            MsgBox("Microsoft Excel не установлен", MsgBoxStyle.Exclamation, "Табель")
        Else
            ' Excel has started: the error is told as it is, and the hidden Excel is closed.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Табель")
            ExcelApp.Quit()
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Returns, as a string, the Режим value found most often among rows other than Row whose
    ''' column "s" &amp; День equals Смена. For example, if matching rows hold 281, 282 and 281, the
    ''' counts are 281:2 and 282:1, so the result is "281". It returns "" when nothing matches.
    ''' </summary>
    Private Function ПолучитьРежим(ByVal Row As Integer, ByVal День As Integer, ByVal Смена As String) As String
        Dim Mode As Integer
        Dim MaxMode As Integer
        ' Counts are indexed by mode code. A code above 99999 raises an error, which passes to the
        ' caller's Err_Handler.
        Dim DayMode(99999) As Integer
        Dim i As Integer

        MaxMode = 0
        ПолучитьРежим = ""

        ' An empty shift returns "" without scanning the grid.
        If ПустоеЗначение(Смена) Then Exit Function
        With Grid2
            For i = 0 To .RowCount - 2
                ' The row being exported is left out, so its own mode does not count.
                If Row <> i Then
                    If .Item("s" & День.ToString, i).Value.ToString = Смена Then
                        Mode = Val(.Item("Режим", i).Value.ToString)

                        ' Zero modes, including non-numeric text that Val turns into 0, are not
                        ' counted.
                        If Mode > 0 Then
                            DayMode(Mode) = DayMode(Mode) + 1
                        End If
                    End If
                End If

            Next
        End With
        ' The strict > keeps the first, smallest code on a tie. For example, 281 and 283 both seen
        ' twice give "281".
        For i = 0 To 99999
            If DayMode(i) > MaxMode Then
                MaxMode = DayMode(i)
                ПолучитьРежим = i.ToString
            End If
        Next

    End Function

#End Region

#Region "Интерфейс"

    ''' <summary>
    ''' Each of the four code handlers sets the value code and its description on the shared
    ''' frmЗначения instance, then shows it modally.
    ''' </summary>
    Private Sub ББольничныйToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ББольничныйToolStripMenuItem.Click, ББольничныйToolStripMenuItem1.Click
        With frmЗначения
            .Значение = "Б"
            .Описание = "больничный"
            .ShowDialog()
        End With
    End Sub

    Private Sub ДонДонорскийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДонДонорскийToolStripMenuItem.Click, ДонДонорскийToolStripMenuItem1.Click
        With frmЗначения
            .Значение = "Дон"
            .Описание = "донорский"
            .ShowDialog()
        End With

    End Sub

    Private Sub ОтОтпускToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОтОтпускToolStripMenuItem.Click, ОтОтпускToolStripMenuItem1.Click
        With frmЗначения
            .Значение = "От"
            .Описание = "отпуск"
            .ShowDialog()
        End With
    End Sub

    Private Sub УчУченическийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УчУченическийToolStripMenuItem.Click, УчУченическийToolStripMenuItem1.Click
        With frmЗначения
            .Значение = "Уч"
            .Описание = "ученический"
            .ShowDialog()
        End With
    End Sub

    Private Sub КомментарийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles КомментарийToolStripMenuItem.Click, ToolStripButton9.Click
        frmКомментарий.ShowDialog()
    End Sub

    Private Sub ОПрограммеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОПрограммеToolStripMenuItem.Click
        frmAbout.ShowDialog()

    End Sub

    Private Sub frmТабель_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        With Grid1
            ' The saved month is a row index into Grid1. A value past the end falls back to the
            ' last row; with no months nothing is selected.
            If .RowCount > 0 AndAlso My.Settings.ТекущийМесяц > .RowCount - 1 Then
                .CurrentCell = .Item("Месяц", .RowCount - 1)
                ' Scrolls the list so the selected month is the first visible row.
                .FirstDisplayedScrollingRowIndex = .CurrentRow.Index
            ElseIf .RowCount > 0 Then
                .CurrentCell = .Item("Месяц", My.Settings.ТекущийМесяц)
                .FirstDisplayedScrollingRowIndex = .CurrentRow.Index

            End If
        End With

    End Sub

    ''' <summary>
    ''' Stores the chosen colour, as an ARGB integer, on the employee of Grid2's current row. The
    ''' field is "col" plus the number in the current column's name, so column "Д12" maps to field
    ''' col12 and a name without a number maps to col0.
    ''' </summary>
    Private Sub УстановитьЦветДняToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click, УстановитьЦветДняToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' DoEvents lets the form repaint once the colour dialog closes.
            Application.DoEvents()

            Dim Цвет As Integer
            Dim Текущие As DataRow

            Dim IDСотр As Integer
            Dim Col As String

            Цвет = ColorDialog1.Color.ToArgb

            With Grid2
                IDСотр = Val(.Item("СотрудникID", .CurrentRow.Index).Value.ToString)
                Col = Val(Mid(.Columns(.CurrentCell.ColumnIndex).Name, 2))
            End With
            Текущие = DataSet1.tblСотрудники.FindByСотрудникID(IDСотр)
            ' If no employee row has that id, nothing is stored.
            If Not Текущие Is Nothing Then Текущие("col" & Col) = Цвет

        End If

    End Sub


    Private Sub РасставитьЦветочки(ByVal r As Integer)


    End Sub



#End Region
End Class
