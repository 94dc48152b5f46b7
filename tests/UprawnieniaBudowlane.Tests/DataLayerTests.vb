''' <summary>
''' Fills every table of a fresh DataSet1 after KopiaBazy and checks each row count and one DZIAL
''' text, with wykresy starting empty. It then inserts three wykresy rows (LP 0 to 2, the 80
''' trailing fields at -1) in one Update. A second Update must then count three rows: the deletion
''' of LP 1, the change of LP 2's Field80 to 55 and USTAWA to null, and a new row where only LP 7 is
''' set. Refilling a new DataSet1 must give LP 0, 2 and 7 in that order, each with the same values
''' as the rows kept in memory.
''' </summary>
Public Class DataLayerTests

    <Fact>
    Public Sub Tabele_wczytuja_sie_a_wykresy_zapisuja()
        KopiaBazy()
        Dim ds As New DataSet1()
        Assert.Equal(3, New dzialyTableAdapter().Fill(ds.dzialy))
        Assert.Equal(5, New ustawyTableAdapter().Fill(ds.ustawy))
        Assert.Equal(12, New pytaniaTableAdapter().Fill(ds.pytania))
        Assert.Equal(5, New wymaganiaTableAdapter().Fill(ds.wymagania))
        Assert.Equal(80, New wykresy_examTableAdapter().Fill(ds.wykresy_exam))
        Assert.Equal(13, New ustawieniaTableAdapter().Fill(ds.ustawienia))
        Assert.Equal(0, New ustawy_specTableAdapter().Fill(ds.ustawy_spec))
        Assert.Equal(0, New pytania_specTableAdapter().Fill(ds.pytania_spec))
        Dim wykresy As New wykresyTableAdapter()
        Assert.Equal(0, wykresy.Fill(ds.wykresy))
        Assert.Equal("Bezpieczeństwo i higiena pracy", ds.dzialy(1).DZIAL)

        Dim wartosci() As Long = Enumerable.Repeat(-1L, 80).ToArray()
        For lp As Long = 0 To 2
            Dim row = ds.wykresy.NewwykresyRow()
            row.ItemArray = New Object() {lp, CStr(lp), "akt " & lp, 3L, 1L, lp, 1L, 0L, 0L}.Concat(wartosci.Cast(Of Object)).ToArray()
            ds.wykresy.Rows.Add(row)
        Next
        Assert.Equal(3, wykresy.Update(ds.wykresy))
        ds.wykresy(1).Delete()
        ds.wykresy(2)("Field80") = 55L
        ds.wykresy(2)("USTAWA") = DBNull.Value
        ds.wykresy.Rows.Add(ds.wykresy.NewwykresyRow().ItemArray.Select(Function(v, i) If(i = 0, CObj(7L), CObj(DBNull.Value))).ToArray())
        Assert.Equal(3, wykresy.Update(ds.wykresy))

        Dim wczytane As New DataSet1()
        wykresy.Fill(wczytane.wykresy)
        Assert.Equal(New Object() {0L, 2L, 7L}, wczytane.wykresy.AsEnumerable().Select(Function(r) r("LP")).ToArray())
        For i As Integer = 0 To 2
            Assert.Equal(ds.wykresy(i).ItemArray, wczytane.wykresy(i).ItemArray)
        Next
    End Sub

End Class
