Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblСотрудникиRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c16' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c17' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c18' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c19' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c20' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c21' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c22' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c23() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c23' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c24() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c24' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c25() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c25' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c26() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c26' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c27() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c27' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c28() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c28' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c29() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c29' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c30() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c30' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c31() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.c31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'c31' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.c31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's1' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's2' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's3' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's4' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's5' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's6' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's7' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's8' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's9' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's10' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's11' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's12' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's13' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's14' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's15' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's16' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's17' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's18' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's19' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's20' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's21' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's22' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s23() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblСотрудники.s23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 's23' в таблице 'tblСотрудники' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblСотрудники.s23Column) = value
            End Set
        End Property
        
    End Class
    
End Class
