Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pytania_specTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Devart.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Devart.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Common.DbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "pytania_spec"
            tableMapping.ColumnMappings.Add("LP", "LP")
            tableMapping.ColumnMappings.Add("NR", "NR")
            tableMapping.ColumnMappings.Add("PYTANIE", "PYTANIE")
            tableMapping.ColumnMappings.Add("ODP_A", "ODP_A")
            tableMapping.ColumnMappings.Add("ODP_C", "ODP_C")
            tableMapping.ColumnMappings.Add("POPR", "POPR")
            tableMapping.ColumnMappings.Add("PAR", "PAR")
            tableMapping.ColumnMappings.Add("TWOJA_ODP", "TWOJA_ODP")
            tableMapping.ColumnMappings.Add("WYBRANO", "WYBRANO")
            tableMapping.ColumnMappings.Add("SORT", "SORT")
            tableMapping.ColumnMappings.Add("ODP_B", "ODP_B")
            tableMapping.ColumnMappings.Add("KOLEJ_ODP", "KOLEJ_ODP")
            tableMapping.ColumnMappings.Add("TW_ODP_EXAM", "TW_ODP_EXAM")
            tableMapping.ColumnMappings.Add("KO_ODP_EXAM", "KO_ODP_EXAM")
            tableMapping.ColumnMappings.Add("DZIAL", "DZIAL")
            tableMapping.ColumnMappings.Add("ULUBIONE", "ULUBIONE")
            tableMapping.ColumnMappings.Add("TRUDNE_ILO", "TRUDNE_ILO")
            tableMapping.ColumnMappings.Add("TRUDNE_SUM", "TRUDNE_SUM")
            tableMapping.ColumnMappings.Add("PDP_HTML", "LP_OLD")
            tableMapping.ColumnMappings.Add("LP_OLD", "LP_OLD")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""pytania_spec"" WHERE ((""LP"" = :Original_LP) AND (""NR"" = :Orig"& _ 
                "inal_NR) AND ((:IsNull_PYTANIE = 1 AND ""PYTANIE"" IS NULL) OR (""PYTANIE"" = :Ori"& _ 
                "ginal_PYTANIE)) AND ((:IsNull_ODP_A = 1 AND ""ODP_A"" IS NULL) OR (""ODP_A"" = :Or"& _ 
                "iginal_ODP_A)) AND ((:IsNull_ODP_B = 1 AND ""ODP_B"" IS NULL) OR (""ODP_B"" = :Ori"& _ 
                "ginal_ODP_B)) AND ((:IsNull_ODP_C = 1 AND ""ODP_C"" IS NULL) OR (""ODP_C"" = :Orig"& _ 
                "inal_ODP_C)) AND ((:IsNull_POPR = 1 AND ""POPR"" IS NULL) OR (""POPR"" = :Original"& _ 
                "_POPR)) AND ((:IsNull_PAR = 1 AND ""PAR"" IS NULL) OR (""PAR"" = :Original_PAR)) AN"& _ 
                "D ((:IsNull_TWOJA_ODP = 1 AND ""TWOJA_ODP"" IS NULL) OR (""TWOJA_ODP"" = :Original"& _ 
                "_TWOJA_ODP)) AND ((:IsNull_WYBRANO = 1 AND ""WYBRANO"" IS NULL) OR (""WYBRANO"" = :"& _ 
                "Original_WYBRANO)) AND ((:IsNull_SORT = 1 AND ""SORT"" IS NULL) OR (""SORT"" = :Ori"& _ 
                "ginal_SORT)) AND ((:IsNull_KOLEJ_ODP = 1 AND ""KOLEJ_ODP"" IS NULL) OR (""KOLEJ_OD"& _ 
                "P"" = :Original_KOLEJ_ODP)) AND ((:IsNull_TW_ODP_EXAM = 1 AND ""TW_ODP_EXAM"" IS NU"& _ 
                "LL) OR (""TW_ODP_EXAM"" = :Original_TW_ODP_EXAM)) AND ((:IsNull_KO_ODP_EXAM = 1 A"& _ 
                "ND ""KO_ODP_EXAM"" IS NULL) OR (""KO_ODP_EXAM"" = :Original_KO_ODP_EXAM)) AND ((:I"& _ 
                "sNull_DZIAL = 1 AND ""DZIAL"" IS NULL) OR (""DZIAL"" = :Original_DZIAL)) AND ((:IsN"& _ 
                "ull_ULUBIONE = 1 AND ""ULUBIONE"" IS NULL) OR (""ULUBIONE"" = :Original_ULUBIONE))"& _ 
                " AND ((:IsNull_TRUDNE_ILO = 1 AND ""TRUDNE_ILO"" IS NULL) OR (""TRUDNE_ILO"" = :Ori"& _ 
                "ginal_TRUDNE_ILO)) AND ((:IsNull_TRUDNE_SUM = 1 AND ""TRUDNE_SUM"" IS NULL) OR (""TR"& _ 
                "UDNE_SUM"" = :Original_TRUDNE_SUM)) AND ((:IsNull_LP_OLD = 1 AND ""LP_OLD"" IS NUL"& _ 
                "L) OR (""LP_OLD"" = :Original_LP_OLD)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "LP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_NR"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "NR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PYTANIE"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "PYTANIE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PYTANIE"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PYTANIE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ODP_A"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ODP_A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ODP_A"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ODP_B"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ODP_B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ODP_B"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ODP_C"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ODP_C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ODP_C"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_POPR"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "POPR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_POPR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "POPR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PAR"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "PAR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PAR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PAR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TWOJA_ODP"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TWOJA_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TWOJA_ODP"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TWOJA_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WYBRANO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WYBRANO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WYBRANO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "WYBRANO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_SORT"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "SORT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SORT"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SORT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_KOLEJ_ODP"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KOLEJ_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KOLEJ_ODP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KOLEJ_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TW_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TW_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TW_ODP_EXAM"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TW_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_KO_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KO_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KO_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KO_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DZIAL"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "DZIAL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DZIAL"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "DZIAL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ULUBIONE"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ULUBIONE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ULUBIONE"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ULUBIONE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TRUDNE_ILO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_ILO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TRUDNE_ILO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_ILO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TRUDNE_SUM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_SUM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TRUDNE_SUM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_SUM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_LP_OLD"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "LP_OLD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LP_OLD"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LP_OLD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""pytania_spec"" (""LP"", ""NR"", ""PYTANIE"", ""ODP_A"", ""ODP_B"", ""ODP_"& _ 
                "C"", ""POPR"", ""PAR"", ""TWOJA_ODP"", ""WYBRANO"", ""SORT"", ""KOLEJ_ODP"", ""TW_ODP_EXAM"", ""KO"& _ 
                "_ODP_EXAM"", ""DZIAL"", ""ULUBIONE"", ""TRUDNE_ILO"", ""TRUDNE_SUM"", ""LP_OLD"") VALUES (:LP,"& _ 
                " :NR, :PYTANIE, :ODP_A, :ODP_B, :ODP_C, :POPR, :PAR, :TWOJA_ODP, :WYBRANO, :SORT, "& _ 
                ":KOLEJ_ODP, :TW_ODP_EXAM, :KO_ODP_EXAM, :DZIAL, :ULUBIONE, :TRUDNE_ILO, :TRUDNE_SU"& _ 
                "M, :LP_OLD)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "LP"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "NR"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "NR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PYTANIE"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PYTANIE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ODP_A"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_A"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ODP_B"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_B"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ODP_C"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_C"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "POPR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "POPR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PAR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PAR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TWOJA_ODP"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TWOJA_ODP"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WYBRANO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "WYBRANO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SORT"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SORT"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KOLEJ_ODP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KOLEJ_ODP"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TW_ODP_EXAM"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TW_ODP_EXAM"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KO_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KO_ODP_EXAM"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DZIAL"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "DZIAL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ULUBIONE"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ULUBIONE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TRUDNE_ILO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_ILO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TRUDNE_SUM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_SUM"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LP_OLD"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LP_OLD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""pytania_spec"" SET ""LP"" = :LP, ""NR"" = :NR, ""PYTANIE"" = :PYTANIE, ""O"& _ 
                "DP_A"" = :ODP_A, ""ODP_B"" = :ODP_B, ""ODP_C"" = :ODP_C, ""POPR"" = :POPR, ""PAR"" = :PA"& _ 
                "R, ""TWOJA_ODP"" = :TWOJA_ODP, ""WYBRANO"" = :WYBRANO, ""SORT"" = :SORT, ""KOLEJ_ODP"" "& _ 
                "= :KOLEJ_ODP, ""TW_ODP_EXAM"" = :TW_ODP_EXAM, ""KO_ODP_EXAM"" = :KO_ODP_EXAM, ""DZI"& _ 
                "AL"" = :DZIAL, ""ULUBIONE"" = :ULUBIONE, ""TRUDNE_ILO"" = :TRUDNE_ILO, ""TRUDNE_SUM"" "& _ 
                "= :TRUDNE_SUM, ""LP_OLD"" = :LP_OLD WHERE ((""LP"" = :Original_LP) AND (""NR"" = :Ori"& _ 
                "ginal_NR) AND ((:IsNull_PYTANIE = 1 AND ""PYTANIE"" IS NULL) OR (""PYTANIE"" = :Or"& _ 
                "iginal_PYTANIE)) AND ((:IsNull_ODP_A = 1 AND ""ODP_A"" IS NULL) OR (""ODP_A"" = :Or"& _ 
                "iginal_ODP_A)) AND ((:IsNull_ODP_B = 1 AND ""ODP_B"" IS NULL) OR (""ODP_B"" = :Ori"& _ 
                "ginal_ODP_B)) AND ((:IsNull_ODP_C = 1 AND ""ODP_C"" IS NULL) OR (""ODP_C"" = :Orig"& _ 
                "inal_ODP_C)) AND ((:IsNull_POPR = 1 AND ""POPR"" IS NULL) OR (""POPR"" = :Original"& _ 
                "_POPR)) AND ((:IsNull_PAR = 1 AND ""PAR"" IS NULL) OR (""PAR"" = :Original_PAR)) AN"& _ 
                "D ((:IsNull_TWOJA_ODP = 1 AND ""TWOJA_ODP"" IS NULL) OR (""TWOJA_ODP"" = :Original"& _ 
                "_TWOJA_ODP)) AND ((:IsNull_WYBRANO = 1 AND ""WYBRANO"" IS NULL) OR (""WYBRANO"" = :O"& _ 
                "riginal_WYBRANO)) AND ((:IsNull_SORT = 1 AND ""SORT"" IS NULL) OR (""SORT"" = :Orig"& _ 
                "inal_SORT)) AND ((:IsNull_KOLEJ_ODP = 1 AND ""KOLEJ_ODP"" IS NULL) OR (""KOLEJ_ODP"" "& _ 
                "= :Original_KOLEJ_ODP)) AND ((:IsNull_TW_ODP_EXAM = 1 AND ""TW_ODP_EXAM"" IS NULL)"& _ 
                " OR (""TW_ODP_EXAM"" = :Original_TW_ODP_EXAM)) AND ((:IsNull_KO_ODP_EXAM = 1 AND ""KO"& _ 
                "_ODP_EXAM"" IS NULL) OR (""KO_ODP_EXAM"" = :Original_KO_ODP_EXAM)) AND ((:IsNull_DZ"& _ 
                "IAL = 1 AND ""DZIAL"" IS NULL) OR (""DZIAL"" = :Original_DZIAL)) AND ((:IsNull_ULUB"& _ 
                "IONE = 1 AND ""ULUBIONE"" IS NULL) OR (""ULUBIONE"" = :Original_ULUBIONE)) AND ((:Is"& _ 
                "Null_TRUDNE_ILO = 1 AND ""TRUDNE_ILO"" IS NULL) OR (""TRUDNE_ILO"" = :Original_TRUDN"& _ 
                "E_ILO)) AND ((:IsNull_TRUDNE_SUM = 1 AND ""TRUDNE_SUM"" IS NULL) OR (""TRUDNE_SUM"""& _ 
                " = :Original_TRUDNE_SUM)) AND ((:IsNull_LP_OLD = 1 AND ""LP_OLD"" IS NULL) OR (""LP"& _ 
                "_OLD"" = :Original_LP_OLD)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "LP"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "NR"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "NR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PYTANIE"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PYTANIE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ODP_A"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_A"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ODP_B"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_B"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ODP_C"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_C"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "POPR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "POPR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PAR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PAR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TWOJA_ODP"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TWOJA_ODP"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WYBRANO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "WYBRANO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SORT"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SORT"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KOLEJ_ODP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KOLEJ_ODP"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TW_ODP_EXAM"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TW_ODP_EXAM"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KO_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KO_ODP_EXAM"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DZIAL"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "DZIAL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ULUBIONE"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ULUBIONE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TRUDNE_ILO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_ILO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TRUDNE_SUM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_SUM"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LP_OLD"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LP_OLD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "LP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_NR"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "NR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PYTANIE"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "PYTANIE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PYTANIE"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PYTANIE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ODP_A"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ODP_A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ODP_A"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ODP_B"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ODP_B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ODP_B"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ODP_C"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ODP_C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ODP_C"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ODP_C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_POPR"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "POPR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_POPR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "POPR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PAR"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "PAR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PAR"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "PAR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TWOJA_ODP"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TWOJA_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TWOJA_ODP"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TWOJA_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WYBRANO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WYBRANO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WYBRANO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "WYBRANO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_SORT"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "SORT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SORT"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SORT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_KOLEJ_ODP"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KOLEJ_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KOLEJ_ODP"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KOLEJ_ODP"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TW_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TW_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TW_ODP_EXAM"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "TW_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_KO_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KO_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KO_ODP_EXAM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KO_ODP_EXAM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DZIAL"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "DZIAL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DZIAL"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "DZIAL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ULUBIONE"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ULUBIONE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ULUBIONE"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ULUBIONE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TRUDNE_ILO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_ILO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TRUDNE_ILO"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_ILO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TRUDNE_SUM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_SUM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TRUDNE_SUM"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "TRUDNE_SUM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_LP_OLD"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "LP_OLD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LP_OLD"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LP_OLD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT LP, NR, PYTANIE, ODP_A, ODP_B, ODP_C, POPR, PAR, TWOJA_ODP, WYBRANO, SORT, "& _ 
                "KOLEJ_ODP, TW_ODP_EXAM, KO_ODP_EXAM, DZIAL, ULUBIONE, TRUDNE_ILO, TRUDNE_SUM, LP_"& _ 
                "OLD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   pytania_spec"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.pytania_specDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet1.pytania_specDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet1.pytania_specDataTable = New DataSet1.pytania_specDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.pytania_specDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
            Return Me.Adapter.Update(dataSet, "pytania_spec")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_LP As Long,  _
                    ByVal Original_NR As Long,  _
                    ByVal Original_PYTANIE As String,  _
                    ByVal Original_ODP_A As String,  _
                    ByVal Original_ODP_B As String,  _
                    ByVal Original_ODP_C As String,  _
                    ByVal Original_POPR As String,  _
                    ByVal Original_PAR As String,  _
                    ByVal Original_TWOJA_ODP As String,  _
                    ByVal Original_WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal Original_SORT As Global.System.Nullable(Of Long),  _
                    ByVal Original_KOLEJ_ODP As Global.System.Nullable(Of Long),  _
                    ByVal Original_TW_ODP_EXAM As String,  _
                    ByVal Original_KO_ODP_EXAM As Global.System.Nullable(Of Long),  _
                    ByVal Original_DZIAL As Global.System.Nullable(Of Long),  _
                    ByVal Original_ULUBIONE As Global.System.Nullable(Of Long),  _
                    ByVal Original_TRUDNE_ILO As Global.System.Nullable(Of Long),  _
                    ByVal Original_TRUDNE_SUM As Global.System.Nullable(Of Long),  _
                    ByVal Original_LP_OLD As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LP,Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_NR,Long)
            If (Original_PYTANIE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PYTANIE,String)
            End If
            If (Original_ODP_A Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ODP_A,String)
            End If
            If (Original_ODP_B Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ODP_B,String)
            End If
            If (Original_ODP_C Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ODP_C,String)
            End If
            If (Original_POPR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_POPR,String)
            End If
            If (Original_PAR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PAR,String)
            End If
            If (Original_TWOJA_ODP Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_TWOJA_ODP,String)
            End If
            If (Original_WYBRANO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_WYBRANO.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_SORT.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_SORT.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_KOLEJ_ODP.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_KOLEJ_ODP.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_TW_ODP_EXAM Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_TW_ODP_EXAM,String)
            End If
            If (Original_KO_ODP_EXAM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_KO_ODP_EXAM.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_DZIAL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_DZIAL.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_ULUBIONE.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_ULUBIONE.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_TRUDNE_ILO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_TRUDNE_ILO.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_TRUDNE_SUM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_TRUDNE_SUM.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_LP_OLD Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_LP_OLD,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal LP As Long,  _
                    ByVal NR As Long,  _
                    ByVal PYTANIE As String,  _
                    ByVal ODP_A As String,  _
                    ByVal ODP_B As String,  _
                    ByVal ODP_C As String,  _
                    ByVal POPR As String,  _
                    ByVal PAR As String,  _
                    ByVal TWOJA_ODP As String,  _
                    ByVal WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal SORT As Global.System.Nullable(Of Long),  _
                    ByVal KOLEJ_ODP As Global.System.Nullable(Of Long),  _
                    ByVal TW_ODP_EXAM As String,  _
                    ByVal KO_ODP_EXAM As Global.System.Nullable(Of Long),  _
                    ByVal DZIAL As Global.System.Nullable(Of Long),  _
                    ByVal ULUBIONE As Global.System.Nullable(Of Long),  _
                    ByVal TRUDNE_ILO As Global.System.Nullable(Of Long),  _
                    ByVal TRUDNE_SUM As Global.System.Nullable(Of Long),  _
                    ByVal LP_OLD As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(LP,Long)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(NR,Long)
            If (PYTANIE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PYTANIE,String)
            End If
            If (ODP_A Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ODP_A,String)
            End If
            If (ODP_B Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ODP_B,String)
            End If
            If (ODP_C Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ODP_C,String)
            End If
            If (POPR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(POPR,String)
            End If
            If (PAR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PAR,String)
            End If
            If (TWOJA_ODP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TWOJA_ODP,String)
            End If
            If (WYBRANO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WYBRANO.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SORT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SORT.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (KOLEJ_ODP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(KOLEJ_ODP.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TW_ODP_EXAM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TW_ODP_EXAM,String)
            End If
            If (KO_ODP_EXAM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(KO_ODP_EXAM.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DZIAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DZIAL.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ULUBIONE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ULUBIONE.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TRUDNE_ILO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TRUDNE_ILO.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TRUDNE_SUM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TRUDNE_SUM.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (LP_OLD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(LP_OLD,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal LP As Long,  _
                    ByVal NR As Long,  _
                    ByVal PYTANIE As String,  _
                    ByVal ODP_A As String,  _
                    ByVal ODP_B As String,  _
                    ByVal ODP_C As String,  _
                    ByVal POPR As String,  _
                    ByVal PAR As String,  _
                    ByVal TWOJA_ODP As String,  _
                    ByVal WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal SORT As Global.System.Nullable(Of Long),  _
                    ByVal KOLEJ_ODP As Global.System.Nullable(Of Long),  _
                    ByVal TW_ODP_EXAM As String,  _
                    ByVal KO_ODP_EXAM As Global.System.Nullable(Of Long),  _
                    ByVal DZIAL As Global.System.Nullable(Of Long),  _
                    ByVal ULUBIONE As Global.System.Nullable(Of Long),  _
                    ByVal TRUDNE_ILO As Global.System.Nullable(Of Long),  _
                    ByVal TRUDNE_SUM As Global.System.Nullable(Of Long),  _
                    ByVal LP_OLD As String,  _
                    ByVal Original_LP As Long,  _
                    ByVal Original_NR As Long,  _
                    ByVal Original_PYTANIE As String,  _
                    ByVal Original_ODP_A As String,  _
                    ByVal Original_ODP_B As String,  _
                    ByVal Original_ODP_C As String,  _
                    ByVal Original_POPR As String,  _
                    ByVal Original_PAR As String,  _
                    ByVal Original_TWOJA_ODP As String,  _
                    ByVal Original_WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal Original_SORT As Global.System.Nullable(Of Long),  _
                    ByVal Original_KOLEJ_ODP As Global.System.Nullable(Of Long),  _
                    ByVal Original_TW_ODP_EXAM As String,  _
                    ByVal Original_KO_ODP_EXAM As Global.System.Nullable(Of Long),  _
                    ByVal Original_DZIAL As Global.System.Nullable(Of Long),  _
                    ByVal Original_ULUBIONE As Global.System.Nullable(Of Long),  _
                    ByVal Original_TRUDNE_ILO As Global.System.Nullable(Of Long),  _
                    ByVal Original_TRUDNE_SUM As Global.System.Nullable(Of Long),  _
                    ByVal Original_LP_OLD As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LP,Long)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NR,Long)
            If (PYTANIE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PYTANIE,String)
            End If
            If (ODP_A Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ODP_A,String)
            End If
            If (ODP_B Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ODP_B,String)
            End If
            If (ODP_C Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ODP_C,String)
            End If
            If (POPR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(POPR,String)
            End If
            If (PAR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PAR,String)
            End If
            If (TWOJA_ODP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TWOJA_ODP,String)
            End If
            If (WYBRANO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(WYBRANO.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SORT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SORT.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (KOLEJ_ODP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(KOLEJ_ODP.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TW_ODP_EXAM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TW_ODP_EXAM,String)
            End If
            If (KO_ODP_EXAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(KO_ODP_EXAM.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DZIAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DZIAL.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ULUBIONE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ULUBIONE.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TRUDNE_ILO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TRUDNE_ILO.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TRUDNE_SUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TRUDNE_SUM.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (LP_OLD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(LP_OLD,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_LP,Long)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_NR,Long)
            If (Original_PYTANIE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_PYTANIE,String)
            End If
            If (Original_ODP_A Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_ODP_A,String)
            End If
            If (Original_ODP_B Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ODP_B,String)
            End If
            If (Original_ODP_C Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ODP_C,String)
            End If
            If (Original_POPR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_POPR,String)
            End If
            If (Original_PAR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_PAR,String)
            End If
            If (Original_TWOJA_ODP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_TWOJA_ODP,String)
            End If
            If (Original_WYBRANO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_WYBRANO.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_SORT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_SORT.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_KOLEJ_ODP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_KOLEJ_ODP.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_TW_ODP_EXAM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_TW_ODP_EXAM,String)
            End If
            If (Original_KO_ODP_EXAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_KO_ODP_EXAM.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_DZIAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_DZIAL.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_ULUBIONE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ULUBIONE.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_TRUDNE_ILO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_TRUDNE_ILO.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_TRUDNE_SUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_TRUDNE_SUM.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_LP_OLD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_LP_OLD,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal NR As Long,  _
                    ByVal PYTANIE As String,  _
                    ByVal ODP_A As String,  _
                    ByVal ODP_B As String,  _
                    ByVal ODP_C As String,  _
                    ByVal POPR As String,  _
                    ByVal PAR As String,  _
                    ByVal TWOJA_ODP As String,  _
                    ByVal WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal SORT As Global.System.Nullable(Of Long),  _
                    ByVal KOLEJ_ODP As Global.System.Nullable(Of Long),  _
                    ByVal TW_ODP_EXAM As String,  _
                    ByVal KO_ODP_EXAM As Global.System.Nullable(Of Long),  _
                    ByVal DZIAL As Global.System.Nullable(Of Long),  _
                    ByVal ULUBIONE As Global.System.Nullable(Of Long),  _
                    ByVal TRUDNE_ILO As Global.System.Nullable(Of Long),  _
                    ByVal TRUDNE_SUM As Global.System.Nullable(Of Long),  _
                    ByVal LP_OLD As String,  _
                    ByVal Original_LP As Long,  _
                    ByVal Original_NR As Long,  _
                    ByVal Original_PYTANIE As String,  _
                    ByVal Original_ODP_A As String,  _
                    ByVal Original_ODP_B As String,  _
                    ByVal Original_ODP_C As String,  _
                    ByVal Original_POPR As String,  _
                    ByVal Original_PAR As String,  _
                    ByVal Original_TWOJA_ODP As String,  _
                    ByVal Original_WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal Original_SORT As Global.System.Nullable(Of Long),  _
                    ByVal Original_KOLEJ_ODP As Global.System.Nullable(Of Long),  _
                    ByVal Original_TW_ODP_EXAM As String,  _
                    ByVal Original_KO_ODP_EXAM As Global.System.Nullable(Of Long),  _
                    ByVal Original_DZIAL As Global.System.Nullable(Of Long),  _
                    ByVal Original_ULUBIONE As Global.System.Nullable(Of Long),  _
                    ByVal Original_TRUDNE_ILO As Global.System.Nullable(Of Long),  _
                    ByVal Original_TRUDNE_SUM As Global.System.Nullable(Of Long),  _
                    ByVal Original_LP_OLD As String) As Integer
            Return Me.Update(Original_LP, NR, PYTANIE, ODP_A, ODP_B, ODP_C, POPR, PAR, TWOJA_ODP, WYBRANO, SORT, KOLEJ_ODP, TW_ODP_EXAM, KO_ODP_EXAM, DZIAL, ULUBIONE, TRUDNE_ILO, TRUDNE_SUM, LP_OLD, Original_LP, Original_NR, Original_PYTANIE, Original_ODP_A, Original_ODP_B, Original_ODP_C, Original_POPR, Original_PAR, Original_TWOJA_ODP, Original_WYBRANO, Original_SORT, Original_KOLEJ_ODP, Original_TW_ODP_EXAM, Original_KO_ODP_EXAM, Original_DZIAL, Original_ULUBIONE, Original_TRUDNE_ILO, Original_TRUDNE_SUM, Original_LP_OLD)
        End Function
    End Class
    
End Namespace
