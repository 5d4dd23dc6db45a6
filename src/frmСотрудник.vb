Public Class frmСотрудник
    Inherits System.Windows.Forms.Form
    Public Добавить As Boolean
End Class
