Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblСотрудникиRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblСотрудники As tblСотрудникиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblСотрудники = CType(Me.Table,tblСотрудникиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д10' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д11' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д12' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д13' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д14' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д15' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д16' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д17' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д18' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д19' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д20' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д21' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д22' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д23() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д23' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д24() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д24' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д25() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д25' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д26() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д26' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д27() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д27' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д28() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д28' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д29() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д29' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д30() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д30' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property д31() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.д31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'д31' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.д31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property СледМесяц() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.СледМесяцColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'СледМесяц' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.СледМесяцColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ИтогоМолоко() As String
            Get
                Return CType(Me(Me.tabletblСотрудники.ИтогоМолокоColumn),String)
            End Get
            Set
                Me(Me.tabletblСотрудники.ИтогоМолокоColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c1' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c2' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c3' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c4' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c5' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c6' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c7' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c8' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c9' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c10' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c11' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c12' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c13' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c14' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c15' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c15Column) = value
            End Set
        End Property
        
    End Class
    
End Class
