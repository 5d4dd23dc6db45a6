' Builds and maintains the month timesheet shown in Grid2: rows for a new month are copied from
' the previous month, commands are enabled by polling the grid's selection, and counts and cell
' colors are recomputed after each edit. Grid2 is expected to have day columns Д1..Д31, each
' paired with a comment column c1..c31, plus СледМесяц, ИтогоМолоко and Номер columns. Rows
' 0..RowCount-3 are employees; the last two rows are not, and the final one receives the per-day
' totals. Each finished edit runs РасчитатьМолоко, then WriteXML, then РасставитьЦвета for that
' row.
Partial Public Class frmТабель
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds rows for month ДатаID to tblСотрудники, then renumbers Grid2 rows; the wait cursor is
    ''' shown for the duration.
    ''' </summary>
    Public Sub НовыйТабель(ByVal ДатаID As Integer)
        Cursor = Cursors.WaitCursor
        Dim Строка As DataRow = Nothing

        With DataSet1.tblСотрудники
            ' With no rows yet, a blank employee row and the "МОЛОКО НА ДЕНЬ" row are created, so
            ' a fresh table starts with exactly two rows for this month.
            If .Rows.Count = 0 Then
                Строка = .Rows.Add() : Строка("ДатаID") = ДатаID
                Строка = .Rows.Add() : Строка("ДатаID") = ДатаID : Строка("ФИО") = "МОЛОКО НА ДЕНЬ"
            Else
                ' The previous month's ID is read from Grid1's second-to-last row, so that row
                ' must hold the previous month when this runs.
                Dim ДатаПредыдущегоТабеля As Integer = Grid1.Item("ДатаID", Grid1.RowCount - 2).Value

                Dim ПрежняяСтрока As DataRow, s As String
                ' The upper bound is evaluated once, so rows appended inside the loop are not
                ' visited again.
                For i = 0 To .Rows.Count - 1
                    ПрежняяСтрока = .Rows(i)
                    If ПрежняяСтрока("ДатаID") = ДатаПредыдущегоТабеля Then
                        Строка = .Rows.Add() : Строка("ДатаID") = ДатаID
                        ' Copies from column 2 up to, not including, the last 63 columns (c1..c31,
                        ' s1..s32). Those 63 columns must stay at the end of the table. Day columns,
                        ' СледМесяц and ИтогоМолоко are skipped so the new month starts empty. Only
                        ' "д1" is filled, from the old СледМесяц, and "s1" from "s32".
                        For c = 2 To .Columns.Count - 32 - 31 - 1
                            s = .Columns(c).ColumnName
                            ' And binds tighter than Or, so this skips д-columns whose suffix is a
                            ' positive number, plus СледМесяц and ИтогоМолоко. A name such as
                            ' "дата" gives Val("ата") = 0 and is still copied.
                            If Strings.Left(s, 1) = "д" And Val(Mid(s, 2)) > 0 Or s = "СледМесяц" Or s = "ИтогоМолоко" Then Continue For
                            Строка.Item(c) = ПрежняяСтрока.Item(c)
                        Next

                        Строка.Item("д1") = ПрежняяСтрока.Item("СледМесяц")
                        Строка.Item("s1") = ПрежняяСтрока.Item("s32")
                    End If
                Next
            End If
        End With

        ВесьМесяцToolStripMenuItem_Click(ВесьМесяцToolStripMenuItem, Nothing)

        РасставитьНомера()

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Polls grid state on every tick and enables the menu items and their paired toolbar buttons
    ''' to match.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Месяц As Boolean = Not Grid1.CurrentRow Is Nothing
        Dim Сотрудник As Boolean = Not Grid2.CurrentRow Is Nothing
        ' The current row counts as an employee row only when it is above the last two rows; for
        ' example, with 7 rows, indices 0..4 qualify.
        Dim ЭтоДень As Boolean = If(Grid2.CurrentRow Is Nothing, False, Grid2.CurrentRow.Index < Grid2.RowCount - 2)
        ' True only for Д1..Д31: "Д12" gives Val("12") = 12 > 0, while "СледМесяц" fails the
        ' first-letter test.
        Dim ТекущийДень As Boolean = If(Grid2.CurrentCell Is Nothing, False, Strings.Left(Grid2.Columns(Grid2.CurrentCell.ColumnIndex).Name, 1) = "Д" And Val(Mid(Grid2.Columns(Grid2.CurrentCell.ColumnIndex).Name, 2)) > 0)
        Dim ТекущийСледМесяц As Boolean = If(Grid2.CurrentCell Is Nothing, False, Grid2.Columns(Grid2.CurrentCell.ColumnIndex).Name = "СледМесяц")

        ' УстановитьВыходной and УстановитьРабочий are assigned here and again further down from
        ' ТекущийДень; the later assignment is the one that takes effect.
        Panel2.Enabled = Месяц
        УдалитьМесяцToolStripMenuItem.Enabled = Месяц : ToolStripButton2.Enabled = УдалитьМесяцToolStripMenuItem.Enabled
        ДобавитьСотрудникаToolStripMenuItem.Enabled = Месяц : ToolStripButton3.Enabled = ДобавитьСотрудникаToolStripMenuItem.Enabled

        ИзменитьДанныеСотрудникаToolStripMenuItem.Enabled = Месяц And Сотрудник And ЭтоДень : ToolStripButton7.Enabled = ИзменитьДанныеСотрудникаToolStripMenuItem.Enabled
        УдалитьСотрудникаToolStripMenuItem.Enabled = Месяц And Сотрудник And ЭтоДень : ToolStripButton4.Enabled = УдалитьСотрудникаToolStripMenuItem.Enabled
        УстановитьВыходнойToolStripMenuItem.Enabled = Месяц And Сотрудник : ToolStripButton5.Enabled = УстановитьВыходнойToolStripMenuItem.Enabled
        УстановитьРабочийToolStripMenuItem.Enabled = Месяц And Сотрудник : ToolStripButton6.Enabled = УстановитьРабочийToolStripMenuItem.Enabled

        If ЭтоДень Then
            СотрудникLabel.Text = Grid2.Item("ФИО", Grid2.CurrentRow.Index).Value.ToString
        Else
            СотрудникLabel.Text = ""
        End If

        РасставитьСменыToolStripMenuItem.Enabled = Сотрудник : ToolStripDropDownButton1.Enabled = РасставитьСменыToolStripMenuItem.Enabled
        ВыделенныйСотрудникToolStripMenuItem.Enabled = Сотрудник And ЭтоДень And ТекущийДень : ВыделенныйСотрудникToolStripMenuItem1.Enabled = ВыделенныйСотрудникToolStripMenuItem.Enabled
        ВесьМесяцToolStripMenuItem.Enabled = Сотрудник : ВесьМесяцToolStripMenuItem1.Enabled = ВесьМесяцToolStripMenuItem.Enabled

        РасставитьЗначенияToolStripMenuItem.Enabled = Месяц And Сотрудник And ЭтоДень : ToolStripDropDownButton2.Enabled = РасставитьЗначенияToolStripMenuItem.Enabled
        УстановитьВыходнойToolStripMenuItem.Enabled = ТекущийДень : ToolStripButton5.Enabled = УстановитьВыходнойToolStripMenuItem.Enabled
        УстановитьРабочийToolStripMenuItem.Enabled = ТекущийДень : ToolStripButton6.Enabled = УстановитьРабочийToolStripMenuItem.Enabled
        КомментарийToolStripMenuItem.Enabled = ТекущийДень : ToolStripButton9.Enabled = КомментарийToolStripMenuItem.Enabled
        ' Comment.Text is refreshed only while a day cell is current; on any other cell it keeps
        ' the last text shown.
        If ТекущийДень Then
            Dim ИмяСтолбца As String = Grid2.Columns(Grid2.CurrentCell.ColumnIndex).Name
            ' The comment for day column "Д12" is read from "c12" in the same row.
            Comment.Text = Grid2.Item("c" & Mid(ИмяСтолбца, 2), Grid2.CurrentRow.Index).Value.ToString
        End If

    End Sub
    ''' <summary>
    ''' Attaching this handler, even with an empty body, stops DataGridView from showing its default
    ''' data-error dialog.
    ''' </summary>
    Private Sub Grid2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Grid2.DataError
    End Sub

    ''' <summary>
    ''' Totals are recomputed before DataSet1 is written, so the saved data follows the latest count
    ''' cells; the edited row is recolored last.
    ''' </summary>
    Private Sub Grid2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid2.CellEndEdit
        РасчитатьМолоко()

        WriteXML(DataSet1, DatabaseName)

        РасставитьЦвета(e.RowIndex)
    End Sub
    ''' <summary>
    ''' Resets every column's default background to white, then tints the day columns listed in b.
    ''' Each byte must be a day number whose "Д" column exists. Passing Nothing leaves all columns
    ''' white.
    ''' </summary>
    Private Sub РасставитьВыходные(ByVal b() As Byte)
        With Grid2
            For c = 0 To .ColumnCount - 1
                .Columns(c).DefaultCellStyle.BackColor = Color.White
            Next

            ' Cells given their own Style.BackColor by РасставитьЦвета keep it, so rows must be
            ' recolored after this call to pick up the new defaults.
            If Not b Is Nothing Then
                For i = 0 To b.Length - 1
                    .Columns("Д" & b(i).ToString).DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 192)
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the last row with per-day counts, each employee's ИтогоМолоко, and a combined "days \
    ''' employees" total. It relies on the visible day columns running contiguously from Д1.
    ''' </summary>
    Public Sub РасчитатьМолоко()
        Dim Д0, Д1 As String
        Dim ПоследнийСтолбец As Boolean = False

        With Grid2
            For i As Integer = 1 To 31
                Д0 = "Д" & i.ToString : Д1 = "Д" & (i + 1).ToString

                ' For each day, a "1" in the following column also counts toward it. After Д31, or
                ' when the next day column is hidden, СледМесяц stands in and the loop stops. In a
                ' 30-day month with Д31 hidden, day 30 pairs with СледМесяц.
                If Д0 = "Д31" Then Д1 = "СледМесяц" : ПоследнийСтолбец = True
                If Not .Columns(Д1).Visible Then Д1 = "СледМесяц" : ПоследнийСтолбец = True

                Dim МолокоЗаДень As Integer = 0
                ' Only employee rows are counted; the last two rows are excluded.
                For j As Integer = 0 To .RowCount - 3
                    Select Case .Item(Д0, j).Value.ToString
                        Case "51", "2", "3" : МолокоЗаДень += 1
                    End Select

                    Select Case .Item(Д1, j).Value.ToString
                        Case "1" : МолокоЗаДень += 1
                    End Select
                Next
                .Item(Д0, .RowCount - 1).Value = МолокоЗаДень.ToString

                If ПоследнийСтолбец Then Exit For
            Next

            Dim МолокоСотрудника, ДнейОтсутствия, ВидимыхДней As Integer
            Dim ИтогоПоДням, ИтогоПоСотрудникам As Integer
            For i = 0 To .RowCount - 3
                МолокоСотрудника = 0 : ДнейОтсутствия = 0 : ВидимыхДней = 0

                ' Hidden day columns are ignored, so ВидимыхДней is the length of the shown month.
                For j = 1 To 31
                    Д0 = "Д" & j.ToString
                    If .Columns(Д0).Visible Then
                        ВидимыхДней += 1
                        Select Case .Item(Д0, i).Value.ToString
                            Case "51", "1", "2", "3" : МолокоСотрудника += 1
                            Case "Б", "Дон", "От", "Уч" : ДнейОтсутствия += 1
                        End Select
                    End If
                Next
                ' Worked example: Д1="1", Д2="2", СледМесяц="1", other days blank. Counting the
                ' visible days gives 2, Д1 subtracts 1 to make 1, and СледМесяц adds 1 for a total
                ' of 2.
                If .Item("Д1", i).Value.ToString = "1" Then МолокоСотрудника -= 1
                ' When every visible day holds one of the listed absence values, a "1" in
                ' СледМесяц is not added.
                If ДнейОтсутствия <> ВидимыхДней Then
                    If .Item("СледМесяц", i).Value.ToString = "1" Then МолокоСотрудника += 1
                End If

                .Item("ИтогоМолоко", i).Value = МолокоСотрудника.ToString
            Next

            ИтогоПоДням = 0 : ИтогоПоСотрудникам = 0
            For i = 1 To 31
                If .Columns("Д" & i.ToString).Visible Then
                    ИтогоПоДням += Val(.Item("Д" & i.ToString, .RowCount - 1).Value.ToString)
                End If
            Next
            For i = 0 To .RowCount - 3
                ИтогоПоСотрудникам += Val(.Item("ИтогоМолоко", i).Value.ToString)
            Next
            ' The two sums come from separate paths and can differ, so both are shown side by side
            ' rather than combined.
            .Item("ИтогоМолоко", .RowCount - 1).Value = ИтогоПоДням.ToString & " \ " & ИтогоПоСотрудникам.ToString
        End With
    End Sub

    ''' <summary>
    ''' Colors each newly added row with the same rules as РасставитьЦвета, without calling
    ''' РасставитьЦветочки; both copies must be changed together.
    ''' </summary>
    Private Sub Grid2_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Grid2.RowsAdded
        Dim Комментарий, День As String

        With Grid2
            Dim f, t As Integer
            f = e.RowIndex : t = e.RowIndex + e.RowCount - 1

            For i = f To t
                For d = 1 To 31
                    День = "Д" & d.ToString : Комментарий = "c" & d.ToString
                    If .Columns(День).Visible Then

                        Select Case .Item(День, i).Value.ToString
                            Case "4", "5" : .Item(День, i).Style.ForeColor = Color.FromArgb(224, 224, 224)
                            Case Else : .Item(День, i).Style.ForeColor = Color.Black
                        End Select
                        ' A non-empty comment in the matching cN column tints the day cell;
                        ' otherwise the cell falls back to the column default set by
                        ' РасставитьВыходные.
                        If .Item(Комментарий, i).Value.ToString <> "" Then
                            .Item(День, i).Style.BackColor = Color.FromArgb(192, 192, 255)
                        Else
                            .Item(День, i).Style.BackColor = .Columns(День).DefaultCellStyle.BackColor
                        End If
                    End If
                Next
                День = "СледМесяц"
                If .Columns(День).Visible Then
                    Select Case .Item(День, i).Value.ToString
                        Case "4", "5" : .Item(День, i).Style.ForeColor = Color.FromArgb(224, 224, 224)
                        Case Else : .Item(День, i).Style.ForeColor = Color.Black
                    End Select
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Recolors row r using the same rules, including СледМесяц (foreground only), then passes r to
    ''' РасставитьЦветочки.
    ''' </summary>
    Public Sub РасставитьЦвета(ByVal r As Integer)
        Dim День, Комментарий As String
        With Grid2
            For d = 1 To 31
                День = "Д" & d.ToString : Комментарий = "c" & d.ToString
                If .Columns(День).Visible Then
                    Select Case .Item(День, r).Value.ToString
                        Case "4", "5" : .Item(День, r).Style.ForeColor = Color.FromArgb(224, 224, 224)
                        Case Else : .Item(День, r).Style.ForeColor = Color.Black
                    End Select
                    If .Item(Комментарий, r).Value.ToString <> "" Then
                        .Item(День, r).Style.BackColor = Color.FromArgb(192, 192, 255)
                    Else
                        .Item(День, r).Style.BackColor = .Columns(День).DefaultCellStyle.BackColor
                    End If
                End If
            Next
            День = "СледМесяц"
            If .Columns(День).Visible Then
                Select Case .Item(День, r).Value.ToString
                    Case "4", "5" : .Item(День, r).Style.ForeColor = Color.FromArgb(224, 224, 224)
                    Case Else : .Item(День, r).Style.ForeColor = Color.Black
                End Select
            End If

            РасставитьЦветочки(r)
        End With

    End Sub
    ''' <summary>
    ''' Writes 1-based sequence numbers into Номер for employee rows only, leaving the last two rows
    ''' unnumbered.
    ''' </summary>
    Public Sub РасставитьНомера()
        With Grid2
            For i As Integer = 0 To .RowCount - 3
                .Item("Номер", i).Value = (i + 1).ToString
            Next
        End With
    End Sub
End Class
