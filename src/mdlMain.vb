' Shared helpers for a Windows Forms data program: the XML data file path, double buffering, color
' shifting, JPEG image bytes, blank-value checks, DataSet load and save, grid and table searches,
' and a launch counter. WriteXML and ReadXML catch every error, show a message box and return
' False, so callers only check the result. ReadXML clears the DataSet before loading, so a load
' replaces the data rather than merging into it. Protection reads, advances and rewrites a counter
' file on each call.
Imports System.IO

Module mdlMain
    ''' <summary>
    ''' The data file sits beside the executable.
    ''' </summary>
    Public DatabaseName As String = Application.StartupPath & "\Database.xml"

    Public Sub SetDoubleBuffered(ByVal control As Control)
        ' DoubleBuffered is protected on Control, so it can only be set through reflection with
        ' NonPublic binding.
        GetType(Control).InvokeMember("DoubleBuffered", Reflection.BindingFlags.SetProperty Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, control, New Object() {True})
    End Sub

    ''' <summary>
    ''' OldColor is late-bound, and the result drops alpha. Example: (250,10,100) with value 20
    ''' gives (255,30,120) after clamping.
    ''' </summary>
    Public Function SetBrightness(OldColor As Object, ByVal value As Short) As Color
        Dim newR, newG, newB As Integer
        With OldColor
            newR = CInt(.R) + value
            newG = CInt(.G) + value
            newB = CInt(.B) + value
            If newR > 255 Then newR = 255
            If newG > 255 Then newG = 255
            If newB > 255 Then newB = 255
            If newR < 0 Then newR = 0
            If newG < 0 Then newG = 0
            If newB < 0 Then newB = 0
            Return Color.FromArgb(newR, newG, newB)
        End With
    End Function

    Public Function ImageToBytes(Img As Bitmap) As Byte()
        ' Преобразовывает рисунок в массив байт
        Dim Str As New MemoryStream
        ' JPEG is lossy, so BytesToImage will not give back the exact pixels.
        Img.Save(Str, Imaging.ImageFormat.Jpeg)
        Dim buf As Byte() = Str.ToArray
        Str.Close()
        Return buf
    End Function

    Public Function BytesToImage(Bytes As Byte()) As Bitmap
        ' Преобразовывает массив байт в рисунок
        If Bytes Is Nothing Then
            Return Nothing
        End If
        Dim Str As New MemoryStream(Bytes)
        ' The stream is left open because Image.FromStream needs it for as long as the image
        ' lives.
        Return Image.FromStream(Str)
    End Function

    Public Function ПустоеЗначение(S As Object) As Boolean
        ' Проверяет текстовое поле на пустоту
        Dim result As String = ""
        Dim ch As Char

        ' Only spaces, line feeds and carriage returns count as empty. A tab makes the value
        ' non-empty.
        If S Is Nothing Or S Is DBNull.Value Then Return True
        For i As Integer = 1 To Len(S.ToString)
            ch = CChar(Mid(S.ToString, i, 1))
            If ch <> " "c And ch <> ControlChars.Lf And ch <> ControlChars.Cr Then
                result &= ch
            End If
        Next
        Return result = ""
    End Function

    Public Function WriteXML(DS As DataSet, FileName As String) As Boolean
        On Error GoTo ErrHand
        DS.WriteXml(FileName)
        Return True
ErrHand:
        MsgBox("Ошибка при сохранении данных! Возможно диск защищен " &
               "от записи или у вас нет прав доступа.", MsgBoxStyle.Exclamation, My.Application.Info.Description)
        Return False
    End Function

    Public Function ReadXML(DS As DataSet, FileName As String) As Boolean
        On Error GoTo ErrHand
        ' A missing file leaves an empty DataSet and still returns True.
        DS.Clear()
        If System.IO.File.Exists(FileName) Then DS.ReadXml(FileName)
        Return True
ErrHand:
        MsgBox("Ошибка при загрузке данных! Возможно файл поврежден " &
               "или у вас нет прав доступа.", MsgBoxStyle.Exclamation, My.Application.Info.Description)
        Return False
    End Function

    Public Function НайтиСтрокуТаблицы(Grid As DataGridView, ColumnName As String, Value As Object) As Integer
        With Grid
            For i As Integer = 0 To .RowCount - 1
                ' The comparison is late-bound. The result is the first matching row, or -1.
                If .Item(ColumnName, i).Value = Value Then Return i
            Next
        End With
        Return -1
    End Function

    Public Function ПерваяВидимаяКолонка(G As DataGridView) As Integer
        With G
            For i As Integer = 0 To .ColumnCount - 1
                If .Columns(i).Visible Then Return i
            Next
        End With
        Return -1
    End Function

    Public Sub УдалитьСвязи(Table As DataTable, Column As String, Key As Object)
        ' Процедура для удаления подчиненных строк связанной таблицы
        Dim L As Integer = 0
        With Table
            While L < .Rows.Count
                ' L advances only when a row is kept, because Remove shifts the next row down into
                ' index L.
                If .Rows(L).Item(Column) = Key Then .Rows.Remove(.Rows(L)) Else L += 1
            End While
        End With
    End Sub

    Public Function УдалитьПробелы(S As String) As String
        Dim result As String = ""
        Dim ch As Char

        For i As Integer = 0 To S.Length - 1
            ch = S.Chars(i)
            ' Only the space character is removed. Tabs and line breaks stay.
            If ch <> " "c Then result &= ch
        Next
        Return result
    End Function

    Public Function Protection() As String
        Dim FileName As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\System.ini"
        Dim ReadStr As String = "1"
        Dim WriteStr As String
        Dim SecondInt As Byte = 0

        FileOpen(1, FileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 1)
        ' An empty or new file gets a one-byte starting record, so the Input call below has
        ' something to read.
        If LOF(1) < 1 Then
            FilePut(1, CByte(49), -1)
        End If
        FileClose(1)

        FileOpen(1, FileName, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
        Input(1, ReadStr)
        FileClose(1)

        ' When the stored count reaches 51, a message is shown and End stops the application at
        ' once.
        If ReadStr = "51" Then
            MsgBox(vbCrLf & "Колличество тестовых запусков программы исчерпано.      " &
                   vbCrLf & vbCrLf & vbCrLf &
                   "Обратитесь к разработчику:" & vbCrLf & vbCrLf & vbTab &
                   "E-Mail:" & vbTab & "support@galvotor.example" & vbCrLf & vbTab &
                   "ICQ:" & vbTab & "123-456-789" & vbCrLf & vbTab &
                   "Scype:" & vbTab & "galvotor.support", MsgBoxStyle.Information)
            End
        End If

        ' The value read is returned and the next value is written. Example: "7" is returned and
        ' "8" is stored.
        WriteStr = ReadStr
        SecondInt = CByte(Val(ReadStr) + 1)
        ' Str puts a leading space before positive numbers, and Mid from position 2 removes it.
        ReadStr = Mid(Str(SecondInt), 2)
        FileOpen(1, FileName, OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        Print(1, ReadStr)
        FileClose(1)

        Return WriteStr
    End Function
End Module
