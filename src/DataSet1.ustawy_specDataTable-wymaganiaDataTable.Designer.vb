Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ustawy_specDataTable
        Inherits Global.System.Data.TypedTableBase(Of ustawy_specRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LP_UNIQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLP_UNIQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LP_PIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLP_PIIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DZIALYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDZIALY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USTAWAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSTAWA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WYMAGANIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWYMAGANIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LP_OLDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLP_OLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WYBRANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWYBRANO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L_PYTANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_PYTAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L_ODPOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ODPOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L_POPRAWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_POPRAW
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ustawy_specRow
            Get
                Return CType(Me.Rows(index),ustawy_specRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addustawy_specRow(ByVal row As ustawy_specRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addustawy_specRow( _
                    ByVal LP_UNIQ As Long,  _
                    ByVal LP_PIIB As String,  _
                    ByVal DZIALY As Long,  _
                    ByVal USTAWA As String,  _
                    ByVal WYMAGANIA As Long,  _
                    ByVal LP_OLD As Long,  _
                    ByVal LP As String,  _
                    ByVal WYBRANO As Long,  _
                    ByVal L_PYTAN As Long,  _
                    ByVal L_ODPOW As Long,  _
                    ByVal L_POPRAW As Long) As ustawy_specRow
            Dim rowustawy_specRow As ustawy_specRow = CType(Me.NewRow,ustawy_specRow)
            Dim columnValuesArray() As Object = New Object() {LP_UNIQ, LP_PIIB, DZIALY, USTAWA, WYMAGANIA, LP_OLD, LP, WYBRANO, L_PYTAN, L_ODPOW, L_POPRAW}
            rowustawy_specRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowustawy_specRow)
            Return rowustawy_specRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLP_UNIQ(ByVal LP_UNIQ As Long) As ustawy_specRow
            Return CType(Me.Rows.Find(New Object() {LP_UNIQ}),ustawy_specRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ustawy_specDataTable = CType(MyBase.Clone,ustawy_specDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ustawy_specDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLP_UNIQ = MyBase.Columns("LP_UNIQ")
            Me.columnLP_PIIB = MyBase.Columns("LP_PIIB")
            Me.columnDZIALY = MyBase.Columns("DZIALY")
            Me.columnUSTAWA = MyBase.Columns("USTAWA")
            Me.columnWYMAGANIA = MyBase.Columns("WYMAGANIA")
            Me.columnLP_OLD = MyBase.Columns("LP_OLD")
            Me.columnLP = MyBase.Columns("LP")
            Me.columnWYBRANO = MyBase.Columns("WYBRANO")
            Me.columnL_PYTAN = MyBase.Columns("L_PYTAN")
            Me.columnL_ODPOW = MyBase.Columns("L_ODPOW")
            Me.columnL_POPRAW = MyBase.Columns("L_POPRAW")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLP_UNIQ = New Global.System.Data.DataColumn("LP_UNIQ", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP_UNIQ)
            Me.columnLP_PIIB = New Global.System.Data.DataColumn("LP_PIIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP_PIIB)
            Me.columnDZIALY = New Global.System.Data.DataColumn("DZIALY", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDZIALY)
            Me.columnUSTAWA = New Global.System.Data.DataColumn("USTAWA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSTAWA)
            Me.columnWYMAGANIA = New Global.System.Data.DataColumn("WYMAGANIA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWYMAGANIA)
            Me.columnLP_OLD = New Global.System.Data.DataColumn("LP_OLD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP_OLD)
            Me.columnLP = New Global.System.Data.DataColumn("LP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP)
            Me.columnWYBRANO = New Global.System.Data.DataColumn("WYBRANO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWYBRANO)
            Me.columnL_PYTAN = New Global.System.Data.DataColumn("L_PYTAN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_PYTAN)
            Me.columnL_ODPOW = New Global.System.Data.DataColumn("L_ODPOW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ODPOW)
            Me.columnL_POPRAW = New Global.System.Data.DataColumn("L_POPRAW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_POPRAW)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLP_UNIQ}, true))
            Me.columnLP_UNIQ.AllowDBNull = false
            Me.columnLP_UNIQ.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newustawy_specRow() As ustawy_specRow
            Return CType(Me.NewRow,ustawy_specRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ustawy_specRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ustawy_specRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ustawy_specRowChangedEvent) Is Nothing) Then
                RaiseEvent ustawy_specRowChanged(Me, New ustawy_specRowChangeEvent(CType(e.Row,ustawy_specRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ustawy_specRowChangingEvent) Is Nothing) Then
                RaiseEvent ustawy_specRowChanging(Me, New ustawy_specRowChangeEvent(CType(e.Row,ustawy_specRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ustawy_specRowDeletedEvent) Is Nothing) Then
                RaiseEvent ustawy_specRowDeleted(Me, New ustawy_specRowChangeEvent(CType(e.Row,ustawy_specRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ustawy_specRowDeletingEvent) Is Nothing) Then
                RaiseEvent ustawy_specRowDeleting(Me, New ustawy_specRowChangeEvent(CType(e.Row,ustawy_specRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeustawy_specRow(ByVal row As ustawy_specRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ustawy_specDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class wymaganiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of wymaganiaRow)
        
        Private columnLP As Global.System.Data.DataColumn
        
        Private _columnA_P As Global.System.Data.DataColumn
        
        Private _columnA_W As Global.System.Data.DataColumn
        
        Private _columnA_PO As Global.System.Data.DataColumn
        
        Private _columnA_WO As Global.System.Data.DataColumn
        
        Private _columnKB_P As Global.System.Data.DataColumn
        
        Private _columnKB_W As Global.System.Data.DataColumn
        
        Private _columnKB_PO As Global.System.Data.DataColumn
        
        Private _columnKB_WO As Global.System.Data.DataColumn
        
        Private _columnID_P As Global.System.Data.DataColumn
        
        Private _columnID_W As Global.System.Data.DataColumn
        
        Private _columnID_PO As Global.System.Data.DataColumn
        
        Private _columnID_WO As Global.System.Data.DataColumn
        
        Private _columnIM_P As Global.System.Data.DataColumn
        
        Private _columnIM_W As Global.System.Data.DataColumn
        
        Private _columnIM_PO As Global.System.Data.DataColumn
        
        Private _columnIM_WO As Global.System.Data.DataColumn
        
        Private _columnIKI_P As Global.System.Data.DataColumn
        
        Private _columnIKI_W As Global.System.Data.DataColumn
        
        Private _columnIKI_PO As Global.System.Data.DataColumn
        
        Private _columnIKI_WO As Global.System.Data.DataColumn
        
        Private _columnIKZ_P As Global.System.Data.DataColumn
        
        Private _columnIKZ_W As Global.System.Data.DataColumn
        
        Private _columnIKZ_PO As Global.System.Data.DataColumn
        
        Private _columnIKZ_WO As Global.System.Data.DataColumn
        
        Private _columnIH_P As Global.System.Data.DataColumn
        
        Private _columnIH_W As Global.System.Data.DataColumn
        
        Private _columnIH_PO As Global.System.Data.DataColumn
        
        Private _columnIH_WO As Global.System.Data.DataColumn
        
        Private _columnW_P As Global.System.Data.DataColumn
        
        Private _columnW_W As Global.System.Data.DataColumn
        
        Private _columnW_PO As Global.System.Data.DataColumn
        
        Private _columnW_WO As Global.System.Data.DataColumn
        
        Private _columnIT_P As Global.System.Data.DataColumn
        
        Private _columnIT_W As Global.System.Data.DataColumn
        
        Private _columnIT_PO As Global.System.Data.DataColumn
        
        Private _columnIT_WO As Global.System.Data.DataColumn
        
        Private _columnIS_P As Global.System.Data.DataColumn
        
        Private _columnIS_W As Global.System.Data.DataColumn
        
        Private _columnIS_PO As Global.System.Data.DataColumn
        
        Private _columnIS_WO As Global.System.Data.DataColumn
        
        Private _columnIE_P As Global.System.Data.DataColumn
        
        Private _columnIE_W As Global.System.Data.DataColumn
        
        Private _columnIE_PO As Global.System.Data.DataColumn
        
        Private _columnIE_WO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "wymagania"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _A_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnA_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _A_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnA_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _A_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnA_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _A_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnA_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _KB_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKB_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _KB_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKB_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _KB_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKB_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _KB_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKB_WO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_POColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_PO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_WOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_WO
            End Get
        End Property
        
    End Class
    
End Class
