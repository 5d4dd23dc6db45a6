' Shared steps of the tests: the main window as the program shows it, on a database file of its
' own in the temporary folder, and answers to the questions the program asks.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Стенд

    ''' <summary>
    ''' Shows the program's own frmТабель (the default instance that its dialogs work with) on the
    ''' given database file, or on a new empty one.
    ''' </summary>
    Function ОткрытьТабель(Optional База As String = Nothing) As frmТабель
        mdlMain.DatabaseName = If(База, Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml"))
        Dim Форма As frmТабель = Global.Employees_database.My.MyProject.Forms.frmТабель
        Форма.Show()
        Application.DoEvents()
        Return Форма
    End Function

    ''' <summary>Closes the main window without its question.</summary>
    Sub ЗакрытьТабель()
        Global.Employees_database.My.MyProject.Forms.frmТабель = Nothing
        Application.DoEvents()
    End Sub

    ''' <summary>Runs Действие on the form of type T as soon as it is shown (a dialog or a message box).</summary>
    Sub КогдаОткроется(Of T As Form)(Действие As Action(Of T))
        Dim Таймер As New Timer With {.Interval = 50}
        AddHandler Таймер.Tick,
            Sub()
                For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                    Dim Окно As Form = Application.OpenForms(i)
                    If TypeOf Окно Is T AndAlso Окно.Visible Then
                        Таймер.Stop()
                        Таймер.Dispose()
                        Действие(CType(Окно, T))
                        Return
                    End If
                Next
            End Sub
        Таймер.Start()
    End Sub

    ''' <summary>Answers the next message box with its button Кнопка (the text "Yes" or "No").</summary>
    Sub Ответить(Кнопка As String)
        КогдаОткроется(Of Form)(
            Sub(Окно)
                Окно.Controls.OfType(Of Button).First(Function(b) b.Text = Кнопка).PerformClick()
            End Sub)
    End Sub

    ''' <summary>What Database.xml holds now.</summary>
    Function Сохранено() As DataSet1
        Dim Данные As New DataSet1
        Данные.ReadXml(mdlMain.DatabaseName)
        Return Данные
    End Function

    ''' <summary>Adds an employee to the month of Grid1's current row, above its two closing rows.</summary>
    Function ДобавитьСотрудника(Форма As frmТабель, ФИО As String, Режим As String) As DataSet1.tblСотрудникиRow
        With Форма.DataSet1.tblСотрудники
            Dim Строка As DataSet1.tblСотрудникиRow = .NewRow()
            Строка("ДатаID") = Форма.Grid1("ДатаID", Форма.Grid1.CurrentRow.Index).Value
            Строка("ФИО") = ФИО
            Строка("Режим") = Режим
            .Rows.InsertAt(Строка, .Rows.Count - 2)
            Return Строка
        End With
    End Function

    ''' <summary>
    ''' Makes январь 2024 (31 days; days off 6, 7, 13, 14, 20, 21, 27, 28) the current month through
    ''' New month after a декабрь 2023 holding one employee "С1", "С2"… per mode.
    ''' </summary>
    Sub Январь2024(Форма As frmТабель, ParamArray Режимы As String())
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
        Форма.DataSet1.tblДата.Rows(0)("Месяц") = "декабрь"
        Форма.DataSet1.tblДата.Rows(0)("Год") = "2023"
        For i As Integer = 0 To Режимы.Length - 1
            ДобавитьСотрудника(Форма, "С" & (i + 1), Режимы(i))
        Next
        Форма.НовыйМесяцToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks Пункт once the window's Timer1 has enabled it for the current cell, as a user sees
    ''' it (a disabled item ignores PerformClick); Ответ, where given, answers the question it asks.
    ''' </summary>
    Sub Нажать(Пункт As ToolStripMenuItem, Optional Ответ As String = Nothing)
        Dim Срок As Date = Now.AddSeconds(2)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop Until Пункт.Enabled Or Now > Срок
        If Ответ IsNot Nothing Then Ответить(Ответ)
        Пункт.PerformClick()
    End Sub
End Module
