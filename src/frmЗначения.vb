Public Class frmЗначения
    Inherits System.Windows.Forms.Form
    Public Значение As String
    Public Описание As String
End Class
