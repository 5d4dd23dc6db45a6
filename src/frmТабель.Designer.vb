Partial Public Class frmТабель
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmТабель))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.СотрудникLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Comment = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ДанныеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.НовыйМесяцToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.УдалитьМесяцToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ДобавитьСотрудникаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИзменитьДанныеСотрудникаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.УдалитьСотрудникаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РасставитьСменыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВыделенныйСотрудникToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ВесьМесяцToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.УстановитьВыходнойToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.УстановитьРабочийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РасставитьЗначенияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ББольничныйToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ДонДонорскийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтОтпускToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.УчУченическийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КомментарийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.УстановитьЦветДняToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ЭкспортВФайлExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ВыходToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОПрограммеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.ДатаID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Месяц = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Год = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Выходные = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblДатаBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Employees_database.DataSet1()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Grid2 = New System.Windows.Forms.DataGridView()
        Me.СотрудникID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ДатаIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.НомерЗаписи = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Номер = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ДатаРождения = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ДатаПриема = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ФИО = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ТабельныйНомер = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Данные = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Режим = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Д31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.СледМесяц = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ИтогоМолоко = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblДатаtblСотрудникиBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mLabel = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ВыделенныйСотрудникToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ВесьМесяцToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ББольничныйToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ДонДонорскийToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОтОтпускToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.УчУченическийToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblДатаBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblДатаtblСотрудникиBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.СотрудникLabel, Me.ToolStripStatusLabel2, Me.Comment})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 539)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(944, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(141, 17)
        Me.ToolStripStatusLabel1.Text = " Выделенный сотрудник"
        '
        'СотрудникLabel
        '
        Me.СотрудникLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.СотрудникLabel.Name = "СотрудникLabel"
        Me.СотрудникLabel.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(87, 17)
        Me.ToolStripStatusLabel2.Text = " Комментарий"
        '
        'Comment
        '
        Me.Comment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Comment.Name = "Comment"
        Me.Comment.Size = New System.Drawing.Size(0, 17)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ДанныеToolStripMenuItem, Me.ОПрограммеToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(944, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ДанныеToolStripMenuItem
        '
        Me.ДанныеToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.НовыйМесяцToolStripMenuItem, Me.УдалитьМесяцToolStripMenuItem, Me.ToolStripSeparator1, Me.ДобавитьСотрудникаToolStripMenuItem, Me.ИзменитьДанныеСотрудникаToolStripMenuItem, Me.УдалитьСотрудникаToolStripMenuItem, Me.РасставитьСменыToolStripMenuItem, Me.ToolStripSeparator2, Me.УстановитьВыходнойToolStripMenuItem, Me.УстановитьРабочийToolStripMenuItem, Me.РасставитьЗначенияToolStripMenuItem, Me.КомментарийToolStripMenuItem, Me.УстановитьЦветДняToolStripMenuItem, Me.ToolStripSeparator3, Me.ЭкспортВФайлExcelToolStripMenuItem, Me.ToolStripSeparator9, Me.ВыходToolStripMenuItem})
        Me.ДанныеToolStripMenuItem.Image = CType(resources.GetObject("ДанныеToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ДанныеToolStripMenuItem.Name = "ДанныеToolStripMenuItem"
        Me.ДанныеToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.ДанныеToolStripMenuItem.Text = "&Данные"
        '
        'НовыйМесяцToolStripMenuItem
        '
        Me.НовыйМесяцToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.НовыйМесяцToolStripMenuItem.Image = My.Resources.Images.Добавить
        Me.НовыйМесяцToolStripMenuItem.Name = "НовыйМесяцToolStripMenuItem"
        Me.НовыйМесяцToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.НовыйМесяцToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.НовыйМесяцToolStripMenuItem.Text = "Новый месяц"
        '
        'УдалитьМесяцToolStripMenuItem
        '
        Me.УдалитьМесяцToolStripMenuItem.Image = My.Resources.Images.Удалить
        Me.УдалитьМесяцToolStripMenuItem.Name = "УдалитьМесяцToolStripMenuItem"
        Me.УдалитьМесяцToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.УдалитьМесяцToolStripMenuItem.Text = "Удалить месяц"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(289, 6)
        '
        'ДобавитьСотрудникаToolStripMenuItem
        '
        Me.ДобавитьСотрудникаToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ДобавитьСотрудникаToolStripMenuItem.Image = My.Resources.Images.add_user
        Me.ДобавитьСотрудникаToolStripMenuItem.Name = "ДобавитьСотрудникаToolStripMenuItem"
        Me.ДобавитьСотрудникаToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ДобавитьСотрудникаToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ДобавитьСотрудникаToolStripMenuItem.Text = "Добавить нового сотрудника"
        '
        'ИзменитьДанныеСотрудникаToolStripMenuItem
        '
        Me.ИзменитьДанныеСотрудникаToolStripMenuItem.Image = My.Resources.Images.Прейскурант
        Me.ИзменитьДанныеСотрудникаToolStripMenuItem.Name = "ИзменитьДанныеСотрудникаToolStripMenuItem"
        Me.ИзменитьДанныеСотрудникаToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ИзменитьДанныеСотрудникаToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ИзменитьДанныеСотрудникаToolStripMenuItem.Text = "Просмотреть данные сотрудника"
        '
        'УдалитьСотрудникаToolStripMenuItem
        '
        Me.УдалитьСотрудникаToolStripMenuItem.Image = My.Resources.Images.delete_user
        Me.УдалитьСотрудникаToolStripMenuItem.Name = "УдалитьСотрудникаToolStripMenuItem"
        Me.УдалитьСотрудникаToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.УдалитьСотрудникаToolStripMenuItem.Text = "Удалить сотрудника"
        '
        'РасставитьСменыToolStripMenuItem
        '
        Me.РасставитьСменыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВыделенныйСотрудникToolStripMenuItem, Me.ToolStripSeparator5, Me.ВесьМесяцToolStripMenuItem})
        Me.РасставитьСменыToolStripMenuItem.Image = My.Resources.Images.Пользователи
        Me.РасставитьСменыToolStripMenuItem.Name = "РасставитьСменыToolStripMenuItem"
        Me.РасставитьСменыToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.РасставитьСменыToolStripMenuItem.Text = "Расставить смены..."
        '
        'ВыделенныйСотрудникToolStripMenuItem
        '
        Me.ВыделенныйСотрудникToolStripMenuItem.Image = My.Resources.Images.Один
        Me.ВыделенныйСотрудникToolStripMenuItem.Name = "ВыделенныйСотрудникToolStripMenuItem"
        Me.ВыделенныйСотрудникToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ВыделенныйСотрудникToolStripMenuItem.Text = "Выделенный сотрудник"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(202, 6)
        '
        'ВесьМесяцToolStripMenuItem
        '
        Me.ВесьМесяцToolStripMenuItem.Image = My.Resources.Images.Обновить4
        Me.ВесьМесяцToolStripMenuItem.Name = "ВесьМесяцToolStripMenuItem"
        Me.ВесьМесяцToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ВесьМесяцToolStripMenuItem.Text = "Весь месяц"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(289, 6)
        '
        'УстановитьВыходнойToolStripMenuItem
        '
        Me.УстановитьВыходнойToolStripMenuItem.Image = My.Resources.Images.stock_weather_sunny
        Me.УстановитьВыходнойToolStripMenuItem.Name = "УстановитьВыходнойToolStripMenuItem"
        Me.УстановитьВыходнойToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+В (рус)"
        Me.УстановитьВыходнойToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.УстановитьВыходнойToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.УстановитьВыходнойToolStripMenuItem.Text = "Установить выходной день"
        '
        'УстановитьРабочийToolStripMenuItem
        '
        Me.УстановитьРабочийToolStripMenuItem.Image = My.Resources.Images.ЗаказНаряд
        Me.УстановитьРабочийToolStripMenuItem.Name = "УстановитьРабочийToolStripMenuItem"
        Me.УстановитьРабочийToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Р (рус)"
        Me.УстановитьРабочийToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.УстановитьРабочийToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.УстановитьРабочийToolStripMenuItem.Text = "Установить рабочий день"
        '
        'РасставитьЗначенияToolStripMenuItem
        '
        Me.РасставитьЗначенияToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ББольничныйToolStripMenuItem, Me.ДонДонорскийToolStripMenuItem, Me.ОтОтпускToolStripMenuItem, Me.УчУченическийToolStripMenuItem})
        Me.РасставитьЗначенияToolStripMenuItem.Image = My.Resources.Images.old_openofficeorg_calc
        Me.РасставитьЗначенияToolStripMenuItem.Name = "РасставитьЗначенияToolStripMenuItem"
        Me.РасставитьЗначенияToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.РасставитьЗначенияToolStripMenuItem.Text = "Выставить значения"
        '
        'ББольничныйToolStripMenuItem
        '
        Me.ББольничныйToolStripMenuItem.Name = "ББольничныйToolStripMenuItem"
        Me.ББольничныйToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.ББольничныйToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ББольничныйToolStripMenuItem.Text = "Б - больничный"
        '
        'ДонДонорскийToolStripMenuItem
        '
        Me.ДонДонорскийToolStripMenuItem.Name = "ДонДонорскийToolStripMenuItem"
        Me.ДонДонорскийToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.ДонДонорскийToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ДонДонорскийToolStripMenuItem.Text = "Дон - донорский"
        '
        'ОтОтпускToolStripMenuItem
        '
        Me.ОтОтпускToolStripMenuItem.Name = "ОтОтпускToolStripMenuItem"
        Me.ОтОтпускToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.ОтОтпускToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ОтОтпускToolStripMenuItem.Text = "От - отпуск"
        '
        'УчУченическийToolStripMenuItem
        '
        Me.УчУченическийToolStripMenuItem.Name = "УчУченическийToolStripMenuItem"
        Me.УчУченическийToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.УчУченическийToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.УчУченическийToolStripMenuItem.Text = "Уч - ученический"
        '
        'КомментарийToolStripMenuItem
        '
        Me.КомментарийToolStripMenuItem.Image = My.Resources.Images.Комментарий
        Me.КомментарийToolStripMenuItem.Name = "КомментарийToolStripMenuItem"
        Me.КомментарийToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.КомментарийToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.КомментарийToolStripMenuItem.Text = "Комментарий дня"
        '
        'УстановитьЦветДняToolStripMenuItem
        '
        Me.УстановитьЦветДняToolStripMenuItem.Enabled = False
        Me.УстановитьЦветДняToolStripMenuItem.Image = My.Resources.Images.color_table_1
        Me.УстановитьЦветДняToolStripMenuItem.Name = "УстановитьЦветДняToolStripMenuItem"
        Me.УстановитьЦветДняToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Ц"
        Me.УстановитьЦветДняToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.УстановитьЦветДняToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.УстановитьЦветДняToolStripMenuItem.Text = "Установить цвет дня"
        Me.УстановитьЦветДняToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(289, 6)
        '
        'ЭкспортВФайлExcelToolStripMenuItem
        '
        Me.ЭкспортВФайлExcelToolStripMenuItem.Image = My.Resources.Images.Excel1
        Me.ЭкспортВФайлExcelToolStripMenuItem.Name = "ЭкспортВФайлExcelToolStripMenuItem"
        Me.ЭкспортВФайлExcelToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.ЭкспортВФайлExcelToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ЭкспортВФайлExcelToolStripMenuItem.Text = "Экспорт в файл Excel..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(289, 6)
        '
        'ВыходToolStripMenuItem
        '
        Me.ВыходToolStripMenuItem.Name = "ВыходToolStripMenuItem"
        Me.ВыходToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ВыходToolStripMenuItem.Text = "Выход"
        '
        'ОПрограммеToolStripMenuItem
        '
        Me.ОПрограммеToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ОПрограммеToolStripMenuItem.Image = CType(resources.GetObject("ОПрограммеToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ОПрограммеToolStripMenuItem.Name = "ОПрограммеToolStripMenuItem"
        Me.ОПрограммеToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.ОПрограммеToolStripMenuItem.Text = "О программе"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Grid1)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 515)
        Me.Panel1.TabIndex = 2
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid1.AutoGenerateColumns = False
        Me.Grid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ДатаID, Me.Месяц, Me.Год, Me.Выходные})
        Me.Grid1.DataSource = Me.TblДатаBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.Location = New System.Drawing.Point(0, 31)
        Me.Grid1.MultiSelect = False
        Me.Grid1.Name = "Grid1"
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Grid1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.Size = New System.Drawing.Size(136, 484)
        Me.Grid1.TabIndex = 2
        '
        'ДатаID
        '
        Me.ДатаID.DataPropertyName = "ДатаID"
        Me.ДатаID.HeaderText = "ДатаID"
        Me.ДатаID.Name = "ДатаID"
        Me.ДатаID.ReadOnly = True
        Me.ДатаID.Visible = False
        '
        'Месяц
        '
        Me.Месяц.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Месяц.DataPropertyName = "Месяц"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Месяц.DefaultCellStyle = DataGridViewCellStyle3
        Me.Месяц.HeaderText = "Месяц"
        Me.Месяц.Name = "Месяц"
        Me.Месяц.ReadOnly = True
        Me.Месяц.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Месяц.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Месяц.Width = 46
        '
        'Год
        '
        Me.Год.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Год.DataPropertyName = "Год"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Год.DefaultCellStyle = DataGridViewCellStyle4
        Me.Год.HeaderText = "Год"
        Me.Год.Name = "Год"
        Me.Год.ReadOnly = True
        Me.Год.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Год.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Выходные
        '
        Me.Выходные.DataPropertyName = "Выходные"
        Me.Выходные.HeaderText = "Выходные"
        Me.Выходные.Name = "Выходные"
        Me.Выходные.ReadOnly = True
        Me.Выходные.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Выходные.Visible = False
        '
        'TblДатаBindingSource
        '
        Me.TblДатаBindingSource.DataMember = "tblДата"
        Me.TblДатаBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(136, 31)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripButton1.Image = My.Resources.Images.Добавить
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(73, 28)
        Me.ToolStripButton1.Text = "Новый"
        Me.ToolStripButton1.ToolTipText = "Новый месяц"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Images.Удалить
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(28, 28)
        Me.ToolStripButton2.Text = "Удалить"
        Me.ToolStripButton2.ToolTipText = "Удалить выделенный месяц и табель связанный с ним"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Grid2)
        Me.Panel2.Controls.Add(Me.mLabel)
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(136, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(808, 515)
        Me.Panel2.TabIndex = 3
        '
        'Grid2
        '
        Me.Grid2.AllowUserToAddRows = False
        Me.Grid2.AllowUserToDeleteRows = False
        Me.Grid2.AutoGenerateColumns = False
        Me.Grid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.Grid2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Grid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.СотрудникID, Me.ДатаIDDataGridViewTextBoxColumn, Me.НомерЗаписи, Me.Номер, Me.ДатаРождения, Me.ДатаПриема, Me.ФИО, Me.ТабельныйНомер, Me.Данные, Me.Режим, Me.Д1, Me.Д2, Me.Д3, Me.Д4, Me.Д5, Me.Д6, Me.Д7, Me.Д8, Me.Д9, Me.Д10, Me.Д11, Me.Д12, Me.Д13, Me.Д14, Me.Д15, Me.Д16, Me.Д17, Me.Д18, Me.Д19, Me.Д20, Me.Д21, Me.Д22, Me.Д23, Me.Д24, Me.Д25, Me.Д26, Me.Д27, Me.Д28, Me.Д29, Me.Д30, Me.Д31, Me.СледМесяц, Me.ИтогоМолоко, Me.c1, Me.c2, Me.c3, Me.c4, Me.c5, Me.c6, Me.c7, Me.c8, Me.c9, Me.c10, Me.c11, Me.c12, Me.c13, Me.c14, Me.c15, Me.c16, Me.c17, Me.c18, Me.c19, Me.c20, Me.c21, Me.c22, Me.c23, Me.c24, Me.c25, Me.c26, Me.c27, Me.c28, Me.c29, Me.c30, Me.c31, Me.s1, Me.s2, Me.s3, Me.s4, Me.s5, Me.s6, Me.s7, Me.s8, Me.s9, Me.s10, Me.s11, Me.s12, Me.s13, Me.s14, Me.s15, Me.s16, Me.s17, Me.s18, Me.s19, Me.s20, Me.s21, Me.s22, Me.s23, Me.s24, Me.s25, Me.s26, Me.s27, Me.s28, Me.s29, Me.s30, Me.s31, Me.s32})
        Me.Grid2.DataSource = Me.TblДатаtblСотрудникиBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Location = New System.Drawing.Point(0, 51)
        Me.Grid2.MultiSelect = False
        Me.Grid2.Name = "Grid2"
        Me.Grid2.RowHeadersVisible = False
        Me.Grid2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Grid2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid2.Size = New System.Drawing.Size(808, 464)
        Me.Grid2.TabIndex = 3
        '
        'СотрудникID
        '
        Me.СотрудникID.DataPropertyName = "СотрудникID"
        Me.СотрудникID.Frozen = True
        Me.СотрудникID.HeaderText = "СотрудникID"
        Me.СотрудникID.Name = "СотрудникID"
        Me.СотрудникID.ReadOnly = True
        Me.СотрудникID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.СотрудникID.Visible = False
        Me.СотрудникID.Width = 77
        '
        'ДатаIDDataGridViewTextBoxColumn
        '
        Me.ДатаIDDataGridViewTextBoxColumn.DataPropertyName = "ДатаID"
        Me.ДатаIDDataGridViewTextBoxColumn.Frozen = True
        Me.ДатаIDDataGridViewTextBoxColumn.HeaderText = "ДатаID"
        Me.ДатаIDDataGridViewTextBoxColumn.Name = "ДатаIDDataGridViewTextBoxColumn"
        Me.ДатаIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ДатаIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ДатаIDDataGridViewTextBoxColumn.Visible = False
        Me.ДатаIDDataGridViewTextBoxColumn.Width = 50
        '
        'НомерЗаписи
        '
        Me.НомерЗаписи.DataPropertyName = "НомерЗаписи"
        Me.НомерЗаписи.Frozen = True
        Me.НомерЗаписи.HeaderText = "НомерЗаписи"
        Me.НомерЗаписи.Name = "НомерЗаписи"
        Me.НомерЗаписи.Visible = False
        Me.НомерЗаписи.Width = 84
        '
        'Номер
        '
        Me.Номер.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Номер.DataPropertyName = "Номер"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Номер.DefaultCellStyle = DataGridViewCellStyle6
        Me.Номер.Frozen = True
        Me.Номер.HeaderText = "№"
        Me.Номер.Name = "Номер"
        Me.Номер.ReadOnly = True
        Me.Номер.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Номер.Width = 24
        '
        'ДатаРождения
        '
        Me.ДатаРождения.DataPropertyName = "ДатаРождения"
        Me.ДатаРождения.Frozen = True
        Me.ДатаРождения.HeaderText = "ДатаРождения"
        Me.ДатаРождения.Name = "ДатаРождения"
        Me.ДатаРождения.Visible = False
        Me.ДатаРождения.Width = 109
        '
        'ДатаПриема
        '
        Me.ДатаПриема.DataPropertyName = "ДатаПриема"
        Me.ДатаПриема.Frozen = True
        Me.ДатаПриема.HeaderText = "ДатаПриема"
        Me.ДатаПриема.Name = "ДатаПриема"
        Me.ДатаПриема.Visible = False
        Me.ДатаПриема.Width = 98
        '
        'ФИО
        '
        Me.ФИО.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ФИО.DataPropertyName = "ФИО"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ФИО.DefaultCellStyle = DataGridViewCellStyle7
        Me.ФИО.Frozen = True
        Me.ФИО.HeaderText = "Фамилия Имя Отчество"
        Me.ФИО.Name = "ФИО"
        Me.ФИО.ReadOnly = True
        Me.ФИО.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ФИО.Width = 123
        '
        'ТабельныйНомер
        '
        Me.ТабельныйНомер.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ТабельныйНомер.DataPropertyName = "ТабельныйНомер"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.ТабельныйНомер.DefaultCellStyle = DataGridViewCellStyle8
        Me.ТабельныйНомер.Frozen = True
        Me.ТабельныйНомер.HeaderText = "Таб. номер"
        Me.ТабельныйНомер.Name = "ТабельныйНомер"
        Me.ТабельныйНомер.ReadOnly = True
        Me.ТабельныйНомер.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ТабельныйНомер.Width = 63
        '
        'Данные
        '
        Me.Данные.DataPropertyName = "Данные"
        Me.Данные.Frozen = True
        Me.Данные.HeaderText = "Данные"
        Me.Данные.Name = "Данные"
        Me.Данные.ReadOnly = True
        Me.Данные.Visible = False
        Me.Данные.Width = 73
        '
        'Режим
        '
        Me.Режим.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Режим.DataPropertyName = "Режим"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Режим.DefaultCellStyle = DataGridViewCellStyle9
        Me.Режим.Frozen = True
        Me.Режим.HeaderText = "Реж."
        Me.Режим.Name = "Режим"
        Me.Режим.ReadOnly = True
        Me.Режим.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Режим.Width = 37
        '
        'Д1
        '
        Me.Д1.DataPropertyName = "д1"
        Me.Д1.HeaderText = "1"
        Me.Д1.Name = "Д1"
        Me.Д1.ReadOnly = True
        Me.Д1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д1.Width = 19
        '
        'Д2
        '
        Me.Д2.DataPropertyName = "д2"
        Me.Д2.HeaderText = "2"
        Me.Д2.Name = "Д2"
        Me.Д2.ReadOnly = True
        Me.Д2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д2.Width = 19
        '
        'Д3
        '
        Me.Д3.DataPropertyName = "д3"
        Me.Д3.HeaderText = "3"
        Me.Д3.Name = "Д3"
        Me.Д3.ReadOnly = True
        Me.Д3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д3.Width = 19
        '
        'Д4
        '
        Me.Д4.DataPropertyName = "д4"
        Me.Д4.HeaderText = "4"
        Me.Д4.Name = "Д4"
        Me.Д4.ReadOnly = True
        Me.Д4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д4.Width = 19
        '
        'Д5
        '
        Me.Д5.DataPropertyName = "д5"
        Me.Д5.HeaderText = "5"
        Me.Д5.Name = "Д5"
        Me.Д5.ReadOnly = True
        Me.Д5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д5.Width = 19
        '
        'Д6
        '
        Me.Д6.DataPropertyName = "д6"
        Me.Д6.HeaderText = "6"
        Me.Д6.Name = "Д6"
        Me.Д6.ReadOnly = True
        Me.Д6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д6.Width = 19
        '
        'Д7
        '
        Me.Д7.DataPropertyName = "д7"
        Me.Д7.HeaderText = "7"
        Me.Д7.Name = "Д7"
        Me.Д7.ReadOnly = True
        Me.Д7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д7.Width = 19
        '
        'Д8
        '
        Me.Д8.DataPropertyName = "д8"
        Me.Д8.HeaderText = "8"
        Me.Д8.Name = "Д8"
        Me.Д8.ReadOnly = True
        Me.Д8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д8.Width = 19
        '
        'Д9
        '
        Me.Д9.DataPropertyName = "д9"
        Me.Д9.HeaderText = "9"
        Me.Д9.Name = "Д9"
        Me.Д9.ReadOnly = True
        Me.Д9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д9.Width = 19
        '
        'Д10
        '
        Me.Д10.DataPropertyName = "д10"
        Me.Д10.HeaderText = "10"
        Me.Д10.Name = "Д10"
        Me.Д10.ReadOnly = True
        Me.Д10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д10.Width = 25
        '
        'Д11
        '
        Me.Д11.DataPropertyName = "д11"
        Me.Д11.HeaderText = "11"
        Me.Д11.Name = "Д11"
        Me.Д11.ReadOnly = True
        Me.Д11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д11.Width = 25
        '
        'Д12
        '
        Me.Д12.DataPropertyName = "д12"
        Me.Д12.HeaderText = "12"
        Me.Д12.Name = "Д12"
        Me.Д12.ReadOnly = True
        Me.Д12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д12.Width = 25
        '
        'Д13
        '
        Me.Д13.DataPropertyName = "д13"
        Me.Д13.HeaderText = "13"
        Me.Д13.Name = "Д13"
        Me.Д13.ReadOnly = True
        Me.Д13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д13.Width = 25
        '
        'Д14
        '
        Me.Д14.DataPropertyName = "д14"
        Me.Д14.HeaderText = "14"
        Me.Д14.Name = "Д14"
        Me.Д14.ReadOnly = True
        Me.Д14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д14.Width = 25
        '
        'Д15
        '
        Me.Д15.DataPropertyName = "д15"
        Me.Д15.HeaderText = "15"
        Me.Д15.Name = "Д15"
        Me.Д15.ReadOnly = True
        Me.Д15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д15.Width = 25
        '
        'Д16
        '
        Me.Д16.DataPropertyName = "д16"
        Me.Д16.HeaderText = "16"
        Me.Д16.Name = "Д16"
        Me.Д16.ReadOnly = True
        Me.Д16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д16.Width = 25
        '
        'Д17
        '
        Me.Д17.DataPropertyName = "д17"
        Me.Д17.HeaderText = "17"
        Me.Д17.Name = "Д17"
        Me.Д17.ReadOnly = True
        Me.Д17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д17.Width = 25
        '
        'Д18
        '
        Me.Д18.DataPropertyName = "д18"
        Me.Д18.HeaderText = "18"
        Me.Д18.Name = "Д18"
        Me.Д18.ReadOnly = True
        Me.Д18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д18.Width = 25
        '
        'Д19
        '
        Me.Д19.DataPropertyName = "д19"
        Me.Д19.HeaderText = "19"
        Me.Д19.Name = "Д19"
        Me.Д19.ReadOnly = True
        Me.Д19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д19.Width = 25
        '
        'Д20
        '
        Me.Д20.DataPropertyName = "д20"
        Me.Д20.HeaderText = "20"
        Me.Д20.Name = "Д20"
        Me.Д20.ReadOnly = True
        Me.Д20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д20.Width = 25
        '
        'Д21
        '
        Me.Д21.DataPropertyName = "д21"
        Me.Д21.HeaderText = "21"
        Me.Д21.Name = "Д21"
        Me.Д21.ReadOnly = True
        Me.Д21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д21.Width = 25
        '
        'Д22
        '
        Me.Д22.DataPropertyName = "д22"
        Me.Д22.HeaderText = "22"
        Me.Д22.Name = "Д22"
        Me.Д22.ReadOnly = True
        Me.Д22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д22.Width = 25
        '
        'Д23
        '
        Me.Д23.DataPropertyName = "д23"
        Me.Д23.HeaderText = "23"
        Me.Д23.Name = "Д23"
        Me.Д23.ReadOnly = True
        Me.Д23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д23.Width = 25
        '
        'Д24
        '
        Me.Д24.DataPropertyName = "д24"
        Me.Д24.HeaderText = "24"
        Me.Д24.Name = "Д24"
        Me.Д24.ReadOnly = True
        Me.Д24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д24.Width = 25
        '
        'Д25
        '
        Me.Д25.DataPropertyName = "д25"
        Me.Д25.HeaderText = "25"
        Me.Д25.Name = "Д25"
        Me.Д25.ReadOnly = True
        Me.Д25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д25.Width = 25
        '
        'Д26
        '
        Me.Д26.DataPropertyName = "д26"
        Me.Д26.HeaderText = "26"
        Me.Д26.Name = "Д26"
        Me.Д26.ReadOnly = True
        Me.Д26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д26.Width = 25
        '
        'Д27
        '
        Me.Д27.DataPropertyName = "д27"
        Me.Д27.HeaderText = "27"
        Me.Д27.Name = "Д27"
        Me.Д27.ReadOnly = True
        Me.Д27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д27.Width = 25
        '
        'Д28
        '
        Me.Д28.DataPropertyName = "д28"
        Me.Д28.HeaderText = "28"
        Me.Д28.Name = "Д28"
        Me.Д28.ReadOnly = True
        Me.Д28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д28.Width = 25
        '
        'Д29
        '
        Me.Д29.DataPropertyName = "д29"
        Me.Д29.HeaderText = "29"
        Me.Д29.Name = "Д29"
        Me.Д29.ReadOnly = True
        Me.Д29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д29.Width = 25
        '
        'Д30
        '
        Me.Д30.DataPropertyName = "д30"
        Me.Д30.HeaderText = "30"
        Me.Д30.Name = "Д30"
        Me.Д30.ReadOnly = True
        Me.Д30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д30.Width = 25
        '
        'Д31
        '
        Me.Д31.DataPropertyName = "д31"
        Me.Д31.HeaderText = "31"
        Me.Д31.Name = "Д31"
        Me.Д31.ReadOnly = True
        Me.Д31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Д31.Width = 25
        '
        'СледМесяц
        '
        Me.СледМесяц.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.СледМесяц.DataPropertyName = "СледМесяц"
        Me.СледМесяц.HeaderText = "1 день след. месяца"
        Me.СледМесяц.Name = "СледМесяц"
        Me.СледМесяц.ReadOnly = True
        Me.СледМесяц.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.СледМесяц.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.СледМесяц.Width = 50
        '
        'ИтогоМолоко
        '
        Me.ИтогоМолоко.DataPropertyName = "ИтогоМолоко"
        Me.ИтогоМолоко.HeaderText = "ИТОГО МОЛОКО"
        Me.ИтогоМолоко.Name = "ИтогоМолоко"
        Me.ИтогоМолоко.ReadOnly = True
        Me.ИтогоМолоко.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ИтогоМолоко.Width = 91
        '
        'c1
        '
        Me.c1.DataPropertyName = "c1"
        Me.c1.HeaderText = "c1"
        Me.c1.Name = "c1"
        Me.c1.Visible = False
        Me.c1.Width = 44
        '
        'c2
        '
        Me.c2.DataPropertyName = "c2"
        Me.c2.HeaderText = "c2"
        Me.c2.Name = "c2"
        Me.c2.Visible = False
        Me.c2.Width = 44
        '
        'c3
        '
        Me.c3.DataPropertyName = "c3"
        Me.c3.HeaderText = "c3"
        Me.c3.Name = "c3"
        Me.c3.Visible = False
        Me.c3.Width = 44
        '
        'c4
        '
        Me.c4.DataPropertyName = "c4"
        Me.c4.HeaderText = "c4"
        Me.c4.Name = "c4"
        Me.c4.Visible = False
        Me.c4.Width = 44
        '
        'c5
        '
        Me.c5.DataPropertyName = "c5"
        Me.c5.HeaderText = "c5"
        Me.c5.Name = "c5"
        Me.c5.Visible = False
        Me.c5.Width = 44
        '
        'c6
        '
        Me.c6.DataPropertyName = "c6"
        Me.c6.HeaderText = "c6"
        Me.c6.Name = "c6"
        Me.c6.Visible = False
        Me.c6.Width = 44
        '
        'c7
        '
        Me.c7.DataPropertyName = "c7"
        Me.c7.HeaderText = "c7"
        Me.c7.Name = "c7"
        Me.c7.Visible = False
        Me.c7.Width = 44
        '
        'c8
        '
        Me.c8.DataPropertyName = "c8"
        Me.c8.HeaderText = "c8"
        Me.c8.Name = "c8"
        Me.c8.Visible = False
        Me.c8.Width = 44
        '
        'c9
        '
        Me.c9.DataPropertyName = "c9"
        Me.c9.HeaderText = "c9"
        Me.c9.Name = "c9"
        Me.c9.Visible = False
        Me.c9.Width = 44
        '
        'c10
        '
        Me.c10.DataPropertyName = "c10"
        Me.c10.HeaderText = "c10"
        Me.c10.Name = "c10"
        Me.c10.Visible = False
        Me.c10.Width = 50
        '
        'c11
        '
        Me.c11.DataPropertyName = "c11"
        Me.c11.HeaderText = "c11"
        Me.c11.Name = "c11"
        Me.c11.Visible = False
        Me.c11.Width = 50
        '
        'c12
        '
        Me.c12.DataPropertyName = "c12"
        Me.c12.HeaderText = "c12"
        Me.c12.Name = "c12"
        Me.c12.Visible = False
        Me.c12.Width = 50
        '
        'c13
        '
        Me.c13.DataPropertyName = "c13"
        Me.c13.HeaderText = "c13"
        Me.c13.Name = "c13"
        Me.c13.Visible = False
        Me.c13.Width = 50
        '
        'c14
        '
        Me.c14.DataPropertyName = "c14"
        Me.c14.HeaderText = "c14"
        Me.c14.Name = "c14"
        Me.c14.Visible = False
        Me.c14.Width = 50
        '
        'c15
        '
        Me.c15.DataPropertyName = "c15"
        Me.c15.HeaderText = "c15"
        Me.c15.Name = "c15"
        Me.c15.Visible = False
        Me.c15.Width = 50
        '
        'c16
        '
        Me.c16.DataPropertyName = "c16"
        Me.c16.HeaderText = "c16"
        Me.c16.Name = "c16"
        Me.c16.Visible = False
        Me.c16.Width = 50
        '
        'c17
        '
        Me.c17.DataPropertyName = "c17"
        Me.c17.HeaderText = "c17"
        Me.c17.Name = "c17"
        Me.c17.Visible = False
        Me.c17.Width = 50
        '
        'c18
        '
        Me.c18.DataPropertyName = "c18"
        Me.c18.HeaderText = "c18"
        Me.c18.Name = "c18"
        Me.c18.Visible = False
        Me.c18.Width = 50
        '
        'c19
        '
        Me.c19.DataPropertyName = "c19"
        Me.c19.HeaderText = "c19"
        Me.c19.Name = "c19"
        Me.c19.Visible = False
        Me.c19.Width = 50
        '
        'c20
        '
        Me.c20.DataPropertyName = "c20"
        Me.c20.HeaderText = "c20"
        Me.c20.Name = "c20"
        Me.c20.Visible = False
        Me.c20.Width = 50
        '
        'c21
        '
        Me.c21.DataPropertyName = "c21"
        Me.c21.HeaderText = "c21"
        Me.c21.Name = "c21"
        Me.c21.Visible = False
        Me.c21.Width = 50
        '
        'c22
        '
        Me.c22.DataPropertyName = "c22"
        Me.c22.HeaderText = "c22"
        Me.c22.Name = "c22"
        Me.c22.Visible = False
        Me.c22.Width = 50
        '
        'c23
        '
        Me.c23.DataPropertyName = "c23"
        Me.c23.HeaderText = "c23"
        Me.c23.Name = "c23"
        Me.c23.Visible = False
        Me.c23.Width = 50
        '
        'c24
        '
        Me.c24.DataPropertyName = "c24"
        Me.c24.HeaderText = "c24"
        Me.c24.Name = "c24"
        Me.c24.Visible = False
        Me.c24.Width = 50
        '
        'c25
        '
        Me.c25.DataPropertyName = "c25"
        Me.c25.HeaderText = "c25"
        Me.c25.Name = "c25"
        Me.c25.Visible = False
        Me.c25.Width = 50
        '
        'c26
        '
        Me.c26.DataPropertyName = "c26"
        Me.c26.HeaderText = "c26"
        Me.c26.Name = "c26"
        Me.c26.Visible = False
        Me.c26.Width = 50
        '
        'c27
        '
        Me.c27.DataPropertyName = "c27"
        Me.c27.HeaderText = "c27"
        Me.c27.Name = "c27"
        Me.c27.Visible = False
        Me.c27.Width = 50
        '
        'c28
        '
        Me.c28.DataPropertyName = "c28"
        Me.c28.HeaderText = "c28"
        Me.c28.Name = "c28"
        Me.c28.Visible = False
        Me.c28.Width = 50
        '
        'c29
        '
        Me.c29.DataPropertyName = "c29"
        Me.c29.HeaderText = "c29"
        Me.c29.Name = "c29"
        Me.c29.Visible = False
        Me.c29.Width = 50
        '
        'c30
        '
        Me.c30.DataPropertyName = "c30"
        Me.c30.HeaderText = "c30"
        Me.c30.Name = "c30"
        Me.c30.Visible = False
        Me.c30.Width = 50
        '
        'c31
        '
        Me.c31.DataPropertyName = "c31"
        Me.c31.HeaderText = "c31"
        Me.c31.Name = "c31"
        Me.c31.Visible = False
        Me.c31.Width = 50
        '
        's1
        '
        Me.s1.DataPropertyName = "s1"
        Me.s1.HeaderText = "s1"
        Me.s1.Name = "s1"
        Me.s1.Visible = False
        Me.s1.Width = 43
        '
        's2
        '
        Me.s2.DataPropertyName = "s2"
        Me.s2.HeaderText = "s2"
        Me.s2.Name = "s2"
        Me.s2.Visible = False
        Me.s2.Width = 43
        '
        's3
        '
        Me.s3.DataPropertyName = "s3"
        Me.s3.HeaderText = "s3"
        Me.s3.Name = "s3"
        Me.s3.Visible = False
        Me.s3.Width = 43
        '
        's4
        '
        Me.s4.DataPropertyName = "s4"
        Me.s4.HeaderText = "s4"
        Me.s4.Name = "s4"
        Me.s4.Visible = False
        Me.s4.Width = 43
        '
        's5
        '
        Me.s5.DataPropertyName = "s5"
        Me.s5.HeaderText = "s5"
        Me.s5.Name = "s5"
        Me.s5.Visible = False
        Me.s5.Width = 43
        '
        's6
        '
        Me.s6.DataPropertyName = "s6"
        Me.s6.HeaderText = "s6"
        Me.s6.Name = "s6"
        Me.s6.Visible = False
        Me.s6.Width = 43
        '
        's7
        '
        Me.s7.DataPropertyName = "s7"
        Me.s7.HeaderText = "s7"
        Me.s7.Name = "s7"
        Me.s7.Visible = False
        Me.s7.Width = 43
        '
        's8
        '
        Me.s8.DataPropertyName = "s8"
        Me.s8.HeaderText = "s8"
        Me.s8.Name = "s8"
        Me.s8.Visible = False
        Me.s8.Width = 43
        '
        's9
        '
        Me.s9.DataPropertyName = "s9"
        Me.s9.HeaderText = "s9"
        Me.s9.Name = "s9"
        Me.s9.Visible = False
        Me.s9.Width = 43
        '
        's10
        '
        Me.s10.DataPropertyName = "s10"
        Me.s10.HeaderText = "s10"
        Me.s10.Name = "s10"
        Me.s10.Visible = False
        Me.s10.Width = 49
        '
        's11
        '
        Me.s11.DataPropertyName = "s11"
        Me.s11.HeaderText = "s11"
        Me.s11.Name = "s11"
        Me.s11.Visible = False
        Me.s11.Width = 49
        '
        's12
        '
        Me.s12.DataPropertyName = "s12"
        Me.s12.HeaderText = "s12"
        Me.s12.Name = "s12"
        Me.s12.Visible = False
        Me.s12.Width = 49
        '
        's13
        '
        Me.s13.DataPropertyName = "s13"
        Me.s13.HeaderText = "s13"
        Me.s13.Name = "s13"
        Me.s13.Visible = False
        Me.s13.Width = 49
        '
        's14
        '
        Me.s14.DataPropertyName = "s14"
        Me.s14.HeaderText = "s14"
        Me.s14.Name = "s14"
        Me.s14.Visible = False
        Me.s14.Width = 49
        '
        's15
        '
        Me.s15.DataPropertyName = "s15"
        Me.s15.HeaderText = "s15"
        Me.s15.Name = "s15"
        Me.s15.Visible = False
        Me.s15.Width = 49
        '
        's16
        '
        Me.s16.DataPropertyName = "s16"
        Me.s16.HeaderText = "s16"
        Me.s16.Name = "s16"
        Me.s16.Visible = False
        Me.s16.Width = 49
        '
        's17
        '
        Me.s17.DataPropertyName = "s17"
        Me.s17.HeaderText = "s17"
        Me.s17.Name = "s17"
        Me.s17.Visible = False
        Me.s17.Width = 49
        '
        's18
        '
        Me.s18.DataPropertyName = "s18"
        Me.s18.HeaderText = "s18"
        Me.s18.Name = "s18"
        Me.s18.Visible = False
        Me.s18.Width = 49
        '
        's19
        '
        Me.s19.DataPropertyName = "s19"
        Me.s19.HeaderText = "s19"
        Me.s19.Name = "s19"
        Me.s19.Visible = False
        Me.s19.Width = 49
        '
        's20
        '
        Me.s20.DataPropertyName = "s20"
        Me.s20.HeaderText = "s20"
        Me.s20.Name = "s20"
        Me.s20.Visible = False
        Me.s20.Width = 49
        '
        's21
        '
        Me.s21.DataPropertyName = "s21"
        Me.s21.HeaderText = "s21"
        Me.s21.Name = "s21"
        Me.s21.Visible = False
        Me.s21.Width = 49
        '
        's22
        '
        Me.s22.DataPropertyName = "s22"
        Me.s22.HeaderText = "s22"
        Me.s22.Name = "s22"
        Me.s22.Visible = False
        Me.s22.Width = 49
        '
        's23
        '
        Me.s23.DataPropertyName = "s23"
        Me.s23.HeaderText = "s23"
        Me.s23.Name = "s23"
        Me.s23.Visible = False
        Me.s23.Width = 49
        '
        's24
        '
        Me.s24.DataPropertyName = "s24"
        Me.s24.HeaderText = "s24"
        Me.s24.Name = "s24"
        Me.s24.Visible = False
        Me.s24.Width = 49
        '
        's25
        '
        Me.s25.DataPropertyName = "s25"
        Me.s25.HeaderText = "s25"
        Me.s25.Name = "s25"
        Me.s25.Visible = False
        Me.s25.Width = 49
        '
        's26
        '
        Me.s26.DataPropertyName = "s26"
        Me.s26.HeaderText = "s26"
        Me.s26.Name = "s26"
        Me.s26.Visible = False
        Me.s26.Width = 49
        '
        's27
        '
        Me.s27.DataPropertyName = "s27"
        Me.s27.HeaderText = "s27"
        Me.s27.Name = "s27"
        Me.s27.Visible = False
        Me.s27.Width = 49
        '
        's28
        '
        Me.s28.DataPropertyName = "s28"
        Me.s28.HeaderText = "s28"
        Me.s28.Name = "s28"
        Me.s28.Visible = False
        Me.s28.Width = 49
        '
        's29
        '
        Me.s29.DataPropertyName = "s29"
        Me.s29.HeaderText = "s29"
        Me.s29.Name = "s29"
        Me.s29.Visible = False
        Me.s29.Width = 49
        '
        's30
        '
        Me.s30.DataPropertyName = "s30"
        Me.s30.HeaderText = "s30"
        Me.s30.Name = "s30"
        Me.s30.Visible = False
        Me.s30.Width = 49
        '
        's31
        '
        Me.s31.DataPropertyName = "s31"
        Me.s31.HeaderText = "s31"
        Me.s31.Name = "s31"
        Me.s31.Visible = False
        Me.s31.Width = 49
        '
        's32
        '
        Me.s32.DataPropertyName = "s32"
        Me.s32.HeaderText = "s32"
        Me.s32.Name = "s32"
        Me.s32.Visible = False
        Me.s32.Width = 49
        '
        'TblДатаtblСотрудникиBindingSource
        '
        Me.TblДатаtblСотрудникиBindingSource.DataMember = "tblДата_tblСотрудники"
        Me.TblДатаtblСотрудникиBindingSource.DataSource = Me.TblДатаBindingSource
        Me.TblДатаtblСотрудникиBindingSource.Sort = ""
        '
        'mLabel
        '
        Me.mLabel.BackColor = System.Drawing.Color.White
        Me.mLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.mLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mLabel.ForeColor = System.Drawing.Color.Black
        Me.mLabel.Location = New System.Drawing.Point(0, 31)
        Me.mLabel.Name = "mLabel"
        Me.mLabel.Size = New System.Drawing.Size(808, 20)
        Me.mLabel.TabIndex = 1
        Me.mLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripButton3, Me.ToolStripButton7, Me.ToolStripButton4, Me.ToolStripDropDownButton1, Me.ToolStripSeparator4, Me.ToolStripLabel1, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripDropDownButton2, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator7, Me.ToolStripLabel3, Me.ToolStripButton8})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(808, 31)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(66, 28)
        Me.ToolStripLabel2.Text = "Сотрудник"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripButton3.Image = My.Resources.Images.add_user
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(93, 28)
        Me.ToolStripButton3.Text = "Добавить"
        Me.ToolStripButton3.ToolTipText = "Добавить нового сотрудника"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Images.Прейскурант
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(107, 28)
        Me.ToolStripButton7.Text = "Просмотреть"
        Me.ToolStripButton7.ToolTipText = "Просмотреть\изменить данные сотрудника"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Images.delete_user
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(79, 28)
        Me.ToolStripButton4.Text = "Удалить"
        Me.ToolStripButton4.ToolTipText = "Удалить выделенного сотрудника"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВыделенныйСотрудникToolStripMenuItem1, Me.ToolStripSeparator6, Me.ВесьМесяцToolStripMenuItem1})
        Me.ToolStripDropDownButton1.Image = My.Resources.Images.Пользователи
        Me.ToolStripDropDownButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(81, 28)
        Me.ToolStripDropDownButton1.Text = "Смены"
        Me.ToolStripDropDownButton1.ToolTipText = "Расставить смены"
        '
        'ВыделенныйСотрудникToolStripMenuItem1
        '
        Me.ВыделенныйСотрудникToolStripMenuItem1.Image = My.Resources.Images.Один
        Me.ВыделенныйСотрудникToolStripMenuItem1.Name = "ВыделенныйСотрудникToolStripMenuItem1"
        Me.ВыделенныйСотрудникToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.ВыделенныйСотрудникToolStripMenuItem1.Text = "Выделенный сотрудник"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(202, 6)
        '
        'ВесьМесяцToolStripMenuItem1
        '
        Me.ВесьМесяцToolStripMenuItem1.Image = My.Resources.Images.Обновить4
        Me.ВесьМесяцToolStripMenuItem1.Name = "ВесьМесяцToolStripMenuItem1"
        Me.ВесьМесяцToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.ВесьМесяцToolStripMenuItem1.Text = "Весь месяц"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(63, 28)
        Me.ToolStripLabel1.Text = " Значения"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Images.stock_weather_sunny
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(28, 28)
        Me.ToolStripButton5.Text = "Выходной"
        Me.ToolStripButton5.ToolTipText = "Установить выходной день"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Images.ЗаказНаряд
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(28, 28)
        Me.ToolStripButton6.Text = "Рабочий"
        Me.ToolStripButton6.ToolTipText = "Установить рабочий день"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ББольничныйToolStripMenuItem1, Me.ДонДонорскийToolStripMenuItem1, Me.ОтОтпускToolStripMenuItem1, Me.УчУченическийToolStripMenuItem1})
        Me.ToolStripDropDownButton2.Image = My.Resources.Images.old_openofficeorg_calc
        Me.ToolStripDropDownButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(37, 28)
        Me.ToolStripDropDownButton2.Text = "Значения"
        Me.ToolStripDropDownButton2.ToolTipText = "Выставить значения"
        '
        'ББольничныйToolStripMenuItem1
        '
        Me.ББольничныйToolStripMenuItem1.Name = "ББольничныйToolStripMenuItem1"
        Me.ББольничныйToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.ББольничныйToolStripMenuItem1.Text = "Б - больничный"
        '
        'ДонДонорскийToolStripMenuItem1
        '
        Me.ДонДонорскийToolStripMenuItem1.Name = "ДонДонорскийToolStripMenuItem1"
        Me.ДонДонорскийToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.ДонДонорскийToolStripMenuItem1.Text = "Дон - донорский"
        '
        'ОтОтпускToolStripMenuItem1
        '
        Me.ОтОтпускToolStripMenuItem1.Name = "ОтОтпускToolStripMenuItem1"
        Me.ОтОтпускToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.ОтОтпускToolStripMenuItem1.Text = "От - отпуск"
        '
        'УчУченическийToolStripMenuItem1
        '
        Me.УчУченическийToolStripMenuItem1.Name = "УчУченическийToolStripMenuItem1"
        Me.УчУченическийToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.УчУченическийToolStripMenuItem1.Text = "Уч - ученический"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = My.Resources.Images.Комментарий
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(26, 28)
        Me.ToolStripButton9.Text = "Комментарий"
        Me.ToolStripButton9.ToolTipText = "Комментарий дня"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.Images.color_table_1
        Me.ToolStripButton10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(28, 28)
        Me.ToolStripButton10.Text = "Цвет"
        Me.ToolStripButton10.ToolTipText = "Установить цвет дня"
        Me.ToolStripButton10.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(36, 28)
        Me.ToolStripLabel3.Text = " Excel"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Images.Excel
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(80, 28)
        Me.ToolStripButton8.Text = "Экспорт"
        Me.ToolStripButton8.ToolTipText = "Экспорт табеля в файл Excel"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'ColorDialog1
        '
        Me.ColorDialog1.FullOpen = True
        '
        'frmТабель
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 561)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(960, 600)
        Me.Name = "frmТабель"
        Me.Text = "Табель"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblДатаBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblДатаtblСотрудникиBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
