Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters
    
    Partial Public Class wykresyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal LP2 As String,  _
                    ByVal USTAWA As String,  _
                    ByVal L_ODPOW As Global.System.Nullable(Of Long),  _
                    ByVal DZIALY As Global.System.Nullable(Of Long),  _
                    ByVal WYMAGANIA As Global.System.Nullable(Of Long),  _
                    ByVal WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal ZAPIS As Global.System.Nullable(Of Long),  _
                    ByVal AKT_NR As Global.System.Nullable(Of Long),  _
                    ByVal Field1 As Global.System.Nullable(Of Long),  _
                    ByVal Field2 As Global.System.Nullable(Of Long),  _
                    ByVal Field3 As Global.System.Nullable(Of Long),  _
                    ByVal Field4 As Global.System.Nullable(Of Long),  _
                    ByVal Field5 As Global.System.Nullable(Of Long),  _
                    ByVal Field6 As Global.System.Nullable(Of Long),  _
                    ByVal Field7 As Global.System.Nullable(Of Long),  _
                    ByVal Field8 As Global.System.Nullable(Of Long),  _
                    ByVal Field9 As Global.System.Nullable(Of Long),  _
                    ByVal Field10 As Global.System.Nullable(Of Long),  _
                    ByVal Field11 As Global.System.Nullable(Of Long),  _
                    ByVal Field12 As Global.System.Nullable(Of Long),  _
                    ByVal Field13 As Global.System.Nullable(Of Long),  _
                    ByVal Field14 As Global.System.Nullable(Of Long),  _
                    ByVal Field15 As Global.System.Nullable(Of Long),  _
                    ByVal Field16 As Global.System.Nullable(Of Long),  _
                    ByVal Field17 As Global.System.Nullable(Of Long),  _
                    ByVal Field18 As Global.System.Nullable(Of Long),  _
                    ByVal Field19 As Global.System.Nullable(Of Long),  _
                    ByVal Field20 As Global.System.Nullable(Of Long),  _
                    ByVal Field21 As Global.System.Nullable(Of Long),  _
                    ByVal Field22 As Global.System.Nullable(Of Long),  _
                    ByVal Field23 As Global.System.Nullable(Of Long),  _
                    ByVal Field24 As Global.System.Nullable(Of Long),  _
                    ByVal Field25 As Global.System.Nullable(Of Long),  _
                    ByVal Field26 As Global.System.Nullable(Of Long),  _
                    ByVal Field27 As Global.System.Nullable(Of Long),  _
                    ByVal Field28 As Global.System.Nullable(Of Long),  _
                    ByVal Field29 As Global.System.Nullable(Of Long),  _
                    ByVal Field30 As Global.System.Nullable(Of Long),  _
                    ByVal Field31 As Global.System.Nullable(Of Long),  _
                    ByVal Field32 As Global.System.Nullable(Of Long),  _
                    ByVal Field33 As Global.System.Nullable(Of Long),  _
                    ByVal Field34 As Global.System.Nullable(Of Long),  _
                    ByVal Field35 As Global.System.Nullable(Of Long),  _
                    ByVal Field36 As Global.System.Nullable(Of Long),  _
                    ByVal Field37 As Global.System.Nullable(Of Long),  _
                    ByVal Field38 As Global.System.Nullable(Of Long),  _
                    ByVal Field39 As Global.System.Nullable(Of Long),  _
                    ByVal Field40 As Global.System.Nullable(Of Long),  _
                    ByVal Field41 As Global.System.Nullable(Of Long),  _
                    ByVal Field42 As Global.System.Nullable(Of Long),  _
                    ByVal Field43 As Global.System.Nullable(Of Long),  _
                    ByVal Field44 As Global.System.Nullable(Of Long),  _
                    ByVal Field45 As Global.System.Nullable(Of Long),  _
                    ByVal Field46 As Global.System.Nullable(Of Long),  _
                    ByVal Field47 As Global.System.Nullable(Of Long),  _
                    ByVal Field48 As Global.System.Nullable(Of Long),  _
                    ByVal Field49 As Global.System.Nullable(Of Long),  _
                    ByVal Field50 As Global.System.Nullable(Of Long),  _
                    ByVal Field51 As Global.System.Nullable(Of Long),  _
                    ByVal Field52 As Global.System.Nullable(Of Long),  _
                    ByVal Field53 As Global.System.Nullable(Of Long),  _
                    ByVal Field54 As Global.System.Nullable(Of Long),  _
                    ByVal Field55 As Global.System.Nullable(Of Long),  _
                    ByVal Field56 As Global.System.Nullable(Of Long),  _
                    ByVal Field57 As Global.System.Nullable(Of Long),  _
                    ByVal Field58 As Global.System.Nullable(Of Long),  _
                    ByVal Field59 As Global.System.Nullable(Of Long),  _
                    ByVal Field60 As Global.System.Nullable(Of Long),  _
                    ByVal Field61 As Global.System.Nullable(Of Long),  _
                    ByVal Field62 As Global.System.Nullable(Of Long),  _
                    ByVal Field63 As Global.System.Nullable(Of Long),  _
                    ByVal Field64 As Global.System.Nullable(Of Long),  _
                    ByVal Field65 As Global.System.Nullable(Of Long),  _
                    ByVal Field66 As Global.System.Nullable(Of Long),  _
                    ByVal Field67 As Global.System.Nullable(Of Long),  _
                    ByVal Field68 As Global.System.Nullable(Of Long),  _
                    ByVal Field69 As Global.System.Nullable(Of Long),  _
                    ByVal Field70 As Global.System.Nullable(Of Long),  _
                    ByVal Field71 As Global.System.Nullable(Of Long),  _
                    ByVal Field72 As Global.System.Nullable(Of Long),  _
                    ByVal Field73 As Global.System.Nullable(Of Long),  _
                    ByVal Field74 As Global.System.Nullable(Of Long),  _
                    ByVal Field75 As Global.System.Nullable(Of Long),  _
                    ByVal Field76 As Global.System.Nullable(Of Long),  _
                    ByVal Field77 As Global.System.Nullable(Of Long),  _
                    ByVal Field78 As Global.System.Nullable(Of Long),  _
                    ByVal Field79 As Global.System.Nullable(Of Long),  _
                    ByVal Field80 As Global.System.Nullable(Of Long),  _
                    ByVal Original_LP As Long,  _
                    ByVal Original_LP2 As String,  _
                    ByVal Original_USTAWA As String,  _
                    ByVal Original_L_ODPOW As Global.System.Nullable(Of Long),  _
                    ByVal Original_DZIALY As Global.System.Nullable(Of Long),  _
                    ByVal Original_WYMAGANIA As Global.System.Nullable(Of Long),  _
                    ByVal Original_WYBRANO As Global.System.Nullable(Of Long),  _
                    ByVal Original_ZAPIS As Global.System.Nullable(Of Long),  _
                    ByVal Original_AKT_NR As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field1 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field2 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field3 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field4 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field5 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field6 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field7 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field8 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field9 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field10 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field11 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field12 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field13 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field14 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field15 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field16 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field17 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field18 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field19 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field20 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field21 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field22 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field23 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field24 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field25 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field26 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field27 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field28 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field29 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field30 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field31 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field32 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field33 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field34 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field35 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field36 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field37 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field38 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field39 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field40 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field41 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field42 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field43 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field44 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field45 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field46 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field47 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field48 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field49 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field50 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field51 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field52 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field53 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field54 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field55 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field56 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field57 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field58 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field59 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field60 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field61 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field62 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field63 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field64 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field65 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field66 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field67 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field68 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field69 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field70 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field71 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field72 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field73 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field74 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field75 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field76 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field77 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field78 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field79 As Global.System.Nullable(Of Long),  _
                    ByVal Original_Field80 As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_LP, LP2, USTAWA, L_ODPOW, DZIALY, WYMAGANIA, WYBRANO, ZAPIS, AKT_NR, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, Field11, Field12, Field13, Field14, Field15, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23, Field24, Field25, Field26, Field27, Field28, Field29, Field30, Field31, Field32, Field33, Field34, Field35, Field36, Field37, Field38, Field39, Field40, Field41, Field42, Field43, Field44, Field45, Field46, Field47, Field48, Field49, Field50, Field51, Field52, Field53, Field54, Field55, Field56, Field57, Field58, Field59, Field60, Field61, Field62, Field63, Field64, Field65, Field66, Field67, Field68, Field69, Field70, Field71, Field72, Field73, Field74, Field75, Field76, Field77, Field78, Field79, Field80, Original_LP, Original_LP2, Original_USTAWA, Original_L_ODPOW, Original_DZIALY, Original_WYMAGANIA, Original_WYBRANO, Original_ZAPIS, Original_AKT_NR, Original_Field1, Original_Field2, Original_Field3, Original_Field4, Original_Field5, Original_Field6, Original_Field7, Original_Field8, Original_Field9, Original_Field10, Original_Field11, Original_Field12, Original_Field13, Original_Field14, Original_Field15, Original_Field16, Original_Field17, Original_Field18, Original_Field19, Original_Field20, Original_Field21, Original_Field22, Original_Field23, Original_Field24, Original_Field25, Original_Field26, Original_Field27, Original_Field28, Original_Field29, Original_Field30, Original_Field31, Original_Field32, Original_Field33, Original_Field34, Original_Field35, Original_Field36, Original_Field37, Original_Field38, Original_Field39, Original_Field40, Original_Field41, Original_Field42, Original_Field43, Original_Field44, Original_Field45, Original_Field46, Original_Field47, Original_Field48, Original_Field49, Original_Field50, Original_Field51, Original_Field52, Original_Field53, Original_Field54, Original_Field55, Original_Field56, Original_Field57, Original_Field58, Original_Field59, Original_Field60, Original_Field61, Original_Field62, Original_Field63, Original_Field64, Original_Field65, Original_Field66, Original_Field67, Original_Field68, Original_Field69, Original_Field70, Original_Field71, Original_Field72, Original_Field73, Original_Field74, Original_Field75, Original_Field76, Original_Field77, Original_Field78, Original_Field79, Original_Field80)
        End Function
        
    End Class
    
End Namespace
