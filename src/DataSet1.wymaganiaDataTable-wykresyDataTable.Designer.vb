Option Strict Off
Option Explicit On
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class wymaganiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of wymaganiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLP = New Global.System.Data.DataColumn("LP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP)
            Me._columnA_P = New Global.System.Data.DataColumn("A-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnA_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnA_P")
            Me._columnA_P.ExtendedProperties.Add("Generator_UserColumnName", "A-P")
            MyBase.Columns.Add(Me._columnA_P)
            Me._columnA_W = New Global.System.Data.DataColumn("A-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnA_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnA_W")
            Me._columnA_W.ExtendedProperties.Add("Generator_UserColumnName", "A-W")
            MyBase.Columns.Add(Me._columnA_W)
            Me._columnA_PO = New Global.System.Data.DataColumn("A-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnA_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnA_PO")
            Me._columnA_PO.ExtendedProperties.Add("Generator_UserColumnName", "A-PO")
            MyBase.Columns.Add(Me._columnA_PO)
            Me._columnA_WO = New Global.System.Data.DataColumn("A-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnA_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnA_WO")
            Me._columnA_WO.ExtendedProperties.Add("Generator_UserColumnName", "A-WO")
            MyBase.Columns.Add(Me._columnA_WO)
            Me._columnKB_P = New Global.System.Data.DataColumn("KB-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKB_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKB_P")
            Me._columnKB_P.ExtendedProperties.Add("Generator_UserColumnName", "KB-P")
            MyBase.Columns.Add(Me._columnKB_P)
            Me._columnKB_W = New Global.System.Data.DataColumn("KB-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKB_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKB_W")
            Me._columnKB_W.ExtendedProperties.Add("Generator_UserColumnName", "KB-W")
            MyBase.Columns.Add(Me._columnKB_W)
            Me._columnKB_PO = New Global.System.Data.DataColumn("KB-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKB_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKB_PO")
            Me._columnKB_PO.ExtendedProperties.Add("Generator_UserColumnName", "KB-PO")
            MyBase.Columns.Add(Me._columnKB_PO)
            Me._columnKB_WO = New Global.System.Data.DataColumn("KB-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKB_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKB_WO")
            Me._columnKB_WO.ExtendedProperties.Add("Generator_UserColumnName", "KB-WO")
            MyBase.Columns.Add(Me._columnKB_WO)
            Me._columnID_P = New Global.System.Data.DataColumn("ID-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_P")
            Me._columnID_P.ExtendedProperties.Add("Generator_UserColumnName", "ID-P")
            MyBase.Columns.Add(Me._columnID_P)
            Me._columnID_W = New Global.System.Data.DataColumn("ID-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_W")
            Me._columnID_W.ExtendedProperties.Add("Generator_UserColumnName", "ID-W")
            MyBase.Columns.Add(Me._columnID_W)
            Me._columnID_PO = New Global.System.Data.DataColumn("ID-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_PO")
            Me._columnID_PO.ExtendedProperties.Add("Generator_UserColumnName", "ID-PO")
            MyBase.Columns.Add(Me._columnID_PO)
            Me._columnID_WO = New Global.System.Data.DataColumn("ID-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_WO")
            Me._columnID_WO.ExtendedProperties.Add("Generator_UserColumnName", "ID-WO")
            MyBase.Columns.Add(Me._columnID_WO)
            Me._columnIM_P = New Global.System.Data.DataColumn("IM-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIM_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIM_P")
            Me._columnIM_P.ExtendedProperties.Add("Generator_UserColumnName", "IM-P")
            MyBase.Columns.Add(Me._columnIM_P)
            Me._columnIM_W = New Global.System.Data.DataColumn("IM-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIM_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIM_W")
            Me._columnIM_W.ExtendedProperties.Add("Generator_UserColumnName", "IM-W")
            MyBase.Columns.Add(Me._columnIM_W)
            Me._columnIM_PO = New Global.System.Data.DataColumn("IM-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIM_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIM_PO")
            Me._columnIM_PO.ExtendedProperties.Add("Generator_UserColumnName", "IM-PO")
            MyBase.Columns.Add(Me._columnIM_PO)
            Me._columnIM_WO = New Global.System.Data.DataColumn("IM-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIM_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIM_WO")
            Me._columnIM_WO.ExtendedProperties.Add("Generator_UserColumnName", "IM-WO")
            MyBase.Columns.Add(Me._columnIM_WO)
            Me._columnIKI_P = New Global.System.Data.DataColumn("IKI-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKI_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKI_P")
            Me._columnIKI_P.ExtendedProperties.Add("Generator_UserColumnName", "IKI-P")
            MyBase.Columns.Add(Me._columnIKI_P)
            Me._columnIKI_W = New Global.System.Data.DataColumn("IKI-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKI_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKI_W")
            Me._columnIKI_W.ExtendedProperties.Add("Generator_UserColumnName", "IKI-W")
            MyBase.Columns.Add(Me._columnIKI_W)
            Me._columnIKI_PO = New Global.System.Data.DataColumn("IKI-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKI_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKI_PO")
            Me._columnIKI_PO.ExtendedProperties.Add("Generator_UserColumnName", "IKI-PO")
            MyBase.Columns.Add(Me._columnIKI_PO)
            Me._columnIKI_WO = New Global.System.Data.DataColumn("IKI-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKI_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKI_WO")
            Me._columnIKI_WO.ExtendedProperties.Add("Generator_UserColumnName", "IKI-WO")
            MyBase.Columns.Add(Me._columnIKI_WO)
            Me._columnIKZ_P = New Global.System.Data.DataColumn("IKZ-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKZ_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKZ_P")
            Me._columnIKZ_P.ExtendedProperties.Add("Generator_UserColumnName", "IKZ-P")
            MyBase.Columns.Add(Me._columnIKZ_P)
            Me._columnIKZ_W = New Global.System.Data.DataColumn("IKZ-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKZ_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKZ_W")
            Me._columnIKZ_W.ExtendedProperties.Add("Generator_UserColumnName", "IKZ-W")
            MyBase.Columns.Add(Me._columnIKZ_W)
            Me._columnIKZ_PO = New Global.System.Data.DataColumn("IKZ-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKZ_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKZ_PO")
            Me._columnIKZ_PO.ExtendedProperties.Add("Generator_UserColumnName", "IKZ-PO")
            MyBase.Columns.Add(Me._columnIKZ_PO)
            Me._columnIKZ_WO = New Global.System.Data.DataColumn("IKZ-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIKZ_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIKZ_WO")
            Me._columnIKZ_WO.ExtendedProperties.Add("Generator_UserColumnName", "IKZ-WO")
            MyBase.Columns.Add(Me._columnIKZ_WO)
            Me._columnIH_P = New Global.System.Data.DataColumn("IH-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIH_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIH_P")
            Me._columnIH_P.ExtendedProperties.Add("Generator_UserColumnName", "IH-P")
            MyBase.Columns.Add(Me._columnIH_P)
            Me._columnIH_W = New Global.System.Data.DataColumn("IH-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIH_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIH_W")
            Me._columnIH_W.ExtendedProperties.Add("Generator_UserColumnName", "IH-W")
            MyBase.Columns.Add(Me._columnIH_W)
            Me._columnIH_PO = New Global.System.Data.DataColumn("IH-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIH_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIH_PO")
            Me._columnIH_PO.ExtendedProperties.Add("Generator_UserColumnName", "IH-PO")
            MyBase.Columns.Add(Me._columnIH_PO)
            Me._columnIH_WO = New Global.System.Data.DataColumn("IH-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIH_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIH_WO")
            Me._columnIH_WO.ExtendedProperties.Add("Generator_UserColumnName", "IH-WO")
            MyBase.Columns.Add(Me._columnIH_WO)
            Me._columnW_P = New Global.System.Data.DataColumn("W-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnW_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnW_P")
            Me._columnW_P.ExtendedProperties.Add("Generator_UserColumnName", "W-P")
            MyBase.Columns.Add(Me._columnW_P)
            Me._columnW_W = New Global.System.Data.DataColumn("W-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnW_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnW_W")
            Me._columnW_W.ExtendedProperties.Add("Generator_UserColumnName", "W-W")
            MyBase.Columns.Add(Me._columnW_W)
            Me._columnW_PO = New Global.System.Data.DataColumn("W-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnW_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnW_PO")
            Me._columnW_PO.ExtendedProperties.Add("Generator_UserColumnName", "W-PO")
            MyBase.Columns.Add(Me._columnW_PO)
            Me._columnW_WO = New Global.System.Data.DataColumn("W-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnW_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnW_WO")
            Me._columnW_WO.ExtendedProperties.Add("Generator_UserColumnName", "W-WO")
            MyBase.Columns.Add(Me._columnW_WO)
            Me._columnIT_P = New Global.System.Data.DataColumn("IT-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIT_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIT_P")
            Me._columnIT_P.ExtendedProperties.Add("Generator_UserColumnName", "IT-P")
            MyBase.Columns.Add(Me._columnIT_P)
            Me._columnIT_W = New Global.System.Data.DataColumn("IT-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIT_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIT_W")
            Me._columnIT_W.ExtendedProperties.Add("Generator_UserColumnName", "IT-W")
            MyBase.Columns.Add(Me._columnIT_W)
            Me._columnIT_PO = New Global.System.Data.DataColumn("IT-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIT_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIT_PO")
            Me._columnIT_PO.ExtendedProperties.Add("Generator_UserColumnName", "IT-PO")
            MyBase.Columns.Add(Me._columnIT_PO)
            Me._columnIT_WO = New Global.System.Data.DataColumn("IT-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIT_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIT_WO")
            Me._columnIT_WO.ExtendedProperties.Add("Generator_UserColumnName", "IT-WO")
            MyBase.Columns.Add(Me._columnIT_WO)
            Me._columnIS_P = New Global.System.Data.DataColumn("IS-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIS_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIS_P")
            Me._columnIS_P.ExtendedProperties.Add("Generator_UserColumnName", "IS-P")
            MyBase.Columns.Add(Me._columnIS_P)
            Me._columnIS_W = New Global.System.Data.DataColumn("IS-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIS_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIS_W")
            Me._columnIS_W.ExtendedProperties.Add("Generator_UserColumnName", "IS-W")
            MyBase.Columns.Add(Me._columnIS_W)
            Me._columnIS_PO = New Global.System.Data.DataColumn("IS-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIS_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIS_PO")
            Me._columnIS_PO.ExtendedProperties.Add("Generator_UserColumnName", "IS-PO")
            MyBase.Columns.Add(Me._columnIS_PO)
            Me._columnIS_WO = New Global.System.Data.DataColumn("IS-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIS_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIS_WO")
            Me._columnIS_WO.ExtendedProperties.Add("Generator_UserColumnName", "IS-WO")
            MyBase.Columns.Add(Me._columnIS_WO)
            Me._columnIE_P = New Global.System.Data.DataColumn("IE-P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIE_P.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIE_P")
            Me._columnIE_P.ExtendedProperties.Add("Generator_UserColumnName", "IE-P")
            MyBase.Columns.Add(Me._columnIE_P)
            Me._columnIE_W = New Global.System.Data.DataColumn("IE-W", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIE_W.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIE_W")
            Me._columnIE_W.ExtendedProperties.Add("Generator_UserColumnName", "IE-W")
            MyBase.Columns.Add(Me._columnIE_W)
            Me._columnIE_PO = New Global.System.Data.DataColumn("IE-PO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIE_PO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIE_PO")
            Me._columnIE_PO.ExtendedProperties.Add("Generator_UserColumnName", "IE-PO")
            MyBase.Columns.Add(Me._columnIE_PO)
            Me._columnIE_WO = New Global.System.Data.DataColumn("IE-WO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIE_WO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIE_WO")
            Me._columnIE_WO.ExtendedProperties.Add("Generator_UserColumnName", "IE-WO")
            MyBase.Columns.Add(Me._columnIE_WO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLP}, true))
            Me.columnLP.AllowDBNull = false
            Me.columnLP.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewwymaganiaRow() As wymaganiaRow
            Return CType(Me.NewRow,wymaganiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New wymaganiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(wymaganiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent wymaganiaRowChanged(Me, New wymaganiaRowChangeEvent(CType(e.Row,wymaganiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent wymaganiaRowChanging(Me, New wymaganiaRowChangeEvent(CType(e.Row,wymaganiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent wymaganiaRowDeleted(Me, New wymaganiaRowChangeEvent(CType(e.Row,wymaganiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent wymaganiaRowDeleting(Me, New wymaganiaRowChangeEvent(CType(e.Row,wymaganiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovewymaganiaRow(ByVal row As wymaganiaRow)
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
            attribute2.FixedValue = "wymaganiaDataTable"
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
    Partial Public Class wykresyDataTable
        Inherits Global.System.Data.TypedTableBase(Of wykresyRow)
        
        Private columnLP As Global.System.Data.DataColumn
        
        Private columnLP2 As Global.System.Data.DataColumn
        
        Private columnUSTAWA As Global.System.Data.DataColumn
        
        Private columnL_ODPOW As Global.System.Data.DataColumn
        
        Private columnDZIALY As Global.System.Data.DataColumn
        
        Private columnWYMAGANIA As Global.System.Data.DataColumn
        
        Private columnWYBRANO As Global.System.Data.DataColumn
        
        Private columnZAPIS As Global.System.Data.DataColumn
        
        Private columnAKT_NR As Global.System.Data.DataColumn
        
        Private columnField1 As Global.System.Data.DataColumn
        
        Private columnField2 As Global.System.Data.DataColumn
        
        Private columnField3 As Global.System.Data.DataColumn
        
        Private columnField4 As Global.System.Data.DataColumn
        
        Private columnField5 As Global.System.Data.DataColumn
        
        Private columnField6 As Global.System.Data.DataColumn
        
        Private columnField7 As Global.System.Data.DataColumn
        
        Private columnField8 As Global.System.Data.DataColumn
        
        Private columnField9 As Global.System.Data.DataColumn
        
        Private columnField10 As Global.System.Data.DataColumn
        
        Private columnField11 As Global.System.Data.DataColumn
        
        Private columnField12 As Global.System.Data.DataColumn
        
        Private columnField13 As Global.System.Data.DataColumn
        
        Private columnField14 As Global.System.Data.DataColumn
        
        Private columnField15 As Global.System.Data.DataColumn
        
        Private columnField16 As Global.System.Data.DataColumn
        
        Private columnField17 As Global.System.Data.DataColumn
        
        Private columnField18 As Global.System.Data.DataColumn
        
        Private columnField19 As Global.System.Data.DataColumn
        
        Private columnField20 As Global.System.Data.DataColumn
        
        Private columnField21 As Global.System.Data.DataColumn
        
        Private columnField22 As Global.System.Data.DataColumn
        
        Private columnField23 As Global.System.Data.DataColumn
        
        Private columnField24 As Global.System.Data.DataColumn
        
        Private columnField25 As Global.System.Data.DataColumn
        
        Private columnField26 As Global.System.Data.DataColumn
        
        Private columnField27 As Global.System.Data.DataColumn
        
        Private columnField28 As Global.System.Data.DataColumn
        
        Private columnField29 As Global.System.Data.DataColumn
        
        Private columnField30 As Global.System.Data.DataColumn
        
        Private columnField31 As Global.System.Data.DataColumn
        
        Private columnField32 As Global.System.Data.DataColumn
        
        Private columnField33 As Global.System.Data.DataColumn
        
        Private columnField34 As Global.System.Data.DataColumn
        
        Private columnField35 As Global.System.Data.DataColumn
        
        Private columnField36 As Global.System.Data.DataColumn
        
        Private columnField37 As Global.System.Data.DataColumn
        
        Private columnField38 As Global.System.Data.DataColumn
        
        Private columnField39 As Global.System.Data.DataColumn
        
        Private columnField40 As Global.System.Data.DataColumn
        
        Private columnField41 As Global.System.Data.DataColumn
        
        Private columnField42 As Global.System.Data.DataColumn
        
        Private columnField43 As Global.System.Data.DataColumn
        
        Private columnField44 As Global.System.Data.DataColumn
        
        Private columnField45 As Global.System.Data.DataColumn
        
        Private columnField46 As Global.System.Data.DataColumn
        
        Private columnField47 As Global.System.Data.DataColumn
        
        Private columnField48 As Global.System.Data.DataColumn
        
        Private columnField49 As Global.System.Data.DataColumn
        
        Private columnField50 As Global.System.Data.DataColumn
        
        Private columnField51 As Global.System.Data.DataColumn
        
        Private columnField52 As Global.System.Data.DataColumn
        
        Private columnField53 As Global.System.Data.DataColumn
        
        Private columnField54 As Global.System.Data.DataColumn
        
        Private columnField55 As Global.System.Data.DataColumn
        
        Private columnField56 As Global.System.Data.DataColumn
        
        Private columnField57 As Global.System.Data.DataColumn
        
        Private columnField58 As Global.System.Data.DataColumn
        
        Private columnField59 As Global.System.Data.DataColumn
        
        Private columnField60 As Global.System.Data.DataColumn
        
        Private columnField61 As Global.System.Data.DataColumn
        
        Private columnField62 As Global.System.Data.DataColumn
        
        Private columnField63 As Global.System.Data.DataColumn
        
        Private columnField64 As Global.System.Data.DataColumn
        
        Private columnField65 As Global.System.Data.DataColumn
        
        Private columnField66 As Global.System.Data.DataColumn
        
        Private columnField67 As Global.System.Data.DataColumn
        
        Private columnField68 As Global.System.Data.DataColumn
        
        Private columnField69 As Global.System.Data.DataColumn
        
        Private columnField70 As Global.System.Data.DataColumn
        
        Private columnField71 As Global.System.Data.DataColumn
        
        Private columnField72 As Global.System.Data.DataColumn
        
        Private columnField73 As Global.System.Data.DataColumn
        
        Private columnField74 As Global.System.Data.DataColumn
        
        Private columnField75 As Global.System.Data.DataColumn
        
        Private columnField76 As Global.System.Data.DataColumn
        
        Private columnField77 As Global.System.Data.DataColumn
        
        Private columnField78 As Global.System.Data.DataColumn
        
        Private columnField79 As Global.System.Data.DataColumn
        
        Private columnField80 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wykresyRowChanging As wykresyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wykresyRowChanged As wykresyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wykresyRowDeleting As wykresyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event wykresyRowDeleted As wykresyRowChangeEventHandler
        
    End Class
    
End Class
