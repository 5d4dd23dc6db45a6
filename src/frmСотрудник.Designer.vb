<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmСотрудник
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
        Me.ФИОLabel = New System.Windows.Forms.Label()
        Me.ФИОTextBox = New System.Windows.Forms.TextBox()
        Me.ТабельныйНомерLabel = New System.Windows.Forms.Label()
        Me.ТабельныйНомерTextBox = New System.Windows.Forms.TextBox()
        Me.РежимLabel = New System.Windows.Forms.Label()
        Me.РежимTextBox = New System.Windows.Forms.TextBox()
        Me.ДатаРожденияLabel = New System.Windows.Forms.Label()
        Me.ДатаРожденияPicker = New System.Windows.Forms.DateTimePicker()
        Me.ДатаПриемаLabel = New System.Windows.Forms.Label()
        Me.ДатаПриемаPicker = New System.Windows.Forms.DateTimePicker()
        Me.ДанныеLabel = New System.Windows.Forms.Label()
        Me.ДанныеTextBox = New System.Windows.Forms.TextBox()
        Me.ФотоPictureBox = New System.Windows.Forms.PictureBox()
        Me.ФотоButton = New System.Windows.Forms.Button()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.ОтменаButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.ФотоPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ФИОLabel
        '
        Me.ФИОLabel.Location = New System.Drawing.Point(12, 15)
        Me.ФИОLabel.Name = "ФИОLabel"
        Me.ФИОLabel.Size = New System.Drawing.Size(103, 20)
        Me.ФИОLabel.Text = "Ф.И.О.:"
        '
        'ФИОTextBox
        '
        Me.ФИОTextBox.Location = New System.Drawing.Point(118, 12)
        Me.ФИОTextBox.Name = "ФИОTextBox"
        Me.ФИОTextBox.Size = New System.Drawing.Size(212, 20)
        Me.ФИОTextBox.TabIndex = 0
        '
        'ТабельныйНомерLabel
        '
        Me.ТабельныйНомерLabel.Location = New System.Drawing.Point(12, 43)
        Me.ТабельныйНомерLabel.Name = "ТабельныйНомерLabel"
        Me.ТабельныйНомерLabel.Size = New System.Drawing.Size(103, 20)
        Me.ТабельныйНомерLabel.Text = "Табельный номер:"
        '
        'ТабельныйНомерTextBox
        '
        Me.ТабельныйНомерTextBox.Location = New System.Drawing.Point(118, 40)
        Me.ТабельныйНомерTextBox.Name = "ТабельныйНомерTextBox"
        Me.ТабельныйНомерTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ТабельныйНомерTextBox.TabIndex = 1
        '
        'РежимLabel
        '
        Me.РежимLabel.Location = New System.Drawing.Point(12, 71)
        Me.РежимLabel.Name = "РежимLabel"
        Me.РежимLabel.Size = New System.Drawing.Size(103, 20)
        Me.РежимLabel.Text = "Режим:"
        '
        'РежимTextBox
        '
        Me.РежимTextBox.Location = New System.Drawing.Point(118, 68)
        Me.РежимTextBox.Name = "РежимTextBox"
        Me.РежимTextBox.Size = New System.Drawing.Size(120, 20)
        Me.РежимTextBox.TabIndex = 2
        '
        'ДатаРожденияLabel
        '
        Me.ДатаРожденияLabel.Location = New System.Drawing.Point(12, 99)
        Me.ДатаРожденияLabel.Name = "ДатаРожденияLabel"
        Me.ДатаРожденияLabel.Size = New System.Drawing.Size(103, 20)
        Me.ДатаРожденияLabel.Text = "Дата рождения:"
        '
        'ДатаРожденияPicker
        '
        Me.ДатаРожденияPicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.ДатаРожденияPicker.Location = New System.Drawing.Point(118, 96)
        Me.ДатаРожденияPicker.Name = "ДатаРожденияPicker"
        Me.ДатаРожденияPicker.ShowCheckBox = True
        Me.ДатаРожденияPicker.Size = New System.Drawing.Size(120, 20)
        Me.ДатаРожденияPicker.TabIndex = 3
        '
        'ДатаПриемаLabel
        '
        Me.ДатаПриемаLabel.Location = New System.Drawing.Point(12, 127)
        Me.ДатаПриемаLabel.Name = "ДатаПриемаLabel"
        Me.ДатаПриемаLabel.Size = New System.Drawing.Size(103, 20)
        Me.ДатаПриемаLabel.Text = "Дата приёма:"
        '
        'ДатаПриемаPicker
        '
        Me.ДатаПриемаPicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.ДатаПриемаPicker.Location = New System.Drawing.Point(118, 124)
        Me.ДатаПриемаPicker.Name = "ДатаПриемаPicker"
        Me.ДатаПриемаPicker.ShowCheckBox = True
        Me.ДатаПриемаPicker.Size = New System.Drawing.Size(120, 20)
        Me.ДатаПриемаPicker.TabIndex = 4
        '
        'ДанныеLabel
        '
        Me.ДанныеLabel.Location = New System.Drawing.Point(12, 155)
        Me.ДанныеLabel.Name = "ДанныеLabel"
        Me.ДанныеLabel.Size = New System.Drawing.Size(103, 20)
        Me.ДанныеLabel.Text = "Данные:"
        '
        'ДанныеTextBox
        '
        Me.ДанныеTextBox.AcceptsReturn = True
        Me.ДанныеTextBox.Location = New System.Drawing.Point(118, 152)
        Me.ДанныеTextBox.Multiline = True
        Me.ДанныеTextBox.Name = "ДанныеTextBox"
        Me.ДанныеTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ДанныеTextBox.Size = New System.Drawing.Size(212, 80)
        Me.ДанныеTextBox.TabIndex = 5
        '
        'ФотоPictureBox
        '
        Me.ФотоPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ФотоPictureBox.Location = New System.Drawing.Point(340, 12)
        Me.ФотоPictureBox.Name = "ФотоPictureBox"
        Me.ФотоPictureBox.Size = New System.Drawing.Size(148, 191)
        Me.ФотоPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'ФотоButton
        '
        Me.ФотоButton.Location = New System.Drawing.Point(340, 209)
        Me.ФотоButton.Name = "ФотоButton"
        Me.ФотоButton.Size = New System.Drawing.Size(148, 23)
        Me.ФотоButton.TabIndex = 6
        Me.ФотоButton.Text = "Выбрать фото..."
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(332, 250)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 7
        Me.OKButton.Text = "OK"
        '
        'ОтменаButton
        '
        Me.ОтменаButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ОтменаButton.Location = New System.Drawing.Point(413, 250)
        Me.ОтменаButton.Name = "ОтменаButton"
        Me.ОтменаButton.Size = New System.Drawing.Size(75, 23)
        Me.ОтменаButton.TabIndex = 8
        Me.ОтменаButton.Text = "Отмена"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Рисунки|*.bmp;*.jpg;*.jpeg;*.png;*.gif|Все файлы|*.*"
        Me.OpenFileDialog1.Title = "Фото сотрудника"
        '
        'frmСотрудник
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ОтменаButton
        Me.ClientSize = New System.Drawing.Size(500, 285)
        Me.Controls.Add(Me.ФИОLabel)
        Me.Controls.Add(Me.ФИОTextBox)
        Me.Controls.Add(Me.ТабельныйНомерLabel)
        Me.Controls.Add(Me.ТабельныйНомерTextBox)
        Me.Controls.Add(Me.РежимLabel)
        Me.Controls.Add(Me.РежимTextBox)
        Me.Controls.Add(Me.ДатаРожденияLabel)
        Me.Controls.Add(Me.ДатаРожденияPicker)
        Me.Controls.Add(Me.ДатаПриемаLabel)
        Me.Controls.Add(Me.ДатаПриемаPicker)
        Me.Controls.Add(Me.ДанныеLabel)
        Me.Controls.Add(Me.ДанныеTextBox)
        Me.Controls.Add(Me.ФотоPictureBox)
        Me.Controls.Add(Me.ФотоButton)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.ОтменаButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmСотрудник"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Данные сотрудника"
        CType(Me.ФотоPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ФИОLabel As System.Windows.Forms.Label
    Friend WithEvents ФИОTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ТабельныйНомерLabel As System.Windows.Forms.Label
    Friend WithEvents ТабельныйНомерTextBox As System.Windows.Forms.TextBox
    Friend WithEvents РежимLabel As System.Windows.Forms.Label
    Friend WithEvents РежимTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ДатаРожденияLabel As System.Windows.Forms.Label
    Friend WithEvents ДатаРожденияPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ДатаПриемаLabel As System.Windows.Forms.Label
    Friend WithEvents ДатаПриемаPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ДанныеLabel As System.Windows.Forms.Label
    Friend WithEvents ДанныеTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ФотоPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ФотоButton As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents ОтменаButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
