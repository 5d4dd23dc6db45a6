<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmКомментарий
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Текст = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.ОтменаButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Текст
        '
        Me.Текст.Location = New System.Drawing.Point(12, 12)
        Me.Текст.Multiline = True
        Me.Текст.Name = "Текст"
        Me.Текст.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Текст.Size = New System.Drawing.Size(296, 96)
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(152, 118)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.Text = "OK"
        '
        'ОтменаButton
        '
        Me.ОтменаButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ОтменаButton.Location = New System.Drawing.Point(233, 118)
        Me.ОтменаButton.Name = "ОтменаButton"
        Me.ОтменаButton.Size = New System.Drawing.Size(75, 23)
        Me.ОтменаButton.Text = "Отмена"
        '
        'frmКомментарий
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ОтменаButton
        Me.ClientSize = New System.Drawing.Size(320, 153)
        Me.Controls.Add(Me.Текст)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.ОтменаButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmКомментарий"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Комментарий"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Текст As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents ОтменаButton As System.Windows.Forms.Button
End Class
