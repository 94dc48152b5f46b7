Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class wymaganiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of wymaganiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IM_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIM_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IM_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIM_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IM_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIM_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IM_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIM_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKI_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKI_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKI_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKI_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKI_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKI_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKI_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKI_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKZ_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKZ_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKZ_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKZ_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKZ_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKZ_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IKZ_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIKZ_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IH_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIH_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IH_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIH_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IH_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIH_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IH_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIH_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _W_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnW_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _W_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnW_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _W_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnW_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _W_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnW_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IT_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIT_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IT_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIT_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IT_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIT_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IT_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIT_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IS_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIS_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IS_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIS_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IS_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIS_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IS_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIS_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IE_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIE_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IE_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIE_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IE_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIE_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IE_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIE_WO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As wymaganiaRow
            Get
                Return CType(Me.Rows(index),wymaganiaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wymaganiaRowChanging As wymaganiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wymaganiaRowChanged As wymaganiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wymaganiaRowDeleting As wymaganiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wymaganiaRowDeleted As wymaganiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddwymaganiaRow(ByVal row As wymaganiaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddwymaganiaRow( _
                    ByVal LP As Long,  _
                    ByVal _A_P As Long,  _
                    ByVal _A_W As Long,  _
                    ByVal _A_PO As Long,  _
                    ByVal _A_WO As Long,  _
                    ByVal _KB_P As Long,  _
                    ByVal _KB_W As Long,  _
                    ByVal _KB_PO As Long,  _
                    ByVal _KB_WO As Long,  _
                    ByVal _ID_P As Long,  _
                    ByVal _ID_W As Long,  _
                    ByVal _ID_PO As Long,  _
                    ByVal _ID_WO As Long,  _
                    ByVal _IM_P As Long,  _
                    ByVal _IM_W As Long,  _
                    ByVal _IM_PO As Long,  _
                    ByVal _IM_WO As Long,  _
                    ByVal _IKI_P As Long,  _
                    ByVal _IKI_W As Long,  _
                    ByVal _IKI_PO As Long,  _
                    ByVal _IKI_WO As Long,  _
                    ByVal _IKZ_P As Long,  _
                    ByVal _IKZ_W As Long,  _
                    ByVal _IKZ_PO As Long,  _
                    ByVal _IKZ_WO As Long,  _
                    ByVal _IH_P As Long,  _
                    ByVal _IH_W As Long,  _
                    ByVal _IH_PO As Long,  _
                    ByVal _IH_WO As Long,  _
                    ByVal _W_P As Long,  _
                    ByVal _W_W As Long,  _
                    ByVal _W_PO As Long,  _
                    ByVal _W_WO As Long,  _
                    ByVal _IT_P As Long,  _
                    ByVal _IT_W As Long,  _
                    ByVal _IT_PO As Long,  _
                    ByVal _IT_WO As Long,  _
                    ByVal _IS_P As Long,  _
                    ByVal _IS_W As Long,  _
                    ByVal _IS_PO As Long,  _
                    ByVal _IS_WO As Long,  _
                    ByVal _IE_P As Long,  _
                    ByVal _IE_W As Long,  _
                    ByVal _IE_PO As Long,  _
                    ByVal _IE_WO As Long) As wymaganiaRow
            Dim wymaganiaRow1 As wymaganiaRow = CType(Me.NewRow,wymaganiaRow)
            Dim columnValuesArray() As Object = New Object() {LP, _A_P, _A_W, _A_PO, _A_WO, _KB_P, _KB_W, _KB_PO, _KB_WO, _ID_P, _ID_W, _ID_PO, _ID_WO, _IM_P, _IM_W, _IM_PO, _IM_WO, _IKI_P, _IKI_W, _IKI_PO, _IKI_WO, _IKZ_P, _IKZ_W, _IKZ_PO, _IKZ_WO, _IH_P, _IH_W, _IH_PO, _IH_WO, _W_P, _W_W, _W_PO, _W_WO, _IT_P, _IT_W, _IT_PO, _IT_WO, _IS_P, _IS_W, _IS_PO, _IS_WO, _IE_P, _IE_W, _IE_PO, _IE_WO}
            wymaganiaRow1.ItemArray = columnValuesArray
            Me.Rows.Add(wymaganiaRow1)
            Return wymaganiaRow1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLP(ByVal LP As Long) As wymaganiaRow
            Return CType(Me.Rows.Find(New Object() {LP}),wymaganiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As wymaganiaDataTable = CType(MyBase.Clone,wymaganiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New wymaganiaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLP = MyBase.Columns("LP")
            Me._columnA_P = MyBase.Columns("A-P")
            Me._columnA_W = MyBase.Columns("A-W")
            Me._columnA_PO = MyBase.Columns("A-PO")
            Me._columnA_WO = MyBase.Columns("A-WO")
            Me._columnKB_P = MyBase.Columns("KB-P")
            Me._columnKB_W = MyBase.Columns("KB-W")
            Me._columnKB_PO = MyBase.Columns("KB-PO")
            Me._columnKB_WO = MyBase.Columns("KB-WO")
            Me._columnID_P = MyBase.Columns("ID-P")
            Me._columnID_W = MyBase.Columns("ID-W")
            Me._columnID_PO = MyBase.Columns("ID-PO")
            Me._columnID_WO = MyBase.Columns("ID-WO")
            Me._columnIM_P = MyBase.Columns("IM-P")
            Me._columnIM_W = MyBase.Columns("IM-W")
            Me._columnIM_PO = MyBase.Columns("IM-PO")
            Me._columnIM_WO = MyBase.Columns("IM-WO")
            Me._columnIKI_P = MyBase.Columns("IKI-P")
            Me._columnIKI_W = MyBase.Columns("IKI-W")
            Me._columnIKI_PO = MyBase.Columns("IKI-PO")
            Me._columnIKI_WO = MyBase.Columns("IKI-WO")
            Me._columnIKZ_P = MyBase.Columns("IKZ-P")
            Me._columnIKZ_W = MyBase.Columns("IKZ-W")
            Me._columnIKZ_PO = MyBase.Columns("IKZ-PO")
            Me._columnIKZ_WO = MyBase.Columns("IKZ-WO")
            Me._columnIH_P = MyBase.Columns("IH-P")
            Me._columnIH_W = MyBase.Columns("IH-W")
            Me._columnIH_PO = MyBase.Columns("IH-PO")
            Me._columnIH_WO = MyBase.Columns("IH-WO")
            Me._columnW_P = MyBase.Columns("W-P")
            Me._columnW_W = MyBase.Columns("W-W")
            Me._columnW_PO = MyBase.Columns("W-PO")
            Me._columnW_WO = MyBase.Columns("W-WO")
            Me._columnIT_P = MyBase.Columns("IT-P")
            Me._columnIT_W = MyBase.Columns("IT-W")
            Me._columnIT_PO = MyBase.Columns("IT-PO")
            Me._columnIT_WO = MyBase.Columns("IT-WO")
            Me._columnIS_P = MyBase.Columns("IS-P")
            Me._columnIS_W = MyBase.Columns("IS-W")
            Me._columnIS_PO = MyBase.Columns("IS-PO")
            Me._columnIS_WO = MyBase.Columns("IS-WO")
            Me._columnIE_P = MyBase.Columns("IE-P")
            Me._columnIE_W = MyBase.Columns("IE-W")
            Me._columnIE_PO = MyBase.Columns("IE-PO")
            Me._columnIE_WO = MyBase.Columns("IE-WO")
        End Sub
        
    End Class
    
End Class
