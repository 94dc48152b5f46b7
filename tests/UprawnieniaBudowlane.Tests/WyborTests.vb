''' <summary>
''' Checks the specialty and kind choice: what confirming writes to the database, how the main
''' window shows it, and what a missing choice does. Wybierz opens the choice window from the menu
''' and confirms it. Zapisane reloads the tables from the database file, so the asserts see what was
''' saved rather than what is in memory. Kolumny joins chosen columns of each row with "|" for
''' compact comparison.
''' </summary>
Public Class WyborTests

    ' Chooses in the choice window opened from the menu and confirms with ZATWIERDŹ.
    Private Shared Function Wybierz(ByVal okno As Form1, ByVal specjalnosc As Integer, ByVal rodzaj As Integer) As Form2_wyb_spec
        okno.WYBÓRSPECJALNOŚCIToolStripMenuItem.PerformClick()
        Dim wybor = Okna.Form2_wyb_spec
        ' Index 0 means nothing chosen, which gives the messages checked in
        ' Zatwierdz_bez_wyboru_nic_nie_zapisuje.
        wybor.ComboBox1.SelectedIndex = specjalnosc
        wybor.ComboBox2.SelectedIndex = rodzaj
        wybor.Button1.PerformClick()
        Return wybor
    End Function

    ' The tables as saved in the database file.
    Private Shared Function Zapisane() As DataSet1
        Dim ds As New DataSet1()
        Call New ustawy_specTableAdapter().Fill(ds.ustawy_spec)
        Call New pytania_specTableAdapter().Fill(ds.pytania_spec)
        Call New wykresyTableAdapter().Fill(ds.wykresy)
        Call New ustawieniaTableAdapter().Fill(ds.ustawienia)
        Return ds
    End Function

    Private Shared Function Kolumny(ByVal tabela As DataTable, ParamArray nazwy() As String) As String()
        Return tabela.AsEnumerable().Select(Function(r) String.Join("|", nazwy.Select(Function(n) CStr(r(n))))).ToArray()
    End Function

    <Fact>
    Public Sub Specjalnosc_z_jednym_rodzajem()
        Dim okno As Form1 = Start()
        Dim wybor = Wybierz(okno, 1, 2)
        Assert.True(wybor.IsDisposed)
        Assert.Equal(1.0, okno.Opacity)
        Dim ds = Zapisane()
        ' Header rows add up their laws: section 1 has 3+2+2 = 7 questions, section 3 has 2, and
        ' row 0 has 7+2 = 9.
        Assert.Equal({"0|0|0|0|9", "1|1|0|0|7", "2|1|1|1|3", "3|1|2|2|2", "4|1|3|3|2", "5|3|0|0|2", "6|3|1|5|2"},
                     Kolumny(ds.ustawy_spec, "LP_UNIQ", "DZIALY", "WYMAGANIA", "LP_OLD", "L_PYTAN"))
        Assert.Equal({"", "", "1", "2", "3", "", "4"}, Kolumny(ds.ustawy_spec, "LP"))
        Assert.Equal("Postępowanie administracyjne", ds.ustawy_spec.Rows(5)("USTAWA"))
        Assert.Equal({"1|1|B", "1|2|A", "1|3|B", "2|4|C", "2|5|B", "3|6|A", "3|7|B", "4|11|B", "4|12|A"},
                     Kolumny(ds.pytania_spec, "NR", "LP_OLD", "POPR"))
        ' SORT must hold each number from 1 to 9 exactly once: a shuffled order of the nine
        ' questions.
        Assert.Equal(Enumerable.Range(1, 9).Select(Function(i) CStr(i)).ToArray(), Kolumny(ds.pytania_spec, "SORT").OrderBy(Function(x) CInt(x)).ToArray())
        ' The chart table gets one row per law row, with the same numbers and names.
        Assert.Equal(Kolumny(ds.ustawy_spec, "LP_UNIQ", "LP", "USTAWA", "L_PYTAN", "DZIALY", "WYMAGANIA"),
                     Kolumny(ds.wykresy, "LP", "LP2", "USTAWA", "L_ODPOW", "DZIALY", "WYMAGANIA"))
        ' Columns 9 to 88 are the 80 result slots; a fresh choice leaves them all at -1 and every
        ' row chosen.
        Assert.True(ds.wykresy.All(Function(r) CLng(r("WYBRANO")) = 1 AndAlso Enumerable.Range(9, 80).All(Function(i) CLng(r(i)) = -1)))
        Assert.Equal({"1", "2"}, {ds.ustawienia.Rows(1)("WARTOSC"), ds.ustawienia.Rows(2)("WARTOSC")})
        Assert.Equal({"  architektoniczna", "  projektowe bez ograniczeń"}, {okno.Label33.Text, okno.Label34.Text})

        ' The shuffle can give the last question any place: within a few choices it is not always last.
        Dim ostatni = Function() CLng(Zapisane().pytania_spec.Rows(8)("SORT"))
        ' Up to five more choices, since one shuffle may leave the last question in place 9 by
        ' chance.
        For proba As Integer = 1 To 5
            If ostatni() <> 9 Then Exit For
            Wybierz(okno, 1, 2)
        Next
        Assert.NotEqual(9L, ostatni())

        ' The next start shows the saved choice and does not open the choice window.
        okno.Close()
        ' After Close, the default instance is disposed, so Okna.Form1 builds a new main window
        ' that loads the saved choice.
        Okna.Form1.Show()
        ' DoEvents lets the messages queued by showing the window run before the labels are read.
        Application.DoEvents()
        Assert.Equal({"  architektoniczna", "  projektowe bez ograniczeń"}, {Okna.Form1.Label33.Text, Okna.Form1.Label34.Text})
        Assert.False(Okna.Form2_wyb_spec.Visible)
    End Sub

    <Fact>
    Public Sub Rodzaj_laczony_bierze_wyzsze_wymaganie()
        Dim okno As Form1 = Start()
        Wybierz(okno, 2, 1)
        Assert.Equal({"|0", "|0", "11|1", "12|2", "|0", "21|3", "|0", "31|1"}, Kolumny(Zapisane().ustawy_spec, "LP_PIIB", "WYMAGANIA"))
    End Sub

    <Fact>
    Public Sub Zatwierdz_bez_wyboru_nic_nie_zapisuje()
        Dim okno As Form1 = Start()
        Application.DoEvents()
        Dim wybor = Okna.Form2_wyb_spec
        Assert.True(wybor.Visible)
        ' Each case gives the specialty index, the kind index and the expected message; with both
        ' missing, both lines appear, joined by a line break.
        For Each przypadek In {({0, 0, "Wybierz specjalność uprawnień" & vbCrLf & "Wybierz rodzaj uprawnień"}), ({0, 3, "Wybierz specjalność uprawnień"}), ({4, 0, "Wybierz rodzaj uprawnień"})}
            wybor.ComboBox1.SelectedIndex = CInt(przypadek(0))
            wybor.ComboBox2.SelectedIndex = CInt(przypadek(1))
            wybor.Button1.PerformClick()
            Assert.Equal(przypadek(2), wybor.Label1.Text)
            Assert.True(wybor.Label1.Visible)
        Next
        Assert.False(wybor.IsDisposed)
        Dim ds = Zapisane()
        ' A refused confirmation leaves the law table empty and both settings at 0.
        Assert.Equal(0, ds.ustawy_spec.Count)
        Assert.Equal({"0", "0"}, {ds.ustawienia.Rows(1)("WARTOSC"), ds.ustawienia.Rows(2)("WARTOSC")})
    End Sub

End Class
