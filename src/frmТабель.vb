' Keeps a monthly timesheet. Grid1 lists the month rows of DataSet1.tblДата, and Grid2, through
' TblДатаtblСотрудникиBindingSource, shows the employees of the month selected in Grid1, with day
' columns Д1–Д31, a second set s1–s32, and СледМесяц. Entering a month row in Grid1_RowEnter does
' most of the work: it rebinds Grid2, hides day columns past the month's length, applies the
' month's stored days off and colours the rows, and the add and delete handlers call it directly
' after they change tblДата. Days off are kept both as a Byte array of day numbers in the month's
' Выходные field and as a light green (192, 255, 192) back colour on the day columns;
' ЗаписатьВыходные turns the colours back into the array, and ВыстроитьСмены reads them. DataSet1
' is read once on Load, and the handlers here that change data write the whole set back through
' mdlMain.WriteXML straight away.
Partial Public Class frmТабель
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 0 is a filler so that an index equals its month number: НазванияМесяцев(3) is "март".
    ''' Month names are matched against these strings to get a number and are also written from
    ''' them, so a stored Месяц text must equal one of them exactly.
    ''' </summary>
    Dim НазванияМесяцев As Object() = {"", "январь", "февраль", "март", "апрель", "май", "июнь", "июль", "август", _
                             "сентябрь", "октябрь", "ноябрь", "декабрь"}

    Public Sub New()
        InitializeComponent()
        ' Mono drops a BindingSource's DataMember when its parent BindingSource is still in
        ' BeginInit, as InitializeComponent leaves it; set again, it follows the current month.
        TblДатаtblСотрудникиBindingSource.DataMember = "tblДата_tblСотрудники"
        ' Layout is suspended while both grids get double buffering and is resumed without forcing
        ' an immediate layout pass.
        Me.SuspendLayout()
        mdlMain.SetDoubleBuffered(Grid1)
        mdlMain.SetDoubleBuffered(Grid2)
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmТабель_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A YesNo box returns only Yes or No; No cancels the close, so the form stays open.
        Select Case MsgBox("Закрыть программу?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Application.Info.Description)
            Case MsgBoxResult.Yes
                ' The current month's row index goes into the user settings; with no current row
                ' (no months) the setting keeps its old value.
                If Grid1.CurrentRow IsNot Nothing Then My.Settings.ТекущийМесяц = Grid1.CurrentRow.Index
                e.Cancel = False
                ' Disposed here: left to the finalizer, Mono lays frmСотрудник out again after its fonts are gone.
                My.Forms.frmСотрудник = Nothing
                My.Forms.frmSplash.Close()
            Case MsgBoxResult.No
                e.Cancel = True
        End Select
    End Sub

    Private Sub frmТабель_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        With Me.Grid2
            ' Only columns whose names begin with "Д" stay editable, so the day cells can be typed
            ' into and all other columns are read-only; this is set before the data is read.
            For I = 0 To .ColumnCount - 1
                .Columns(I).ReadOnly = (Strings.Left(.Columns(I).Name, 1) <> "Д")
            Next
        End With

        ' DataSet1 is filled from the file named by mdlMain.DatabaseName, and the handlers below
        ' write this same in-memory set back to that file.
        mdlMain.ReadXML(Me.DataSet1, mdlMain.DatabaseName)

    End Sub

    ''' <summary>
    ''' Runs each time a month row becomes current, and it is also called directly by the month add
    ''' and delete handlers.
    ''' </summary>
    Private Sub Grid1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.RowEnter
        Dim Obj As Object
        Dim Year As Integer
        Dim Month As Integer = 0
        Dim DaysInMonth As Integer

        ' While a month row is being removed, Mono enters the next row by its old index, which holds
        ' no month any more; УдалитьМесяц enters the current month once the row is gone.
        If Grid1("ДатаID", e.RowIndex).Value Is Nothing Then Exit Sub

        ' Mono's BindingSource hears no change of month when the first month is loaded or added,
        ' and Grid2 keeps the columns it found before there was a month: EndInit makes the
        ' BindingSource take the current month's employees, and binding Grid2 again finds them.
        CType(TblДатаtblСотрудникиBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Grid2.DataSource = Nothing : Grid2.DataSource = TblДатаtblСотрудникиBindingSource
        ' The caption joins month, year and "года", for example "март 2024 года".
        mLabel.Text = Grid1("Месяц", e.RowIndex).Value.ToString & " " & Grid1("Год", e.RowIndex).Value.ToString & " года"
        Year = Val(Grid1("Год", e.RowIndex).Value)

        ' The month name is mapped to 1–12; Month stays 0 when the name matches none of
        ' НазванияМесяцев, and then no day column is hidden below.
        Select Case Grid1("Месяц", e.RowIndex).Value.ToString
            Case НазванияМесяцев(1)
                Month = 1
            Case НазванияМесяцев(2)
                Month = 2
            Case НазванияМесяцев(3)
                Month = 3
            Case НазванияМесяцев(4)
                Month = 4
            Case НазванияМесяцев(5)
                Month = 5
            Case НазванияМесяцев(6)
                Month = 6
            Case НазванияМесяцев(7)
                Month = 7
            Case НазванияМесяцев(8)
                Month = 8
            Case НазванияМесяцев(9)
                Month = 9
            Case НазванияМесяцев(10)
                Month = 10
            Case НазванияМесяцев(11)
                Month = 11
            Case НазванияМесяцев(12)
                Month = 12
        End Select

        With Grid2
            ' Every column named Д followed by a digit is shown first, so a column hidden for a
            ' shorter month comes back; a name with Д followed by a letter is left alone.
            For i As Integer = 0 To .ColumnCount - 1
                If Strings.Left(.Columns(i).Name, 1) = "Д" Then
                    If Mid(.Columns(i).Name, 2, 1) >= "0" And Mid(.Columns(i).Name, 2, 1) <= "9" Then
                        .Columns(i).Visible = True
                    End If
                End If
            Next

            If Month > 0 Then
                ' For example, February 2024 gives 29 days, so Д30 and Д31 are hidden; a 31-day
                ' month matches no case and hides nothing.
                DaysInMonth = DateTime.DaysInMonth(Year, Month)
                Select Case DaysInMonth
                    Case 28
                        .Columns("Д29").Visible = False
                        .Columns("Д30").Visible = False
                        .Columns("Д31").Visible = False
                    Case 29
                        .Columns("Д30").Visible = False
                        .Columns("Д31").Visible = False
                    Case 30
                        .Columns("Д31").Visible = False
                End Select
            End If

        End With

        ' The month's days off are read from its tblДата row by key, and a DBNull field becomes
        ' Nothing before РасставитьВыходные gets it.
        Obj = DataSet1.tblДата.FindByДатаID(Grid1("ДатаID", e.RowIndex).Value).Item("Выходные")
        If Obj Is DBNull.Value Then Obj = Nothing
        РасставитьВыходные(Obj)
        ' Mono raises no RowsAdded for bound rows, so the month's rows are coloured here, once
        ' its day columns and days off are set.
        Grid2_RowsAdded(Grid2, New DataGridViewRowsAddedEventArgs(0, Grid2.RowCount))

    End Sub

    ''' <summary>
    ''' Mono keeps Grid2's row position when the month changes and fails where the next month has
    ''' fewer rows, so Grid2 goes back to its first row before the month is left.
    ''' </summary>
    Private Sub Grid1_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.RowLeave
        TblДатаtblСотрудникиBindingSource.Position = 0
    End Sub

    ''' <summary>
    ''' Appends the month after the last one in Grid1, or the current calendar month when there is
    ''' none. It then lists that month's Saturdays and Sundays as days off, selects the new row and
    ''' saves.
    ''' </summary>
    Private Sub НовыйМесяцToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles НовыйМесяцToolStripMenuItem.Click, ToolStripButton1.Click
        Dim НачалоМесяца As Date
        ' The row is added before the grid is read, so Grid1's last row (RowCount - 1) is the new
        ' month and RowCount - 2 is the latest existing one; RowCount > 1 therefore means an
        ' earlier month exists.
        Dim Дата As DataRow = DataSet1.tblДата.Rows.Add()
        Dim Выходные() As Byte
        Dim D As Date
        Dim Количество As Integer = 0

        If Grid1.RowCount > 1 Then
            Dim Year As String = Grid1("Год", Grid1.RowCount - 2).Value.ToString
            Select Case Grid1("Месяц", Grid1.RowCount - 2).Value.ToString
                Case НазванияМесяцев(1)
                    Дата("Месяц") = НазванияМесяцев(2)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 2, 1)
                Case НазванияМесяцев(2)
                    Дата("Месяц") = НазванияМесяцев(3)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 3, 1)
                Case НазванияМесяцев(3)
                    Дата("Месяц") = НазванияМесяцев(4)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 4, 1)
                Case НазванияМесяцев(4)
                    Дата("Месяц") = НазванияМесяцев(5)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 5, 1)
                Case НазванияМесяцев(5)
                    Дата("Месяц") = НазванияМесяцев(6)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 6, 1)
                Case НазванияМесяцев(6)
                    Дата("Месяц") = НазванияМесяцев(7)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 7, 1)
                Case НазванияМесяцев(7)
                    Дата("Месяц") = НазванияМесяцев(8)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 8, 1)
                Case НазванияМесяцев(8)
                    Дата("Месяц") = НазванияМесяцев(9)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 9, 1)
                Case НазванияМесяцев(9)
                    Дата("Месяц") = НазванияМесяцев(10)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 10, 1)
                Case НазванияМесяцев(10)
                    Дата("Месяц") = НазванияМесяцев(11)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 11, 1)
                Case НазванияМесяцев(11)
                    Дата("Месяц") = НазванияМесяцев(12)
                    Дата("Год") = Year
                    НачалоМесяца = New Date(Val(Year), 12, 1)
                ' December rolls over to январь: Year is text, and Year + 1 adds numerically, so
                ' "2023" gives 2024.
                Case НазванияМесяцев(12)
                    Дата("Месяц") = НазванияМесяцев(1)
                    Дата("Год") = Year + 1
                    НачалоМесяца = New Date(Val(Year + 1), 1, 1)
            End Select
        Else
            Дата("Месяц") = НазванияМесяцев(Now.Month)
            Дата("Год") = Now.Year.ToString
            НачалоМесяца = Now
        End If

        ' Each Saturday and Sunday is appended to Выходные, which grows by one element each time;
        ' a month starting on a Saturday gives 1, 2, 8, 9 and so on. With no earlier month
        ' НачалоМесяца is Now, and only its year and month are used.
        For День As Integer = 1 To DateTime.DaysInMonth(НачалоМесяца.Year, НачалоМесяца.Month)
            D = New Date(НачалоМесяца.Year, НачалоМесяца.Month, День)
            If D.DayOfWeek = DayOfWeek.Saturday Or D.DayOfWeek = DayOfWeek.Sunday Then
                ReDim Preserve Выходные(Количество)
                Выходные(Количество) = День
                Количество = Количество + 1
            End If
        Next

        Дата("Выходные") = Выходные
        ' The new last row is made current and scrolled to the top so Grid1 shows the month being
        ' set up.
        With Grid1
            .CurrentCell = .Item("Месяц", .RowCount - 1)
            .FirstDisplayedScrollingRowIndex = .CurrentRow.Index
        End With
        ' RowEnter is called directly so Grid2 is rebound and its day columns fit the new month
        ' before НовыйТабель runs with the new ДатаID; the local days-off array is then applied
        ' again after it, and only then is the set saved.
        Grid1_RowEnter(Grid1, New DataGridViewCellEventArgs(0, Grid1.CurrentRow.Index))

        НовыйТабель(Дата("ДатаID"))

        РасставитьВыходные(Выходные)

        mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)

    End Sub

    Private Sub УдалитьМесяцToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УдалитьМесяцToolStripMenuItem.Click, ToolStripButton2.Click
        If MsgBox("Действительно хотите удалить текущий месяц и связанный с ним табель?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' Rows tied to this ДатаID in tblСотрудники are removed first, while Grid1's current
            ' row still holds the ДатаID; the month row is then removed by key.
            mdlMain.УдалитьСвязи(Me.DataSet1.tblСотрудники, "ДатаID", Grid1("ДатаID", Grid1.CurrentRow.Index).Value)
            With Me.DataSet1.tblДата
                .Rows.Remove(.FindByДатаID(Grid1("ДатаID", Grid1.CurrentRow.Index).Value))
            End With
            ' With no months left there is no current row, and Grid2 is not refreshed here.
            If Grid1.CurrentRow IsNot Nothing Then Grid1_RowEnter(Grid1, New DataGridViewCellEventArgs(0, Grid1.CurrentRow.Index))
            mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)
        End If
    End Sub

    Private Sub ДобавитьСотрудникаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДобавитьСотрудникаToolStripMenuItem.Click, ToolStripButton3.Click
        ' The add and edit handlers share the default instance of frmСотрудник and differ only in
        ' the Добавить flag and the caption; ShowDialog keeps this form waiting until the dialog
        ' closes.
        With My.Forms.frmСотрудник
            .Добавить = True
            .Text = "Добавить сотрудника"
            .ShowDialog()
        End With
    End Sub

    Private Sub ИзменитьДанныеСотрудникаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ИзменитьДанныеСотрудникаToolStripMenuItem.Click, ToolStripButton7.Click
        With My.Forms.frmСотрудник
            .Добавить = False
            .Text = "Данные сотрудника"
            .ShowDialog()
        End With
    End Sub

    Private Sub УдалитьСотрудникаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УдалитьСотрудникаToolStripMenuItem.Click, ToolStripButton4.Click
        ' The prompt names the employee from the ФИО cell of Grid2's current row; on Yes the row
        ' is found by СотрудникID and removed, and РасставитьНомера runs before the save.
        If MsgBox("Хотите удалить сотрудника " & Grid2.Item("ФИО", Grid2.CurrentRow.Index).Value.ToString & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            With Me.DataSet1.tblСотрудники
                .Rows.Remove(.FindByСотрудникID(Grid2.Item("СотрудникID", Grid2.CurrentRow.Index).Value))
            End With
            РасставитьНомера()
            mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)
        End If
    End Sub

    Private Sub УстановитьВыходнойToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УстановитьВыходнойToolStripMenuItem.Click, ToolStripButton5.Click
        With Me.Grid2
            ' Light green (192, 255, 192) marks the whole column as a day off; ЗаписатьВыходные
            ' then rebuilds the month's list from these colours.
            .Columns(.CurrentCell.ColumnIndex).DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 192)
            ЗаписатьВыходные()
        End With
        mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)
    End Sub

    Private Sub УстановитьРабочийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УстановитьРабочийToolStripMenuItem.Click, ToolStripButton6.Click
        With Me.Grid2
            ' White clears the mark, and the stored list drops this day once ЗаписатьВыходные
            ' rereads the colours.
            .Columns(.CurrentCell.ColumnIndex).DefaultCellStyle.BackColor = Color.White
            ЗаписатьВыходные()
        End With
        mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)
    End Sub

	''' <summary>
	''' Rebuilds the current month's Выходные field from the column colours: each visible column
	''' from Д1 to Д31 painted (192, 255, 192) adds its day number in order, so green Д6, Д7 and Д13
	''' give {6, 7, 13}. Hidden columns, such as Д31 in a 30-day month, are never stored. With no
	''' green column the array stays Nothing, and that is what gets written.
	''' </summary>
	Private Sub ЗаписатьВыходные()
		Dim Выходные() As Byte = Nothing
		Dim i As Integer = 0

		With Me.Grid2
			For j As Integer = 1 To 31
				If .Columns("Д" & j.ToString).Visible AndAlso .Columns("Д" & j.ToString).DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 192) Then
					ReDim Preserve Выходные(i)
					Выходные(i) = j
					i += 1
				End If
			Next
			Me.DataSet1.tblДата.FindByДатаID(Me.Grid1("ДатаID", Me.Grid1.CurrentRow.Index).Value)("Выходные") = Выходные
		End With
	End Sub

	Private Sub ВыделенныйСотрудникToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВыделенныйСотрудникToolStripMenuItem.Click, ВыделенныйСотрудникToolStripMenuItem1.Click
		Me.Cursor = Cursors.WaitCursor

		' The start day comes from the current column's name, so on Д15 Val(Mid(name, 2)) gives 15
		' and the cycle is rebuilt from day 15 onward for the selected employee only.
		With Me.Grid2
			ВыстроитьСмены(Val(Mid(.Columns(.CurrentCell.ColumnIndex).Name, 2)), .CurrentRow.Index)
			РасставитьЦвета(.CurrentRow.Index)
		End With

		РасчитатьМолоко()
		mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)
		Me.Cursor = Cursors.Default
	End Sub

	''' <summary>
	''' Rebuilds the cycle from day 1 for rows 0 to RowCount - 3, which leaves the last two rows of
	''' Grid2 out, recolours each row, and saves once at the end.
	''' </summary>
	Private Sub ВесьМесяцToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВесьМесяцToolStripMenuItem.Click, ВесьМесяцToolStripMenuItem1.Click
		Dim Счетчик As Integer

		Me.Cursor = Cursors.WaitCursor
		' DoEvents lets the wait cursor show before the loop starts.
		Application.DoEvents()

		With Me.Grid2
			For Счетчик = 0 To .RowCount - 3
				ВыстроитьСмены(1, Счетчик)
				РасставитьЦвета(Счетчик)
			Next
		End With

		РасчитатьМолоко()
		mdlMain.WriteXML(Me.DataSet1, mdlMain.DatabaseName)
		Me.Cursor = Cursors.Default
	End Sub

	''' <summary>
	''' Fills one Grid2 row with a repeating shift sequence taken from Смена. For an ordinary Режим,
	''' the Д days from Start onward continue the cycle from the value already in day Start, and the
	''' s days continue from the value in s1; СледМесяц and s32 get the value that would follow the
	''' last visible day. When Режим is "051", each visible day gets "" if its column is marked
	''' green and "51" otherwise.
	''' </summary>
	Private Sub ВыстроитьСмены(ByVal Start As Integer, ByVal Row As Integer)
		' The cycle order is 1, 5, 2, 3, 4 and then back to 1; i and j are positions in it, and
		' each wraps to 0 after 4.
		Dim Смена() As Byte = {1, 5, 2, 3, 4}
		Dim i As Integer = 0 'позиция в массиве 'Смена'
		Dim j As Integer = 0 'позиция в массиве 'Смена'
		Dim z As Integer
		Dim СменаДня As String
		Dim ПлановаяСмена As String

		With Me.Grid2
			' A blank Режим gives an empty string here and takes the cycle branch.
			If .Item("Режим", Row).Value.ToString <> "051" Then

				СменаДня = .Item("Д" & Start.ToString, Row).Value.ToString
				' The day's value is turned into its position in Смена ("5" is position 1, "2" is
				' position 2); any other text, blank included, starts at position 0, which is "1".
				Select Case СменаДня
					Case "1"
						i = 0
					Case "2"
						i = 2
					Case "3"
						i = 3
					Case "4"
						i = 4
					Case "5"
						i = 1
					Case Else
						i = 0
				End Select

				ПлановаяСмена = .Item("s1", Row).Value.ToString
				' s1 is mapped the same way, so the s columns always restart from day 1 whatever
				' Start is.
				Select Case ПлановаяСмена
					Case "1"
						j = 0
					Case "2"
						j = 2
					Case "3"
						j = 3
					Case "4"
						j = 4
					Case "5"
						j = 1
					Case Else
						j = 0
				End Select

				' Day Start is rewritten with its own value, and hidden days are skipped without
				' moving the cycle. For example, with Start 3 and Д3 "2" in a 30-day month, Д3 to
				' Д7 become 2, 3, 4, 1, 5; after 28 steps i is back at 0, so СледМесяц gets "1".
				For z = Start To 31
					If .Columns("Д" & z.ToString).Visible Then
						.Item("Д" & z.ToString, Row).Value = Смена(i).ToString
						i += 1
						If i > 4 Then i = 0
					End If
				Next

				For z = 1 To 31
					If .Columns("Д" & z.ToString).Visible Then
						.Item("s" & z.ToString, Row).Value = Смена(j).ToString
						j += 1
						If j > 4 Then j = 0
					End If
				Next

				' After the loops, i and j point at the value following the month's last visible
				' day, which carries the cycle into the next month.
				.Item("СледМесяц", Row).Value = Смена(i).ToString
				.Item("s32", Row).Value = Смена(j).ToString
			Else
				' Only day columns from Start onward are set, and marked days get an empty string.
				For z = Start To 31
					If .Columns("Д" & z.ToString).Visible Then
						If .Columns("Д" & z.ToString).DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 192) Then
							.Item("Д" & z.ToString, Row).Value = ""
						Else
							.Item("Д" & z.ToString, Row).Value = "51"
						End If
					End If
				Next

				' The s columns follow the same day colours but always start from day 1.
				For z = 1 To 31
					If .Columns("Д" & z.ToString).Visible Then
						If .Columns("Д" & z.ToString).DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 192) Then
							.Item("s" & z.ToString, Row).Value = ""
						Else
							.Item("s" & z.ToString, Row).Value = "51"
						End If
					End If
				Next

				' The colour of the СледМесяц column itself decides both СледМесяц and s32.
				If .Columns("СледМесяц").DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 192) Then
					.Item("СледМесяц", Row).Value = ""
					.Item("s32", Row).Value = ""
				Else
					.Item("СледМесяц", Row).Value = "51"
					.Item("s32", Row).Value = "51"
				End If
			End If
		End With

	End Sub

    Private Sub ВыходToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВыходToolStripMenuItem.Click
        ' Closing goes through frmТабель_FormClosing, which asks for confirmation first.
        Me.Close()
    End Sub

End Class
