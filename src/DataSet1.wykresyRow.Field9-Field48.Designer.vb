Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class wykresyRow
        Inherits Global.System.Data.DataRow
        
        Private tablewykresy As wykresyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field9() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field9Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field9' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field10() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field10Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field10' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field11() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field11Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field11' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field12() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field12Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field12' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field13() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field13Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field13' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field14() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field14Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field14' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field15() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field15Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field15' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field16() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field16Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field16' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field17() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field17Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field17' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field18() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field18Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field18' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field19() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field19Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field19' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field20() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field20Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field20' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field21() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field21Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field21' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field22() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field22Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field22' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field23() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field23Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field23' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field24() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field24Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field24' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field25() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field25Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field25' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field26() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field26Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field26' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field27() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field27Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field27' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field28() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field28Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field28' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field29() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field29Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field29' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field30() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field30Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field30' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field31() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field31Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field31' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field32() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field32Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field32' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field33() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field33Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field33' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field34() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field34Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field34' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field35() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field35Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field35' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field36() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field36Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field36' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field37() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field37Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field37' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field38() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field38Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field38' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field39() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field39Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field39' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field40() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field40Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field40' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field41() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field41Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field41' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field42() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field42Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field42' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field43() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field43Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field43' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field44() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field44Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field44' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field45() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field45Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field45' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field46() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field46Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field46' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field47() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field47Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field47' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field48() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewykresy.Field48Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field48' in table 'wykresy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewykresy.Field48Column) = value
            End Set
        End Property
        
    End Class
    
End Class
