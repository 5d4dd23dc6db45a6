<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmЗначения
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
        Me.ОписаниеLabel = New System.Windows.Forms.Label()
        Me.СLabel = New System.Windows.Forms.Label()
        Me.ДеньС = New System.Windows.Forms.NumericUpDown()
        Me.ПоLabel = New System.Windows.Forms.Label()
        Me.ДеньПо = New System.Windows.Forms.NumericUpDown()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.ОтменаButton = New System.Windows.Forms.Button()
        CType(Me.ДеньС, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ДеньПо, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ОписаниеLabel
        '
        Me.ОписаниеLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ОписаниеLabel.Location = New System.Drawing.Point(12, 12)
        Me.ОписаниеLabel.Name = "ОписаниеLabel"
        Me.ОписаниеLabel.Size = New System.Drawing.Size(236, 20)
        '
        'СLabel
        '
        Me.СLabel.Location = New System.Drawing.Point(12, 46)
        Me.СLabel.Name = "СLabel"
        Me.СLabel.Size = New System.Drawing.Size(40, 20)
        Me.СLabel.Text = "с"
        '
        'ДеньС
        '
        Me.ДеньС.Location = New System.Drawing.Point(52, 44)
        Me.ДеньС.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ДеньС.Name = "ДеньС"
        Me.ДеньС.Size = New System.Drawing.Size(60, 20)
        Me.ДеньС.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ПоLabel
        '
        Me.ПоLabel.Location = New System.Drawing.Point(128, 46)
        Me.ПоLabel.Name = "ПоLabel"
        Me.ПоLabel.Size = New System.Drawing.Size(40, 20)
        Me.ПоLabel.Text = "по"
        '
        'ДеньПо
        '
        Me.ДеньПо.Location = New System.Drawing.Point(168, 44)
        Me.ДеньПо.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ДеньПо.Name = "ДеньПо"
        Me.ДеньПо.Size = New System.Drawing.Size(60, 20)
        Me.ДеньПо.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(92, 84)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.Text = "OK"
        '
        'ОтменаButton
        '
        Me.ОтменаButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ОтменаButton.Location = New System.Drawing.Point(173, 84)
        Me.ОтменаButton.Name = "ОтменаButton"
        Me.ОтменаButton.Size = New System.Drawing.Size(75, 23)
        Me.ОтменаButton.Text = "Отмена"
        '
        'frmЗначения
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ОтменаButton
        Me.ClientSize = New System.Drawing.Size(260, 119)
        Me.Controls.Add(Me.ОписаниеLabel)
        Me.Controls.Add(Me.СLabel)
        Me.Controls.Add(Me.ДеньС)
        Me.Controls.Add(Me.ПоLabel)
        Me.Controls.Add(Me.ДеньПо)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.ОтменаButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmЗначения"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Расставить значения"
        CType(Me.ДеньС, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ДеньПо, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ОписаниеLabel As System.Windows.Forms.Label
    Friend WithEvents СLabel As System.Windows.Forms.Label
    Friend WithEvents ДеньС As System.Windows.Forms.NumericUpDown
    Friend WithEvents ПоLabel As System.Windows.Forms.Label
    Friend WithEvents ДеньПо As System.Windows.Forms.NumericUpDown
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents ОтменаButton As System.Windows.Forms.Button
End Class
