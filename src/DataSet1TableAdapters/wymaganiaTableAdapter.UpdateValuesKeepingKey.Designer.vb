Namespace DataSet1TableAdapters
    
    Partial Public Class wymaganiaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal p1 As Global.System.Nullable(Of Long),  _
                    ByVal p4 As Global.System.Nullable(Of Long),  _
                    ByVal p7 As Global.System.Nullable(Of Long),  _
                    ByVal p10 As Global.System.Nullable(Of Long),  _
                    ByVal p13 As Global.System.Nullable(Of Long),  _
                    ByVal p16 As Global.System.Nullable(Of Long),  _
                    ByVal p19 As Global.System.Nullable(Of Long),  _
                    ByVal p22 As Global.System.Nullable(Of Long),  _
                    ByVal p25 As Global.System.Nullable(Of Long),  _
                    ByVal p28 As Global.System.Nullable(Of Long),  _
                    ByVal p31 As Global.System.Nullable(Of Long),  _
                    ByVal p34 As Global.System.Nullable(Of Long),  _
                    ByVal p37 As Global.System.Nullable(Of Long),  _
                    ByVal p40 As Global.System.Nullable(Of Long),  _
                    ByVal p43 As Global.System.Nullable(Of Long),  _
                    ByVal p46 As Global.System.Nullable(Of Long),  _
                    ByVal p49 As Global.System.Nullable(Of Long),  _
                    ByVal p52 As Global.System.Nullable(Of Long),  _
                    ByVal p55 As Global.System.Nullable(Of Long),  _
                    ByVal p58 As Global.System.Nullable(Of Long),  _
                    ByVal p61 As Global.System.Nullable(Of Long),  _
                    ByVal p64 As Global.System.Nullable(Of Long),  _
                    ByVal p67 As Global.System.Nullable(Of Long),  _
                    ByVal p70 As Global.System.Nullable(Of Long),  _
                    ByVal p73 As Global.System.Nullable(Of Long),  _
                    ByVal p76 As Global.System.Nullable(Of Long),  _
                    ByVal p79 As Global.System.Nullable(Of Long),  _
                    ByVal p82 As Global.System.Nullable(Of Long),  _
                    ByVal p85 As Global.System.Nullable(Of Long),  _
                    ByVal p88 As Global.System.Nullable(Of Long),  _
                    ByVal p91 As Global.System.Nullable(Of Long),  _
                    ByVal p94 As Global.System.Nullable(Of Long),  _
                    ByVal p97 As Global.System.Nullable(Of Long),  _
                    ByVal p100 As Global.System.Nullable(Of Long),  _
                    ByVal p103 As Global.System.Nullable(Of Long),  _
                    ByVal p106 As Global.System.Nullable(Of Long),  _
                    ByVal p109 As Global.System.Nullable(Of Long),  _
                    ByVal p112 As Global.System.Nullable(Of Long),  _
                    ByVal p115 As Global.System.Nullable(Of Long),  _
                    ByVal p118 As Global.System.Nullable(Of Long),  _
                    ByVal p121 As Global.System.Nullable(Of Long),  _
                    ByVal p124 As Global.System.Nullable(Of Long),  _
                    ByVal p127 As Global.System.Nullable(Of Long),  _
                    ByVal p130 As Global.System.Nullable(Of Long),  _
                    ByVal Original_LP As Long,  _
                    ByVal p2 As Global.System.Nullable(Of Long),  _
                    ByVal p5 As Global.System.Nullable(Of Long),  _
                    ByVal p8 As Global.System.Nullable(Of Long),  _
                    ByVal p11 As Global.System.Nullable(Of Long),  _
                    ByVal p14 As Global.System.Nullable(Of Long),  _
                    ByVal p17 As Global.System.Nullable(Of Long),  _
                    ByVal p20 As Global.System.Nullable(Of Long),  _
                    ByVal p23 As Global.System.Nullable(Of Long),  _
                    ByVal p26 As Global.System.Nullable(Of Long),  _
                    ByVal p29 As Global.System.Nullable(Of Long),  _
                    ByVal p32 As Global.System.Nullable(Of Long),  _
                    ByVal p35 As Global.System.Nullable(Of Long),  _
                    ByVal p38 As Global.System.Nullable(Of Long),  _
                    ByVal p41 As Global.System.Nullable(Of Long),  _
                    ByVal p44 As Global.System.Nullable(Of Long),  _
                    ByVal p47 As Global.System.Nullable(Of Long),  _
                    ByVal p50 As Global.System.Nullable(Of Long),  _
                    ByVal p53 As Global.System.Nullable(Of Long),  _
                    ByVal p56 As Global.System.Nullable(Of Long),  _
                    ByVal p59 As Global.System.Nullable(Of Long),  _
                    ByVal p62 As Global.System.Nullable(Of Long),  _
                    ByVal p65 As Global.System.Nullable(Of Long),  _
                    ByVal p68 As Global.System.Nullable(Of Long),  _
                    ByVal p71 As Global.System.Nullable(Of Long),  _
                    ByVal p74 As Global.System.Nullable(Of Long),  _
                    ByVal p77 As Global.System.Nullable(Of Long),  _
                    ByVal p80 As Global.System.Nullable(Of Long),  _
                    ByVal p83 As Global.System.Nullable(Of Long),  _
                    ByVal p86 As Global.System.Nullable(Of Long),  _
                    ByVal p89 As Global.System.Nullable(Of Long),  _
                    ByVal p92 As Global.System.Nullable(Of Long),  _
                    ByVal p95 As Global.System.Nullable(Of Long),  _
                    ByVal p98 As Global.System.Nullable(Of Long),  _
                    ByVal p101 As Global.System.Nullable(Of Long),  _
                    ByVal p104 As Global.System.Nullable(Of Long),  _
                    ByVal p107 As Global.System.Nullable(Of Long),  _
                    ByVal p110 As Global.System.Nullable(Of Long),  _
                    ByVal p113 As Global.System.Nullable(Of Long),  _
                    ByVal p116 As Global.System.Nullable(Of Long),  _
                    ByVal p119 As Global.System.Nullable(Of Long),  _
                    ByVal p122 As Global.System.Nullable(Of Long),  _
                    ByVal p125 As Global.System.Nullable(Of Long),  _
                    ByVal p128 As Global.System.Nullable(Of Long),  _
                    ByVal p131 As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_LP, p1, p4, p7, p10, p13, p16, p19, p22, p25, p28, p31, p34, p37, p40, p43, p46, p49, p52, p55, p58, p61, p64, p67, p70, p73, p76, p79, p82, p85, p88, p91, p94, p97, p100, p103, p106, p109, p112, p115, p118, p121, p124, p127, p130, Original_LP, p2, p5, p8, p11, p14, p17, p20, p23, p26, p29, p32, p35, p38, p41, p44, p47, p50, p53, p56, p59, p62, p65, p68, p71, p74, p77, p80, p83, p86, p89, p92, p95, p98, p101, p104, p107, p110, p113, p116, p119, p122, p125, p128, p131)
        End Function
    End Class
    
End Namespace
