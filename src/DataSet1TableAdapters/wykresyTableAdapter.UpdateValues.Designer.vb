Namespace DataSet1TableAdapters
    
    Partial Public Class wykresyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal LP As Long, ByVal LP2 As String, ByVal USTAWA As String, ByVal L_ODPOW As Global.System.Nullable(Of Long), ByVal DZIALY As Global.System.Nullable(Of Long), ByVal WYMAGANIA As Global.System.Nullable(Of Long), ByVal WYBRANO As Global.System.Nullable(Of Long), ByVal ZAPIS As Global.System.Nullable(Of Long), ByVal AKT_NR As Global.System.Nullable(Of Long), ByVal Field1 As Global.System.Nullable(Of Long), ByVal Field2 As Global.System.Nullable(Of Long), ByVal Field3 As Global.System.Nullable(Of Long), ByVal Field4 As Global.System.Nullable(Of Long), ByVal Field5 As Global.System.Nullable(Of Long), ByVal Field6 As Global.System.Nullable(Of Long), ByVal Field7 As Global.System.Nullable(Of Long), ByVal Field8 As Global.System.Nullable(Of Long), ByVal Field9 As Global.System.Nullable(Of Long), ByVal Field10 As Global.System.Nullable(Of Long), ByVal Field11 As Global.System.Nullable(Of Long), ByVal Field12 As Global.System.Nullable(Of Long), ByVal Field13 As Global.System.Nullable(Of Long), ByVal Field14 As Global.System.Nullable(Of Long), ByVal Field15 As Global.System.Nullable(Of Long), ByVal Field16 As Global.System.Nullable(Of Long), ByVal Field17 As Global.System.Nullable(Of Long), ByVal Field18 As Global.System.Nullable(Of Long), ByVal Field19 As Global.System.Nullable(Of Long), ByVal Field20 As Global.System.Nullable(Of Long), ByVal Field21 As Global.System.Nullable(Of Long), ByVal Field22 As Global.System.Nullable(Of Long), ByVal Field23 As Global.System.Nullable(Of Long), ByVal Field24 As Global.System.Nullable(Of Long), ByVal Field25 As Global.System.Nullable(Of Long), ByVal Field26 As Global.System.Nullable(Of Long), ByVal Field27 As Global.System.Nullable(Of Long), ByVal Field28 As Global.System.Nullable(Of Long), ByVal Field29 As Global.System.Nullable(Of Long), ByVal Field30 As Global.System.Nullable(Of Long), ByVal Field31 As Global.System.Nullable(Of Long), ByVal Field32 As Global.System.Nullable(Of Long), ByVal Field33 As Global.System.Nullable(Of Long), ByVal Field34 As Global.System.Nullable(Of Long), ByVal Field35 As Global.System.Nullable(Of Long), ByVal Field36 As Global.System.Nullable(Of Long), ByVal Field37 As Global.System.Nullable(Of Long), ByVal Field38 As Global.System.Nullable(Of Long), ByVal Field39 As Global.System.Nullable(Of Long), ByVal Field40 As Global.System.Nullable(Of Long), ByVal Field41 As Global.System.Nullable(Of Long), ByVal Field42 As Global.System.Nullable(Of Long), ByVal Field43 As Global.System.Nullable(Of Long), ByVal Field44 As Global.System.Nullable(Of Long), ByVal Field45 As Global.System.Nullable(Of Long), ByVal Field46 As Global.System.Nullable(Of Long), ByVal Field47 As Global.System.Nullable(Of Long), ByVal Field48 As Global.System.Nullable(Of Long), ByVal Field49 As Global.System.Nullable(Of Long), ByVal Field50 As Global.System.Nullable(Of Long), ByVal Field51 As Global.System.Nullable(Of Long), ByVal Field52 As Global.System.Nullable(Of Long), ByVal Field53 As Global.System.Nullable(Of Long), ByVal Field54 As Global.System.Nullable(Of Long), ByVal Field55 As Global.System.Nullable(Of Long), ByVal Field56 As Global.System.Nullable(Of Long), ByVal Field57 As Global.System.Nullable(Of Long), ByVal Field58 As Global.System.Nullable(Of Long), ByVal Field59 As Global.System.Nullable(Of Long), ByVal Field60 As Global.System.Nullable(Of Long), ByVal Field61 As Global.System.Nullable(Of Long), ByVal Field62 As Global.System.Nullable(Of Long), ByVal Field63 As Global.System.Nullable(Of Long), ByVal Field64 As Global.System.Nullable(Of Long), ByVal Field65 As Global.System.Nullable(Of Long), ByVal Field66 As Global.System.Nullable(Of Long), ByVal Field67 As Global.System.Nullable(Of Long), ByVal Field68 As Global.System.Nullable(Of Long), ByVal Field69 As Global.System.Nullable(Of Long), ByVal Field70 As Global.System.Nullable(Of Long), ByVal Field71 As Global.System.Nullable(Of Long), ByVal Field72 As Global.System.Nullable(Of Long), ByVal Field73 As Global.System.Nullable(Of Long), ByVal Field74 As Global.System.Nullable(Of Long), ByVal Field75 As Global.System.Nullable(Of Long), ByVal Field76 As Global.System.Nullable(Of Long), ByVal Field77 As Global.System.Nullable(Of Long), ByVal Field78 As Global.System.Nullable(Of Long), ByVal Field79 As Global.System.Nullable(Of Long), ByVal Field80 As Global.System.Nullable(Of Long), ByVal Original_LP As Long, ByVal Original_LP2 As String, ByVal Original_USTAWA As String, ByVal Original_L_ODPOW As Global.System.Nullable(Of Long), ByVal Original_DZIALY As Global.System.Nullable(Of Long), ByVal Original_WYMAGANIA As Global.System.Nullable(Of Long), ByVal Original_WYBRANO As Global.System.Nullable(Of Long), ByVal Original_ZAPIS As Global.System.Nullable(Of Long), ByVal Original_AKT_NR As Global.System.Nullable(Of Long), ByVal Original_Field1 As Global.System.Nullable(Of Long), ByVal Original_Field2 As Global.System.Nullable(Of Long), ByVal Original_Field3 As Global.System.Nullable(Of Long), ByVal Original_Field4 As Global.System.Nullable(Of Long), ByVal Original_Field5 As Global.System.Nullable(Of Long), ByVal Original_Field6 As Global.System.Nullable(Of Long), ByVal Original_Field7 As Global.System.Nullable(Of Long), ByVal Original_Field8 As Global.System.Nullable(Of Long), ByVal Original_Field9 As Global.System.Nullable(Of Long), ByVal Original_Field10 As Global.System.Nullable(Of Long), ByVal Original_Field11 As Global.System.Nullable(Of Long), ByVal Original_Field12 As Global.System.Nullable(Of Long), ByVal Original_Field13 As Global.System.Nullable(Of Long), ByVal Original_Field14 As Global.System.Nullable(Of Long), ByVal Original_Field15 As Global.System.Nullable(Of Long), ByVal Original_Field16 As Global.System.Nullable(Of Long), ByVal Original_Field17 As Global.System.Nullable(Of Long), ByVal Original_Field18 As Global.System.Nullable(Of Long), ByVal Original_Field19 As Global.System.Nullable(Of Long), ByVal Original_Field20 As Global.System.Nullable(Of Long), ByVal Original_Field21 As Global.System.Nullable(Of Long), ByVal Original_Field22 As Global.System.Nullable(Of Long), ByVal Original_Field23 As Global.System.Nullable(Of Long), ByVal Original_Field24 As Global.System.Nullable(Of Long), ByVal Original_Field25 As Global.System.Nullable(Of Long), ByVal Original_Field26 As Global.System.Nullable(Of Long), ByVal Original_Field27 As Global.System.Nullable(Of Long), ByVal Original_Field28 As Global.System.Nullable(Of Long), ByVal Original_Field29 As Global.System.Nullable(Of Long), ByVal Original_Field30 As Global.System.Nullable(Of Long), ByVal Original_Field31 As Global.System.Nullable(Of Long), ByVal Original_Field32 As Global.System.Nullable(Of Long), ByVal Original_Field33 As Global.System.Nullable(Of Long), ByVal Original_Field34 As Global.System.Nullable(Of Long), ByVal Original_Field35 As Global.System.Nullable(Of Long), ByVal Original_Field36 As Global.System.Nullable(Of Long), ByVal Original_Field37 As Global.System.Nullable(Of Long), ByVal Original_Field38 As Global.System.Nullable(Of Long), ByVal Original_Field39 As Global.System.Nullable(Of Long), ByVal Original_Field40 As Global.System.Nullable(Of Long), ByVal Original_Field41 As Global.System.Nullable(Of Long), ByVal Original_Field42 As Global.System.Nullable(Of Long), ByVal Original_Field43 As Global.System.Nullable(Of Long), ByVal Original_Field44 As Global.System.Nullable(Of Long), ByVal Original_Field45 As Global.System.Nullable(Of Long), ByVal Original_Field46 As Global.System.Nullable(Of Long), ByVal Original_Field47 As Global.System.Nullable(Of Long), ByVal Original_Field48 As Global.System.Nullable(Of Long), ByVal Original_Field49 As Global.System.Nullable(Of Long), ByVal Original_Field50 As Global.System.Nullable(Of Long), ByVal Original_Field51 As Global.System.Nullable(Of Long), ByVal Original_Field52 As Global.System.Nullable(Of Long), ByVal Original_Field53 As Global.System.Nullable(Of Long), ByVal Original_Field54 As Global.System.Nullable(Of Long), ByVal Original_Field55 As Global.System.Nullable(Of Long), ByVal Original_Field56 As Global.System.Nullable(Of Long), ByVal Original_Field57 As Global.System.Nullable(Of Long), ByVal Original_Field58 As Global.System.Nullable(Of Long), ByVal Original_Field59 As Global.System.Nullable(Of Long), ByVal Original_Field60 As Global.System.Nullable(Of Long), ByVal Original_Field61 As Global.System.Nullable(Of Long), ByVal Original_Field62 As Global.System.Nullable(Of Long), ByVal Original_Field63 As Global.System.Nullable(Of Long), ByVal Original_Field64 As Global.System.Nullable(Of Long), ByVal Original_Field65 As Global.System.Nullable(Of Long), ByVal Original_Field66 As Global.System.Nullable(Of Long), ByVal Original_Field67 As Global.System.Nullable(Of Long), ByVal Original_Field68 As Global.System.Nullable(Of Long), ByVal Original_Field69 As Global.System.Nullable(Of Long), ByVal Original_Field70 As Global.System.Nullable(Of Long), ByVal Original_Field71 As Global.System.Nullable(Of Long), ByVal Original_Field72 As Global.System.Nullable(Of Long), ByVal Original_Field73 As Global.System.Nullable(Of Long), ByVal Original_Field74 As Global.System.Nullable(Of Long), ByVal Original_Field75 As Global.System.Nullable(Of Long), ByVal Original_Field76 As Global.System.Nullable(Of Long), ByVal Original_Field77 As Global.System.Nullable(Of Long), ByVal Original_Field78 As Global.System.Nullable(Of Long), ByVal Original_Field79 As Global.System.Nullable(Of Long), ByVal Original_Field80 As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LP,Long)
            If (LP2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LP2,String)
            End If
            If (USTAWA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(USTAWA,String)
            End If
            If (L_ODPOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(L_ODPOW.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DZIALY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DZIALY.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (WYMAGANIA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(WYMAGANIA.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WYBRANO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(WYBRANO.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ZAPIS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ZAPIS.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AKT_NR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AKT_NR.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Field1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Field1.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Field2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Field2.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Field3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Field3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Field4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Field4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Field5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Field5.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Field6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Field6.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Field7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Field7.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Field8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Field8.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Field9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Field9.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Field10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Field10.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Field11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Field11.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Field12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Field12.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Field13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Field13.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Field14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Field14.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Field15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Field15.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Field16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Field16.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Field17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Field17.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Field18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Field18.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Field19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Field19.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Field20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Field20.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Field21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Field21.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Field22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Field22.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Field23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Field23.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Field24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Field24.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Field25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Field25.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Field26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Field26.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Field27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Field27.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Field28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Field28.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Field29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Field29.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Field30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Field30.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Field31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Field31.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Field32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Field32.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Field33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Field33.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Field34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Field34.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Field35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Field35.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Field36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Field36.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Field37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Field37.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Field38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Field38.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Field39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Field39.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Field40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Field40.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Field41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Field41.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Field42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Field42.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Field43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Field43.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Field44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Field44.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Field45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Field45.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Field46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Field46.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Field47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Field47.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Field48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Field48.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Field49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Field49.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Field50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Field50.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Field51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Field51.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Field52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Field52.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Field53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Field53.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Field54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Field54.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Field55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Field55.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Field56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Field56.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Field57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Field57.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Field58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Field58.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Field59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Field59.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Field60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Field60.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Field61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Field61.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Field62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Field62.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Field63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Field63.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Field64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Field64.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Field65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Field65.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Field66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Field66.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Field67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Field67.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Field68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Field68.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Field69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Field69.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Field70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Field70.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Field71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Field71.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Field72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Field72.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Field73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Field73.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Field74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Field74.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Field75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Field75.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Field76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Field76.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Field77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Field77.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Field78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Field78.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Field79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Field79.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Field80.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Field80.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_LP,Long)
            If (Original_LP2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_LP2,String)
            End If
            If (Original_USTAWA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_USTAWA,String)
            End If
            If (Original_L_ODPOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_L_ODPOW.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_DZIALY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_DZIALY.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_WYMAGANIA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_WYMAGANIA.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_WYBRANO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_WYBRANO.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_ZAPIS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_ZAPIS.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_AKT_NR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_AKT_NR.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_Field1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Field1.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_Field2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Field2.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_Field3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Field3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_Field4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Field4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_Field5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Field5.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_Field6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Field6.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_Field7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Field7.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_Field8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Field8.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_Field9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Field9.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_Field10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Field10.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_Field11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Field11.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_Field12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Field12.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_Field13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Field13.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_Field14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Field14.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_Field15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Field15.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_Field16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Field16.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_Field17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Field17.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_Field18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Field18.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_Field19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Field19.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_Field20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Field20.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_Field21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Field21.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_Field22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Field22.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_Field23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Field23.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_Field24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Field24.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_Field25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Field25.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_Field26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Field26.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_Field27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Field27.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_Field28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Field28.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_Field29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Field29.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_Field30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Field30.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_Field31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Field31.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_Field32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Field32.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_Field33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Field33.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_Field34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Field34.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_Field35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Field35.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_Field36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Field36.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_Field37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Field37.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_Field38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Field38.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_Field39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Field39.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_Field40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Field40.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_Field41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Field41.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_Field42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Field42.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_Field43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Field43.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_Field44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_Field44.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_Field45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Field45.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_Field46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Field46.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_Field47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Field47.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_Field48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Field48.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_Field49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Field49.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_Field50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Field50.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_Field51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Field51.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_Field52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Field52.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_Field53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Field53.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_Field54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Field54.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_Field55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Field55.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_Field56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Field56.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_Field57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Field57.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_Field58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Field58.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_Field59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Field59.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_Field60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Field60.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_Field61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Field61.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_Field62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Field62.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_Field63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Field63.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_Field64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Field64.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_Field65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Field65.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_Field66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Field66.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_Field67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Field67.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_Field68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Field68.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_Field69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_Field69.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_Field70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Field70.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_Field71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Field71.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_Field72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Field72.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_Field73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_Field73.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_Field74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_Field74.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_Field75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_Field75.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            End If
            If (Original_Field76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_Field76.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_Field77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_Field77.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_Field78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_Field78.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_Field79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_Field79.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_Field80.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_Field80.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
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
    End Class
    
End Namespace
