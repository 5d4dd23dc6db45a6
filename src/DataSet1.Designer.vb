Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabletblДата As tblДатаDataTable
    
    Private tabletblСотрудники As tblСотрудникиDataTable
    
    Private tabletblФото As tblФотоDataTable
    
    Private relationtblДата_tblСотрудники As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property tblДата() As tblДатаDataTable
        Get
            Return Me.tabletblДата
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property tblСотрудники() As tblСотрудникиDataTable
        Get
            Return Me.tabletblСотрудники
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property tblФото() As tblФотоDataTable
        Get
            Return Me.tabletblФото
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblДата = New tblДатаDataTable()
        MyBase.Tables.Add(Me.tabletblДата)
        Me.tabletblСотрудники = New tblСотрудникиDataTable()
        MyBase.Tables.Add(Me.tabletblСотрудники)
        Me.tabletblФото = New tblФотоDataTable()
        MyBase.Tables.Add(Me.tabletblФото)
        Me.relationtblДата_tblСотрудники = New Global.System.Data.DataRelation("tblДата_tblСотрудники", New Global.System.Data.DataColumn() {Me.tabletblДата.ДатаIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblСотрудники.ДатаIDColumn}, false)
        Me.Relations.Add(Me.relationtblДата_tblСотрудники)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblДатаDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblДатаRow)
        
        Private columnДатаID As Global.System.Data.DataColumn
        
        Private columnМесяц As Global.System.Data.DataColumn
        
        Private columnГод As Global.System.Data.DataColumn
        
        Private columnВыходные As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblДата"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ДатаIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnДатаID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByДатаID(ByVal ДатаID As Integer) As tblДатаRow
            Return CType(Me.Rows.Find(New Object() {ДатаID}),tblДатаRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblДатаRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblДатаRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnДатаID = New Global.System.Data.DataColumn("ДатаID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnДатаID)
            Me.columnМесяц = New Global.System.Data.DataColumn("Месяц", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnМесяц)
            Me.columnГод = New Global.System.Data.DataColumn("Год", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnГод)
            Me.columnВыходные = New Global.System.Data.DataColumn("Выходные", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnВыходные)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnДатаID}, true))
            Me.columnДатаID.AutoIncrement = true
            Me.columnДатаID.AutoIncrementSeed = 1
            Me.columnДатаID.AllowDBNull = false
            Me.columnДатаID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblДатаRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class tblСотрудникиDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblСотрудникиRow)
        
        Private columnСотрудникID As Global.System.Data.DataColumn
        
        Private columnДатаID As Global.System.Data.DataColumn
        
        Private columnДатаРождения As Global.System.Data.DataColumn
        
        Private columnДатаПриема As Global.System.Data.DataColumn
        
        Private columnНомерЗаписи As Global.System.Data.DataColumn
        
        Private columnНомер As Global.System.Data.DataColumn
        
        Private columnТабельныйНомер As Global.System.Data.DataColumn
        
        Private columnФИО As Global.System.Data.DataColumn
        
        Private columnДанные As Global.System.Data.DataColumn
        
        Private columnРежим As Global.System.Data.DataColumn
        
        Private columnд1 As Global.System.Data.DataColumn
        
        Private columnд2 As Global.System.Data.DataColumn
        
        Private columnд3 As Global.System.Data.DataColumn
        
        Private columnд4 As Global.System.Data.DataColumn
        
        Private columnд5 As Global.System.Data.DataColumn
        
        Private columnд6 As Global.System.Data.DataColumn
        
        Private columnд7 As Global.System.Data.DataColumn
        
        Private columnд8 As Global.System.Data.DataColumn
        
        Private columnд9 As Global.System.Data.DataColumn
        
        Private columnд10 As Global.System.Data.DataColumn
        
        Private columnд11 As Global.System.Data.DataColumn
        
        Private columnд12 As Global.System.Data.DataColumn
        
        Private columnд13 As Global.System.Data.DataColumn
        
        Private columnд14 As Global.System.Data.DataColumn
        
        Private columnд15 As Global.System.Data.DataColumn
        
        Private columnд16 As Global.System.Data.DataColumn
        
        Private columnд17 As Global.System.Data.DataColumn
        
        Private columnд18 As Global.System.Data.DataColumn
        
        Private columnд19 As Global.System.Data.DataColumn
        
        Private columnд20 As Global.System.Data.DataColumn
        
        Private columnд21 As Global.System.Data.DataColumn
        
        Private columnд22 As Global.System.Data.DataColumn
        
        Private columnд23 As Global.System.Data.DataColumn
        
        Private columnд24 As Global.System.Data.DataColumn
        
        Private columnд25 As Global.System.Data.DataColumn
        
        Private columnд26 As Global.System.Data.DataColumn
        
        Private columnд27 As Global.System.Data.DataColumn
        
        Private columnд28 As Global.System.Data.DataColumn
        
        Private columnд29 As Global.System.Data.DataColumn
        
        Private columnд30 As Global.System.Data.DataColumn
        
        Private columnд31 As Global.System.Data.DataColumn
        
        Private columnСледМесяц As Global.System.Data.DataColumn
        
        Private columnИтогоМолоко As Global.System.Data.DataColumn
        
        Private columnc1 As Global.System.Data.DataColumn
        
        Private columnc2 As Global.System.Data.DataColumn
        
        Private columnc3 As Global.System.Data.DataColumn
        
        Private columnc4 As Global.System.Data.DataColumn
        
        Private columnc5 As Global.System.Data.DataColumn
        
        Private columnc6 As Global.System.Data.DataColumn
        
        Private columnc7 As Global.System.Data.DataColumn
        
        Private columnc8 As Global.System.Data.DataColumn
        
        Private columnc9 As Global.System.Data.DataColumn
        
        Private columnc10 As Global.System.Data.DataColumn
        
        Private columnc11 As Global.System.Data.DataColumn
        
        Private columnc12 As Global.System.Data.DataColumn
        
        Private columnc13 As Global.System.Data.DataColumn
        
        Private columnc14 As Global.System.Data.DataColumn
        
        Private columnc15 As Global.System.Data.DataColumn
        
        Private columnc16 As Global.System.Data.DataColumn
        
        Private columnc17 As Global.System.Data.DataColumn
        
        Private columnc18 As Global.System.Data.DataColumn
        
        Private columnc19 As Global.System.Data.DataColumn
        
        Private columnc20 As Global.System.Data.DataColumn
        
        Private columnc21 As Global.System.Data.DataColumn
        
        Private columnc22 As Global.System.Data.DataColumn
        
        Private columnc23 As Global.System.Data.DataColumn
        
        Private columnc24 As Global.System.Data.DataColumn
        
        Private columnc25 As Global.System.Data.DataColumn
        
        Private columnc26 As Global.System.Data.DataColumn
        
        Private columnc27 As Global.System.Data.DataColumn
        
        Private columnc28 As Global.System.Data.DataColumn
        
        Private columnc29 As Global.System.Data.DataColumn
        
        Private columnc30 As Global.System.Data.DataColumn
        
        Private columnc31 As Global.System.Data.DataColumn
        
        Private columns1 As Global.System.Data.DataColumn
        
        Private columns2 As Global.System.Data.DataColumn
        
        Private columns3 As Global.System.Data.DataColumn
        
        Private columns4 As Global.System.Data.DataColumn
        
        Private columns5 As Global.System.Data.DataColumn
        
        Private columns6 As Global.System.Data.DataColumn
        
        Private columns7 As Global.System.Data.DataColumn
        
        Private columns8 As Global.System.Data.DataColumn
        
        Private columns9 As Global.System.Data.DataColumn
        
        Private columns10 As Global.System.Data.DataColumn
        
        Private columns11 As Global.System.Data.DataColumn
        
        Private columns12 As Global.System.Data.DataColumn
        
        Private columns13 As Global.System.Data.DataColumn
        
        Private columns14 As Global.System.Data.DataColumn
        
        Private columns15 As Global.System.Data.DataColumn
        
        Private columns16 As Global.System.Data.DataColumn
        
        Private columns17 As Global.System.Data.DataColumn
        
        Private columns18 As Global.System.Data.DataColumn
        
        Private columns19 As Global.System.Data.DataColumn
        
        Private columns20 As Global.System.Data.DataColumn
        
        Private columns21 As Global.System.Data.DataColumn
        
        Private columns22 As Global.System.Data.DataColumn
        
        Private columns23 As Global.System.Data.DataColumn
        
        Private columns24 As Global.System.Data.DataColumn
        
        Private columns25 As Global.System.Data.DataColumn
        
        Private columns26 As Global.System.Data.DataColumn
        
        Private columns27 As Global.System.Data.DataColumn
        
        Private columns28 As Global.System.Data.DataColumn
        
        Private columns29 As Global.System.Data.DataColumn
        
        Private columns30 As Global.System.Data.DataColumn
        
        Private columns31 As Global.System.Data.DataColumn
        
        Private columns32 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblСотрудники"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ДатаIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnДатаID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property д31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnд31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property СледМесяцColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnСледМесяц
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ИтогоМолокоColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnИтогоМолоко
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblСотрудникиRow
            Get
                Return CType(Me.Rows(index),tblСотрудникиRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblСотрудникиRowChanging As tblСотрудникиRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblСотрудникиRowChanged As tblСотрудникиRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblСотрудникиRowDeleting As tblСотрудникиRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblСотрудникиRowDeleted As tblСотрудникиRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblСотрудникиRow(ByVal row As tblСотрудникиRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblСотрудникиRow( _
                    ByVal parenttblДатаRowBytblДата_tblСотрудники As tblДатаRow,  _
                    ByVal ДатаРождения As Date,  _
                    ByVal ДатаПриема As Date,  _
                    ByVal НомерЗаписи As Integer,  _
                    ByVal Номер As Short,  _
                    ByVal ТабельныйНомер As String,  _
                    ByVal ФИО As String,  _
                    ByVal Данные As String,  _
                    ByVal Режим As String,  _
                    ByVal д1 As String,  _
                    ByVal д2 As String,  _
                    ByVal д3 As String,  _
                    ByVal д4 As String,  _
                    ByVal д5 As String,  _
                    ByVal д6 As String,  _
                    ByVal д7 As String,  _
                    ByVal д8 As String,  _
                    ByVal д9 As String,  _
                    ByVal д10 As String,  _
                    ByVal д11 As String,  _
                    ByVal д12 As String,  _
                    ByVal д13 As String,  _
                    ByVal д14 As String,  _
                    ByVal д15 As String,  _
                    ByVal д16 As String,  _
                    ByVal д17 As String,  _
                    ByVal д18 As String,  _
                    ByVal д19 As String,  _
                    ByVal д20 As String,  _
                    ByVal д21 As String,  _
                    ByVal д22 As String,  _
                    ByVal д23 As String,  _
                    ByVal д24 As String,  _
                    ByVal д25 As String,  _
                    ByVal д26 As String,  _
                    ByVal д27 As String,  _
                    ByVal д28 As String,  _
                    ByVal д29 As String,  _
                    ByVal д30 As String,  _
                    ByVal д31 As String,  _
                    ByVal СледМесяц As String,  _
                    ByVal ИтогоМолоко As String,  _
                    ByVal c1 As String,  _
                    ByVal c2 As String,  _
                    ByVal c3 As String,  _
                    ByVal c4 As String,  _
                    ByVal c5 As String,  _
                    ByVal c6 As String,  _
                    ByVal c7 As String,  _
                    ByVal c8 As String,  _
                    ByVal c9 As String,  _
                    ByVal c10 As String,  _
                    ByVal c11 As String,  _
                    ByVal c12 As String,  _
                    ByVal c13 As String,  _
                    ByVal c14 As String,  _
                    ByVal c15 As String,  _
                    ByVal c16 As String,  _
                    ByVal c17 As String,  _
                    ByVal c18 As String,  _
                    ByVal c19 As String,  _
                    ByVal c20 As String,  _
                    ByVal c21 As String,  _
                    ByVal c22 As String,  _
                    ByVal c23 As String,  _
                    ByVal c24 As String,  _
                    ByVal c25 As String,  _
                    ByVal c26 As String,  _
                    ByVal c27 As String,  _
                    ByVal c28 As String,  _
                    ByVal c29 As String,  _
                    ByVal c30 As String,  _
                    ByVal c31 As String,  _
                    ByVal s1 As String,  _
                    ByVal s2 As String,  _
                    ByVal s3 As String,  _
                    ByVal s4 As String,  _
                    ByVal s5 As String,  _
                    ByVal s6 As String,  _
                    ByVal s7 As String,  _
                    ByVal s8 As String,  _
                    ByVal s9 As String,  _
                    ByVal s10 As String,  _
                    ByVal s11 As String,  _
                    ByVal s12 As String,  _
                    ByVal s13 As String,  _
                    ByVal s14 As String,  _
                    ByVal s15 As String,  _
                    ByVal s16 As String,  _
                    ByVal s17 As String,  _
                    ByVal s18 As String,  _
                    ByVal s19 As String,  _
                    ByVal s20 As String,  _
                    ByVal s21 As String,  _
                    ByVal s22 As String,  _
                    ByVal s23 As String,  _
                    ByVal s24 As String,  _
                    ByVal s25 As String,  _
                    ByVal s26 As String,  _
                    ByVal s27 As String,  _
                    ByVal s28 As String,  _
                    ByVal s29 As String,  _
                    ByVal s30 As String,  _
                    ByVal s31 As String,  _
                    ByVal s32 As String) As tblСотрудникиRow
            Dim rowtblСотрудникиRow As tblСотрудникиRow = CType(Me.NewRow,tblСотрудникиRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ДатаРождения, ДатаПриема, НомерЗаписи, Номер, ТабельныйНомер, ФИО, Данные, Режим, д1, д2, д3, д4, д5, д6, д7, д8, д9, д10, д11, д12, д13, д14, д15, д16, д17, д18, д19, д20, д21, д22, д23, д24, д25, д26, д27, д28, д29, д30, д31, СледМесяц, ИтогоМолоко, c1, c2, c3, c4, c5, c6, c7, c8, c9, c10, c11, c12, c13, c14, c15, c16, c17, c18, c19, c20, c21, c22, c23, c24, c25, c26, c27, c28, c29, c30, c31, s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, s11, s12, s13, s14, s15, s16, s17, s18, s19, s20, s21, s22, s23, s24, s25, s26, s27, s28, s29, s30, s31, s32}
            If (Not (parenttblДатаRowBytblДата_tblСотрудники) Is Nothing) Then
                columnValuesArray(1) = parenttblДатаRowBytblДата_tblСотрудники(0)
            End If
            rowtblСотрудникиRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblСотрудникиRow)
            Return rowtblСотрудникиRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByСотрудникID(ByVal СотрудникID As Integer) As tblСотрудникиRow
            Return CType(Me.Rows.Find(New Object() {СотрудникID}),tblСотрудникиRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblСотрудникиDataTable = CType(MyBase.Clone,tblСотрудникиDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblСотрудникиDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnСотрудникID = MyBase.Columns("СотрудникID")
            Me.columnДатаID = MyBase.Columns("ДатаID")
            Me.columnДатаРождения = MyBase.Columns("ДатаРождения")
            Me.columnДатаПриема = MyBase.Columns("ДатаПриема")
            Me.columnНомерЗаписи = MyBase.Columns("НомерЗаписи")
            Me.columnНомер = MyBase.Columns("Номер")
            Me.columnТабельныйНомер = MyBase.Columns("ТабельныйНомер")
            Me.columnФИО = MyBase.Columns("ФИО")
            Me.columnДанные = MyBase.Columns("Данные")
            Me.columnРежим = MyBase.Columns("Режим")
            Me.columnд1 = MyBase.Columns("д1")
            Me.columnд2 = MyBase.Columns("д2")
            Me.columnд3 = MyBase.Columns("д3")
            Me.columnд4 = MyBase.Columns("д4")
            Me.columnд5 = MyBase.Columns("д5")
            Me.columnд6 = MyBase.Columns("д6")
            Me.columnд7 = MyBase.Columns("д7")
            Me.columnд8 = MyBase.Columns("д8")
            Me.columnд9 = MyBase.Columns("д9")
            Me.columnд10 = MyBase.Columns("д10")
            Me.columnд11 = MyBase.Columns("д11")
            Me.columnд12 = MyBase.Columns("д12")
            Me.columnд13 = MyBase.Columns("д13")
            Me.columnд14 = MyBase.Columns("д14")
            Me.columnд15 = MyBase.Columns("д15")
            Me.columnд16 = MyBase.Columns("д16")
            Me.columnд17 = MyBase.Columns("д17")
            Me.columnд18 = MyBase.Columns("д18")
            Me.columnд19 = MyBase.Columns("д19")
            Me.columnд20 = MyBase.Columns("д20")
            Me.columnд21 = MyBase.Columns("д21")
            Me.columnд22 = MyBase.Columns("д22")
            Me.columnд23 = MyBase.Columns("д23")
            Me.columnд24 = MyBase.Columns("д24")
            Me.columnд25 = MyBase.Columns("д25")
            Me.columnд26 = MyBase.Columns("д26")
            Me.columnд27 = MyBase.Columns("д27")
            Me.columnд28 = MyBase.Columns("д28")
            Me.columnд29 = MyBase.Columns("д29")
            Me.columnд30 = MyBase.Columns("д30")
            Me.columnд31 = MyBase.Columns("д31")
            Me.columnСледМесяц = MyBase.Columns("СледМесяц")
            Me.columnИтогоМолоко = MyBase.Columns("ИтогоМолоко")
            Me.columnc1 = MyBase.Columns("c1")
            Me.columnc2 = MyBase.Columns("c2")
            Me.columnc3 = MyBase.Columns("c3")
            Me.columnc4 = MyBase.Columns("c4")
            Me.columnc5 = MyBase.Columns("c5")
            Me.columnc6 = MyBase.Columns("c6")
            Me.columnc7 = MyBase.Columns("c7")
            Me.columnc8 = MyBase.Columns("c8")
            Me.columnc9 = MyBase.Columns("c9")
            Me.columnc10 = MyBase.Columns("c10")
            Me.columnc11 = MyBase.Columns("c11")
            Me.columnc12 = MyBase.Columns("c12")
            Me.columnc13 = MyBase.Columns("c13")
            Me.columnc14 = MyBase.Columns("c14")
            Me.columnc15 = MyBase.Columns("c15")
            Me.columnc16 = MyBase.Columns("c16")
            Me.columnc17 = MyBase.Columns("c17")
            Me.columnc18 = MyBase.Columns("c18")
            Me.columnc19 = MyBase.Columns("c19")
            Me.columnc20 = MyBase.Columns("c20")
            Me.columnc21 = MyBase.Columns("c21")
            Me.columnc22 = MyBase.Columns("c22")
            Me.columnc23 = MyBase.Columns("c23")
            Me.columnc24 = MyBase.Columns("c24")
            Me.columnc25 = MyBase.Columns("c25")
            Me.columnc26 = MyBase.Columns("c26")
            Me.columnc27 = MyBase.Columns("c27")
            Me.columnc28 = MyBase.Columns("c28")
            Me.columnc29 = MyBase.Columns("c29")
            Me.columnc30 = MyBase.Columns("c30")
            Me.columnc31 = MyBase.Columns("c31")
            Me.columns1 = MyBase.Columns("s1")
            Me.columns2 = MyBase.Columns("s2")
            Me.columns3 = MyBase.Columns("s3")
            Me.columns4 = MyBase.Columns("s4")
            Me.columns5 = MyBase.Columns("s5")
            Me.columns6 = MyBase.Columns("s6")
            Me.columns7 = MyBase.Columns("s7")
            Me.columns8 = MyBase.Columns("s8")
            Me.columns9 = MyBase.Columns("s9")
            Me.columns10 = MyBase.Columns("s10")
            Me.columns11 = MyBase.Columns("s11")
            Me.columns12 = MyBase.Columns("s12")
            Me.columns13 = MyBase.Columns("s13")
            Me.columns14 = MyBase.Columns("s14")
            Me.columns15 = MyBase.Columns("s15")
            Me.columns16 = MyBase.Columns("s16")
            Me.columns17 = MyBase.Columns("s17")
            Me.columns18 = MyBase.Columns("s18")
            Me.columns19 = MyBase.Columns("s19")
            Me.columns20 = MyBase.Columns("s20")
            Me.columns21 = MyBase.Columns("s21")
            Me.columns22 = MyBase.Columns("s22")
            Me.columns23 = MyBase.Columns("s23")
            Me.columns24 = MyBase.Columns("s24")
            Me.columns25 = MyBase.Columns("s25")
            Me.columns26 = MyBase.Columns("s26")
            Me.columns27 = MyBase.Columns("s27")
            Me.columns28 = MyBase.Columns("s28")
            Me.columns29 = MyBase.Columns("s29")
            Me.columns30 = MyBase.Columns("s30")
            Me.columns31 = MyBase.Columns("s31")
            Me.columns32 = MyBase.Columns("s32")
        End Sub
        
    End Class
    
End Class
