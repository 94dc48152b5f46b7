''' <summary>
''' Checks the learning and exam charts: averages of stored results, choosing which laws count,
''' resets, and the exam history with its pass line. The learning tests seed and save six chart rows
''' with Pomoc.Wykresy, then read a row's first three result slots with Pola. A value of -1 marks an
''' empty slot, and averages skip it. A confirmed reset raises a warning box and then an information
''' box.
''' </summary>
Public Class WykresyTests

    Private Shared Function Pola(ByVal okno As Form1, ByVal lp As Integer) As Long()
        ' Slot j is column 8 + j, so slots 1 to 3 are columns 9 to 11.
        Return Enumerable.Range(1, 3).Select(Function(j) CLng(okno.DataSet1.wykresy.Rows(lp)(8 + j))).ToArray()
    End Function

    <Fact>
    Public Sub Srednie_dzialow_i_punkty_wykresu()
        Dim okno As Form1 = Start()
        Pomoc.Wykresy(okno)
        okno.WYKRESYNAUKAToolStripMenuItem.PerformClick()
        Dim w = Okna.Wykresy
        ' Averages are weighted by the answer counts 10 and 30: slot 1 is (800·10+600·30)/40 =
        ' 650. Slot 3 has only A's 500, because B's -1 is skipped.
        Assert.Equal({650L, -1L, 500L}, Pola(okno, 1))
        Assert.Equal({300L, -1L, 900L}, Pola(okno, 4))
        ' For all laws, slot 1 is (8000+18000+300·20)/60 = 533.3 and slot 3 is (500·10+900·20)/30
        ' = 766.7, each rounded to a whole number.
        Assert.Equal({533L, -1L, 767L}, Pola(okno, 0))
        ' The chart plots row 0 divided by 10 and drops the empty slot 2.
        Assert.Equal({53.3, 76.7}, w.Chart1.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray())
        Assert.Equal("2 / 80", w.Button3.Text)
        Assert.Equal("3 / 3", w.Button6.Text)
    End Sub

    <Fact>
    Public Sub Wybor_zakresu_bez_jednego_aktu()
        Dim okno As Form1 = Start()
        Pomoc.Wykresy(okno)
        okno.WYKRESYNAUKAToolStripMenuItem.PerformClick()
        Dim w = Okna.Wykresy
        w.Button1.PerformClick()
        Assert.Equal(1, w.TabControl1.SelectedIndex)
        ' Unticks law B, so section 1 averages A alone. Slot 1 of the total becomes (8000+6000)/30
        ' = 466.7, while slot 3 keeps 767 because B had no result there.
        Zaznacz(w.DataGridView1, 0, 3)
        w.Button1.PerformClick()
        Assert.Equal("2 / 3", w.Button6.Text)
        Assert.Equal(1L, okno.DataSet1.wykresy.Rows(1)("WYBRANO"))
        Assert.Equal({800L, -1L, 500L}, Pola(okno, 1))
        Assert.Equal({467L, -1L, 767L}, Pola(okno, 0))
        w.Button1.PerformClick()
        ' Unticking C leaves section 2 with no chosen law, so the section is unchosen and its
        ' slots turn to -1.
        Zaznacz(w.DataGridView1, 0, 5)
        w.Button1.PerformClick()
        Assert.Equal(0L, okno.DataSet1.wykresy.Rows(4)("WYBRANO"))
        Assert.Equal(1L, okno.DataSet1.wykresy.Rows(0)("WYBRANO"))
        Assert.Equal({-1L, -1L, -1L}, Pola(okno, 4))
        Assert.Equal({800L, -1L, 500L}, Pola(okno, 0))
    End Sub

    <Fact>
    Public Sub Trzy_resety_zostaja_po_zamknieciu()
        Dim okno As Form1 = Start()
        Pomoc.Wykresy(okno)
        okno.WYKRESYNAUKAToolStripMenuItem.PerformClick()
        Dim w = Okna.Wykresy
        w.Button1.PerformClick()
        Dim siatka As DataGridView = w.DataGridView1
        Dim tytuly = Odpowiedz(DialogResult.Cancel)
        Kliknij(siatka, 3, 5)
        Assert.Equal({"Uwaga"}, tytuly)
        Assert.Equal({300L, -1L, 900L}, Pola(okno, 5))
        tytuly = Odpowiedz(DialogResult.OK, 2)
        ' Confirming clears only the clicked law; law B keeps its 600.
        Kliknij(siatka, 3, 5)
        Assert.Equal({"Uwaga", "Informacja"}, tytuly)
        Assert.Equal({-1L, -1L, -1L}, Pola(okno, 5))
        Assert.Equal({600L, -1L, -1L}, Pola(okno, 3))
        Odpowiedz(DialogResult.OK, 2)
        ' A reset on a section row clears every law in that section.
        Kliknij(siatka, 3, 1)
        Assert.Equal({-1L, -1L, -1L}, Pola(okno, 2))
        Assert.Equal({-1L, -1L, -1L}, Pola(okno, 3))
        ' Gives C a result again, so the reset on row 0 is seen to clear all laws.
        okno.DataSet1.wykresy.Rows(5)(9) = 700L
        Odpowiedz(DialogResult.OK, 2)
        Kliknij(siatka, 3, 0)
        Assert.Equal({-1L, -1L, -1L}, Pola(okno, 5))
        okno.Close()
        Dim zapisane As New DataSet1()
        Call New DataSet1TableAdapters.wykresyTableAdapter().Fill(zapisane.wykresy)
        For Each lp In {2, 3, 5}
            Assert.True(Enumerable.Range(1, 80).All(Function(j) CLng(zapisane.wykresy.Rows(lp)(8 + j)) = -1))
        Next
    End Sub

    <Fact>
    Public Sub Egzaminy_od_najstarszego_z_progiem()
        Dim okno As Form1 = Start()
        Dim egz = okno.DataSet1.wykresy_exam
        ' With WARTOSC 2 on row 0, and results in rows 0 to 2 and 78 to 79, the points run from
        ' row 78 round to row 2: 40, 20, 50, 30, 48.
        egz.Rows(0)("WARTOSC") = 2
        For Each para In {({0, 50}), ({1, 30}), ({2, 48}), ({78, 40}), ({79, 20})}
            egz.Rows(para(0))("WYNIK") = para(1)
        Next
        okno.WYKRESYEGZAMINToolStripMenuItem.PerformClick()
        Dim w = Okna.wykresy_exam
        Dim punkty = w.Chart1.Series(0).Points
        Assert.Equal({40.0, 20, 50, 30, 48}, punkty.Select(Function(p) p.YValues(0)).ToArray())
        ' Only 50 and 48 are green, the results above the pass line of 45.
        Assert.Equal({False, False, True, False, True}, punkty.Select(Function(p) p.Color = Color.Green).ToArray())
        Assert.Equal(80, w.Chart1.Series(1).Points.Count)
        Assert.True(w.Chart1.Series(1).Points.All(Function(p) p.YValues(0) = 45))
        Assert.True(w.Chart1.Legends(1).Enabled)
        Assert.Equal("Próg zdawalności = 45", w.Chart1.Legends(1).CustomItems(0).Name)
        Assert.Equal(60.0, w.Chart1.ChartAreas(0).AxisY.Maximum)
        Assert.Equal("5 / 80", w.Button3.Text)

        Odpowiedz(DialogResult.OK, 2)
        w.Button1.PerformClick()
        ' After the reset, the series keeps a single 0 point and the threshold legend is hidden.
        Assert.Equal({0.0}, punkty.Select(Function(p) p.YValues(0)).ToArray())
        Assert.True(w.Chart1.Series(0).IsVisibleInLegend)
        Assert.False(w.Chart1.Legends(1).Enabled)
        Assert.Equal("0 / 80", w.Button3.Text)
        okno.Close()
        Dim zapisane As New DataSet1()
        Call New DataSet1TableAdapters.wykresy_examTableAdapter().Fill(zapisane.wykresy_exam)
        ' The reset is saved: WARTOSC goes back to -1 and every result is -1.
        Assert.Equal(-1L, zapisane.wykresy_exam.Rows(0)("WARTOSC"))
        Assert.True(zapisane.wykresy_exam.All(Function(r) CLng(r("WYNIK")) = -1))
    End Sub

End Class
