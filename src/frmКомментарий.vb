Public Class frmКомментарий
    Inherits System.Windows.Forms.Form
End Class
