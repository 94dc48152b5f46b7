Namespace DataSet1TableAdapters
    
    Partial Public Class wykresyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal LP As Long,  _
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
                    ByVal Field80 As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(LP,Long)
            If (LP2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LP2,String)
            End If
            If (USTAWA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(USTAWA,String)
            End If
            If (L_ODPOW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(L_ODPOW.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DZIALY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DZIALY.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (WYMAGANIA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(WYMAGANIA.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WYBRANO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WYBRANO.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ZAPIS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ZAPIS.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AKT_NR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AKT_NR.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Field1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Field1.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Field2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Field2.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Field3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Field3.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Field4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Field4.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Field5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Field5.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Field6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Field6.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Field7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Field7.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Field8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Field8.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Field9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Field9.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Field10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Field10.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Field11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Field11.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Field12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Field12.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Field13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Field13.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Field14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Field14.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Field15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Field15.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Field16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Field16.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Field17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Field17.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Field18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Field18.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Field19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Field19.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Field20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Field20.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Field21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Field21.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Field22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Field22.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Field23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Field23.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Field24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Field24.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Field25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Field25.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Field26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Field26.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Field27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Field27.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Field28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Field28.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Field29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Field29.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Field30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Field30.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Field31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Field31.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Field32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Field32.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Field33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Field33.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Field34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Field34.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Field35.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Field35.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Field36.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Field36.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Field37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Field37.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Field38.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Field38.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Field39.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Field39.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Field40.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Field40.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Field41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Field41.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Field42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Field42.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Field43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Field43.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Field44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Field44.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Field45.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Field45.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Field46.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Field46.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Field47.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Field47.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Field48.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Field48.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Field49.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Field49.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Field50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Field50.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Field51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Field51.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Field52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Field52.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Field53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Field53.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Field54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Field54.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Field55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Field55.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Field56.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Field56.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Field57.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Field57.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Field58.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Field58.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Field59.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Field59.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Field60.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Field60.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Field61.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Field61.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Field62.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Field62.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Field63.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Field63.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Field64.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Field64.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Field65.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Field65.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Field66.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Field66.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Field67.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Field67.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Field68.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Field68.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Field69.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Field69.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Field70.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Field70.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Field71.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Field71.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Field72.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Field72.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Field73.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Field73.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Field74.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Field74.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Field75.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Field75.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Field76.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Field76.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Field77.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Field77.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Field78.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Field78.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Field79.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Field79.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Field80.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Field80.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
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
        
    End Class
    
End Namespace
