Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class wykresyDataTable
        Inherits Global.System.Data.TypedTableBase(Of wykresyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddwykresyRow(ByVal row As wykresyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddwykresyRow( _
                    ByVal LP As Long,  _
                    ByVal LP2 As String,  _
                    ByVal USTAWA As String,  _
                    ByVal L_ODPOW As Long,  _
                    ByVal DZIALY As Long,  _
                    ByVal WYMAGANIA As Long,  _
                    ByVal WYBRANO As Long,  _
                    ByVal ZAPIS As Long,  _
                    ByVal AKT_NR As Long,  _
                    ByVal Field1 As Long,  _
                    ByVal Field2 As Long,  _
                    ByVal Field3 As Long,  _
                    ByVal Field4 As Long,  _
                    ByVal Field5 As Long,  _
                    ByVal Field6 As Long,  _
                    ByVal Field7 As Long,  _
                    ByVal Field8 As Long,  _
                    ByVal Field9 As Long,  _
                    ByVal Field10 As Long,  _
                    ByVal Field11 As Long,  _
                    ByVal Field12 As Long,  _
                    ByVal Field13 As Long,  _
                    ByVal Field14 As Long,  _
                    ByVal Field15 As Long,  _
                    ByVal Field16 As Long,  _
                    ByVal Field17 As Long,  _
                    ByVal Field18 As Long,  _
                    ByVal Field19 As Long,  _
                    ByVal Field20 As Long,  _
                    ByVal Field21 As Long,  _
                    ByVal Field22 As Long,  _
                    ByVal Field23 As Long,  _
                    ByVal Field24 As Long,  _
                    ByVal Field25 As Long,  _
                    ByVal Field26 As Long,  _
                    ByVal Field27 As Long,  _
                    ByVal Field28 As Long,  _
                    ByVal Field29 As Long,  _
                    ByVal Field30 As Long,  _
                    ByVal Field31 As Long,  _
                    ByVal Field32 As Long,  _
                    ByVal Field33 As Long,  _
                    ByVal Field34 As Long,  _
                    ByVal Field35 As Long,  _
                    ByVal Field36 As Long,  _
                    ByVal Field37 As Long,  _
                    ByVal Field38 As Long,  _
                    ByVal Field39 As Long,  _
                    ByVal Field40 As Long,  _
                    ByVal Field41 As Long,  _
                    ByVal Field42 As Long,  _
                    ByVal Field43 As Long,  _
                    ByVal Field44 As Long,  _
                    ByVal Field45 As Long,  _
                    ByVal Field46 As Long,  _
                    ByVal Field47 As Long,  _
                    ByVal Field48 As Long,  _
                    ByVal Field49 As Long,  _
                    ByVal Field50 As Long,  _
                    ByVal Field51 As Long,  _
                    ByVal Field52 As Long,  _
                    ByVal Field53 As Long,  _
                    ByVal Field54 As Long,  _
                    ByVal Field55 As Long,  _
                    ByVal Field56 As Long,  _
                    ByVal Field57 As Long,  _
                    ByVal Field58 As Long,  _
                    ByVal Field59 As Long,  _
                    ByVal Field60 As Long,  _
                    ByVal Field61 As Long,  _
                    ByVal Field62 As Long,  _
                    ByVal Field63 As Long,  _
                    ByVal Field64 As Long,  _
                    ByVal Field65 As Long,  _
                    ByVal Field66 As Long,  _
                    ByVal Field67 As Long,  _
                    ByVal Field68 As Long,  _
                    ByVal Field69 As Long,  _
                    ByVal Field70 As Long,  _
                    ByVal Field71 As Long,  _
                    ByVal Field72 As Long,  _
                    ByVal Field73 As Long,  _
                    ByVal Field74 As Long,  _
                    ByVal Field75 As Long,  _
                    ByVal Field76 As Long,  _
                    ByVal Field77 As Long,  _
                    ByVal Field78 As Long,  _
                    ByVal Field79 As Long,  _
                    ByVal Field80 As Long) As wykresyRow
            Dim rowwykresyRow As wykresyRow = CType(Me.NewRow,wykresyRow)
            Dim columnValuesArray() As Object = New Object() {LP, LP2, USTAWA, L_ODPOW, DZIALY, WYMAGANIA, WYBRANO, ZAPIS, AKT_NR, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, Field11, Field12, Field13, Field14, Field15, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23, Field24, Field25, Field26, Field27, Field28, Field29, Field30, Field31, Field32, Field33, Field34, Field35, Field36, Field37, Field38, Field39, Field40, Field41, Field42, Field43, Field44, Field45, Field46, Field47, Field48, Field49, Field50, Field51, Field52, Field53, Field54, Field55, Field56, Field57, Field58, Field59, Field60, Field61, Field62, Field63, Field64, Field65, Field66, Field67, Field68, Field69, Field70, Field71, Field72, Field73, Field74, Field75, Field76, Field77, Field78, Field79, Field80}
            rowwykresyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowwykresyRow)
            Return rowwykresyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLP(ByVal LP As Long) As wykresyRow
            Return CType(Me.Rows.Find(New Object() {LP}),wykresyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As wykresyDataTable = CType(MyBase.Clone,wykresyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New wykresyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLP = MyBase.Columns("LP")
            Me.columnLP2 = MyBase.Columns("LP2")
            Me.columnUSTAWA = MyBase.Columns("USTAWA")
            Me.columnL_ODPOW = MyBase.Columns("L_ODPOW")
            Me.columnDZIALY = MyBase.Columns("DZIALY")
            Me.columnWYMAGANIA = MyBase.Columns("WYMAGANIA")
            Me.columnWYBRANO = MyBase.Columns("WYBRANO")
            Me.columnZAPIS = MyBase.Columns("ZAPIS")
            Me.columnAKT_NR = MyBase.Columns("AKT_NR")
            Me.columnField1 = MyBase.Columns("Field1")
            Me.columnField2 = MyBase.Columns("Field2")
            Me.columnField3 = MyBase.Columns("Field3")
            Me.columnField4 = MyBase.Columns("Field4")
            Me.columnField5 = MyBase.Columns("Field5")
            Me.columnField6 = MyBase.Columns("Field6")
            Me.columnField7 = MyBase.Columns("Field7")
            Me.columnField8 = MyBase.Columns("Field8")
            Me.columnField9 = MyBase.Columns("Field9")
            Me.columnField10 = MyBase.Columns("Field10")
            Me.columnField11 = MyBase.Columns("Field11")
            Me.columnField12 = MyBase.Columns("Field12")
            Me.columnField13 = MyBase.Columns("Field13")
            Me.columnField14 = MyBase.Columns("Field14")
            Me.columnField15 = MyBase.Columns("Field15")
            Me.columnField16 = MyBase.Columns("Field16")
            Me.columnField17 = MyBase.Columns("Field17")
            Me.columnField18 = MyBase.Columns("Field18")
            Me.columnField19 = MyBase.Columns("Field19")
            Me.columnField20 = MyBase.Columns("Field20")
            Me.columnField21 = MyBase.Columns("Field21")
            Me.columnField22 = MyBase.Columns("Field22")
            Me.columnField23 = MyBase.Columns("Field23")
            Me.columnField24 = MyBase.Columns("Field24")
            Me.columnField25 = MyBase.Columns("Field25")
            Me.columnField26 = MyBase.Columns("Field26")
            Me.columnField27 = MyBase.Columns("Field27")
            Me.columnField28 = MyBase.Columns("Field28")
            Me.columnField29 = MyBase.Columns("Field29")
            Me.columnField30 = MyBase.Columns("Field30")
            Me.columnField31 = MyBase.Columns("Field31")
            Me.columnField32 = MyBase.Columns("Field32")
            Me.columnField33 = MyBase.Columns("Field33")
            Me.columnField34 = MyBase.Columns("Field34")
            Me.columnField35 = MyBase.Columns("Field35")
            Me.columnField36 = MyBase.Columns("Field36")
            Me.columnField37 = MyBase.Columns("Field37")
            Me.columnField38 = MyBase.Columns("Field38")
            Me.columnField39 = MyBase.Columns("Field39")
            Me.columnField40 = MyBase.Columns("Field40")
            Me.columnField41 = MyBase.Columns("Field41")
            Me.columnField42 = MyBase.Columns("Field42")
            Me.columnField43 = MyBase.Columns("Field43")
            Me.columnField44 = MyBase.Columns("Field44")
            Me.columnField45 = MyBase.Columns("Field45")
            Me.columnField46 = MyBase.Columns("Field46")
            Me.columnField47 = MyBase.Columns("Field47")
            Me.columnField48 = MyBase.Columns("Field48")
            Me.columnField49 = MyBase.Columns("Field49")
            Me.columnField50 = MyBase.Columns("Field50")
            Me.columnField51 = MyBase.Columns("Field51")
            Me.columnField52 = MyBase.Columns("Field52")
            Me.columnField53 = MyBase.Columns("Field53")
            Me.columnField54 = MyBase.Columns("Field54")
            Me.columnField55 = MyBase.Columns("Field55")
            Me.columnField56 = MyBase.Columns("Field56")
            Me.columnField57 = MyBase.Columns("Field57")
            Me.columnField58 = MyBase.Columns("Field58")
            Me.columnField59 = MyBase.Columns("Field59")
            Me.columnField60 = MyBase.Columns("Field60")
            Me.columnField61 = MyBase.Columns("Field61")
            Me.columnField62 = MyBase.Columns("Field62")
            Me.columnField63 = MyBase.Columns("Field63")
            Me.columnField64 = MyBase.Columns("Field64")
            Me.columnField65 = MyBase.Columns("Field65")
            Me.columnField66 = MyBase.Columns("Field66")
            Me.columnField67 = MyBase.Columns("Field67")
            Me.columnField68 = MyBase.Columns("Field68")
            Me.columnField69 = MyBase.Columns("Field69")
            Me.columnField70 = MyBase.Columns("Field70")
            Me.columnField71 = MyBase.Columns("Field71")
            Me.columnField72 = MyBase.Columns("Field72")
            Me.columnField73 = MyBase.Columns("Field73")
            Me.columnField74 = MyBase.Columns("Field74")
            Me.columnField75 = MyBase.Columns("Field75")
            Me.columnField76 = MyBase.Columns("Field76")
            Me.columnField77 = MyBase.Columns("Field77")
            Me.columnField78 = MyBase.Columns("Field78")
            Me.columnField79 = MyBase.Columns("Field79")
            Me.columnField80 = MyBase.Columns("Field80")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLP = New Global.System.Data.DataColumn("LP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP)
            Me.columnLP2 = New Global.System.Data.DataColumn("LP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP2)
            Me.columnUSTAWA = New Global.System.Data.DataColumn("USTAWA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSTAWA)
            Me.columnL_ODPOW = New Global.System.Data.DataColumn("L_ODPOW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ODPOW)
            Me.columnDZIALY = New Global.System.Data.DataColumn("DZIALY", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDZIALY)
            Me.columnWYMAGANIA = New Global.System.Data.DataColumn("WYMAGANIA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWYMAGANIA)
            Me.columnWYBRANO = New Global.System.Data.DataColumn("WYBRANO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWYBRANO)
            Me.columnZAPIS = New Global.System.Data.DataColumn("ZAPIS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZAPIS)
            Me.columnAKT_NR = New Global.System.Data.DataColumn("AKT_NR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKT_NR)
            Me.columnField1 = New Global.System.Data.DataColumn("Field1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField1)
            Me.columnField2 = New Global.System.Data.DataColumn("Field2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField2)
            Me.columnField3 = New Global.System.Data.DataColumn("Field3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField3)
            Me.columnField4 = New Global.System.Data.DataColumn("Field4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField4)
            Me.columnField5 = New Global.System.Data.DataColumn("Field5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField5)
            Me.columnField6 = New Global.System.Data.DataColumn("Field6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField6)
            Me.columnField7 = New Global.System.Data.DataColumn("Field7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField7)
            Me.columnField8 = New Global.System.Data.DataColumn("Field8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField8)
            Me.columnField9 = New Global.System.Data.DataColumn("Field9", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField9)
            Me.columnField10 = New Global.System.Data.DataColumn("Field10", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField10)
            Me.columnField11 = New Global.System.Data.DataColumn("Field11", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField11)
            Me.columnField12 = New Global.System.Data.DataColumn("Field12", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField12)
            Me.columnField13 = New Global.System.Data.DataColumn("Field13", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField13)
            Me.columnField14 = New Global.System.Data.DataColumn("Field14", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField14)
            Me.columnField15 = New Global.System.Data.DataColumn("Field15", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField15)
            Me.columnField16 = New Global.System.Data.DataColumn("Field16", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField16)
            Me.columnField17 = New Global.System.Data.DataColumn("Field17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField17)
            Me.columnField18 = New Global.System.Data.DataColumn("Field18", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField18)
            Me.columnField19 = New Global.System.Data.DataColumn("Field19", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField19)
            Me.columnField20 = New Global.System.Data.DataColumn("Field20", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField20)
            Me.columnField21 = New Global.System.Data.DataColumn("Field21", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField21)
            Me.columnField22 = New Global.System.Data.DataColumn("Field22", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField22)
            Me.columnField23 = New Global.System.Data.DataColumn("Field23", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField23)
            Me.columnField24 = New Global.System.Data.DataColumn("Field24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField24)
            Me.columnField25 = New Global.System.Data.DataColumn("Field25", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField25)
            Me.columnField26 = New Global.System.Data.DataColumn("Field26", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField26)
            Me.columnField27 = New Global.System.Data.DataColumn("Field27", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField27)
            Me.columnField28 = New Global.System.Data.DataColumn("Field28", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField28)
            Me.columnField29 = New Global.System.Data.DataColumn("Field29", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField29)
            Me.columnField30 = New Global.System.Data.DataColumn("Field30", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField30)
            Me.columnField31 = New Global.System.Data.DataColumn("Field31", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField31)
            Me.columnField32 = New Global.System.Data.DataColumn("Field32", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField32)
            Me.columnField33 = New Global.System.Data.DataColumn("Field33", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField33)
            Me.columnField34 = New Global.System.Data.DataColumn("Field34", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField34)
            Me.columnField35 = New Global.System.Data.DataColumn("Field35", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField35)
            Me.columnField36 = New Global.System.Data.DataColumn("Field36", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField36)
            Me.columnField37 = New Global.System.Data.DataColumn("Field37", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField37)
            Me.columnField38 = New Global.System.Data.DataColumn("Field38", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField38)
            Me.columnField39 = New Global.System.Data.DataColumn("Field39", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField39)
            Me.columnField40 = New Global.System.Data.DataColumn("Field40", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField40)
            Me.columnField41 = New Global.System.Data.DataColumn("Field41", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField41)
            Me.columnField42 = New Global.System.Data.DataColumn("Field42", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField42)
            Me.columnField43 = New Global.System.Data.DataColumn("Field43", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField43)
            Me.columnField44 = New Global.System.Data.DataColumn("Field44", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField44)
            Me.columnField45 = New Global.System.Data.DataColumn("Field45", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField45)
            Me.columnField46 = New Global.System.Data.DataColumn("Field46", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField46)
            Me.columnField47 = New Global.System.Data.DataColumn("Field47", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField47)
            Me.columnField48 = New Global.System.Data.DataColumn("Field48", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField48)
            Me.columnField49 = New Global.System.Data.DataColumn("Field49", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField49)
            Me.columnField50 = New Global.System.Data.DataColumn("Field50", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField50)
            Me.columnField51 = New Global.System.Data.DataColumn("Field51", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField51)
            Me.columnField52 = New Global.System.Data.DataColumn("Field52", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField52)
            Me.columnField53 = New Global.System.Data.DataColumn("Field53", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField53)
            Me.columnField54 = New Global.System.Data.DataColumn("Field54", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField54)
            Me.columnField55 = New Global.System.Data.DataColumn("Field55", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField55)
            Me.columnField56 = New Global.System.Data.DataColumn("Field56", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField56)
            Me.columnField57 = New Global.System.Data.DataColumn("Field57", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField57)
            Me.columnField58 = New Global.System.Data.DataColumn("Field58", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField58)
            Me.columnField59 = New Global.System.Data.DataColumn("Field59", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField59)
            Me.columnField60 = New Global.System.Data.DataColumn("Field60", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField60)
            Me.columnField61 = New Global.System.Data.DataColumn("Field61", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField61)
            Me.columnField62 = New Global.System.Data.DataColumn("Field62", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField62)
            Me.columnField63 = New Global.System.Data.DataColumn("Field63", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField63)
            Me.columnField64 = New Global.System.Data.DataColumn("Field64", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField64)
            Me.columnField65 = New Global.System.Data.DataColumn("Field65", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField65)
            Me.columnField66 = New Global.System.Data.DataColumn("Field66", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField66)
            Me.columnField67 = New Global.System.Data.DataColumn("Field67", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField67)
            Me.columnField68 = New Global.System.Data.DataColumn("Field68", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField68)
            Me.columnField69 = New Global.System.Data.DataColumn("Field69", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField69)
            Me.columnField70 = New Global.System.Data.DataColumn("Field70", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField70)
            Me.columnField71 = New Global.System.Data.DataColumn("Field71", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField71)
            Me.columnField72 = New Global.System.Data.DataColumn("Field72", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField72)
            Me.columnField73 = New Global.System.Data.DataColumn("Field73", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField73)
            Me.columnField74 = New Global.System.Data.DataColumn("Field74", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField74)
            Me.columnField75 = New Global.System.Data.DataColumn("Field75", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField75)
            Me.columnField76 = New Global.System.Data.DataColumn("Field76", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField76)
            Me.columnField77 = New Global.System.Data.DataColumn("Field77", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField77)
            Me.columnField78 = New Global.System.Data.DataColumn("Field78", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField78)
            Me.columnField79 = New Global.System.Data.DataColumn("Field79", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField79)
            Me.columnField80 = New Global.System.Data.DataColumn("Field80", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField80)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLP}, true))
            Me.columnLP.AllowDBNull = false
            Me.columnLP.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewwykresyRow() As wykresyRow
            Return CType(Me.NewRow,wykresyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New wykresyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(wykresyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent wykresyRowChanged(Me, New wykresyRowChangeEvent(CType(e.Row,wykresyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent wykresyRowChanging(Me, New wykresyRowChangeEvent(CType(e.Row,wykresyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent wykresyRowDeleted(Me, New wykresyRowChangeEvent(CType(e.Row,wykresyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent wykresyRowDeleting(Me, New wykresyRowChangeEvent(CType(e.Row,wykresyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovewykresyRow(ByVal row As wykresyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
