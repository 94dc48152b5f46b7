Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ustawy_specRow
        Inherits Global.System.Data.DataRow
        
        Private tableustawy_spec As ustawy_specDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LP_UNIQ() As Long
            Get
                Return CType(Me(Me.tableustawy_spec.LP_UNIQColumn),Long)
            End Get
            Set
                Me(Me.tableustawy_spec.LP_UNIQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LP_PIIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.LP_PIIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LP_PIIB' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.LP_PIIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DZIALY() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.DZIALYColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DZIALY' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.DZIALYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USTAWA() As String
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.USTAWAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USTAWA' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.USTAWAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WYMAGANIA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.WYMAGANIAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WYMAGANIA' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.WYMAGANIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LP_OLD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.LP_OLDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LP_OLD' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.LP_OLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LP() As String
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.LPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LP' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.LPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WYBRANO() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.WYBRANOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WYBRANO' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.WYBRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L_PYTAN() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.L_PYTANColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_PYTAN' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.L_PYTANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L_ODPOW() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.L_ODPOWColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_ODPOW' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.L_ODPOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L_POPRAW() As Long
            Get
                Try 
                    Return CType(Me(Me.tableustawy_spec.L_POPRAWColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_POPRAW' in table 'ustawy_spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableustawy_spec.L_POPRAWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLP_PIIBNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.LP_PIIBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLP_PIIBNull()
            Me(Me.tableustawy_spec.LP_PIIBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDZIALYNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.DZIALYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDZIALYNull()
            Me(Me.tableustawy_spec.DZIALYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUSTAWANull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.USTAWAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUSTAWANull()
            Me(Me.tableustawy_spec.USTAWAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWYMAGANIANull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.WYMAGANIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWYMAGANIANull()
            Me(Me.tableustawy_spec.WYMAGANIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLP_OLDNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.LP_OLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLP_OLDNull()
            Me(Me.tableustawy_spec.LP_OLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLPNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.LPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLPNull()
            Me(Me.tableustawy_spec.LPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWYBRANONull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.WYBRANOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWYBRANONull()
            Me(Me.tableustawy_spec.WYBRANOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsL_PYTANNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.L_PYTANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetL_PYTANNull()
            Me(Me.tableustawy_spec.L_PYTANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsL_ODPOWNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.L_ODPOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetL_ODPOWNull()
            Me(Me.tableustawy_spec.L_ODPOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsL_POPRAWNull() As Boolean
            Return Me.IsNull(Me.tableustawy_spec.L_POPRAWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetL_POPRAWNull()
            Me(Me.tableustawy_spec.L_POPRAWColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class wymaganiaRow
        Inherits Global.System.Data.DataRow
        
        Private tablewymagania As wymaganiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablewymagania = CType(Me.Table,wymaganiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LP() As Long
            Get
                Return CType(Me(Me.tablewymagania.LPColumn),Long)
            End Get
            Set
                Me(Me.tablewymagania.LPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _A_P() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._A_PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A-P' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._A_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _A_W() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._A_WColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A-W' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._A_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _A_PO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._A_POColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A-PO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._A_POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _A_WO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._A_WOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A-WO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._A_WOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _KB_P() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._KB_PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KB-P' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._KB_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _KB_W() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._KB_WColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KB-W' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._KB_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _KB_PO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._KB_POColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KB-PO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._KB_POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _KB_WO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._KB_WOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KB-WO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._KB_WOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_P() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._ID_PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-P' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._ID_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_W() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._ID_WColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-W' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._ID_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_PO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._ID_POColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-PO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._ID_POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_WO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._ID_WOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-WO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._ID_WOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IM_P() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IM_PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM-P' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IM_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IM_W() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IM_WColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM-W' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IM_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IM_PO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IM_POColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM-PO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IM_POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IM_WO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IM_WOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM-WO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IM_WOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IKI_P() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IKI_PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IKI-P' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IKI_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IKI_W() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IKI_WColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IKI-W' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IKI_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IKI_PO() As Long
            Get
                Try 
                    Return CType(Me(Me.tablewymagania._IKI_POColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IKI-PO' in table 'wymagania' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewymagania._IKI_POColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
