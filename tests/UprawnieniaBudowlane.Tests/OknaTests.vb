''' <summary>
''' Drives the main window through its menu items and checks what the opened windows show. Each test
''' first calls Start, which opens Form1 on a fresh copy of the database, so table counts do not
''' depend on earlier tests. The listing tests then add in-memory rows with Dane and read the result
''' windows through Okna. A message box raised by a click is answered by Odpowiedz, which must be
''' started before that click.
''' </summary>
Public Class OknaTests

    <Fact>
    Public Sub Start_wczytuje_wszystkie_tabele()
        Dim okno As Form1 = Start()
        Assert.Equal(3, okno.DataSet1.dzialy.Count)
        Assert.Equal(5, okno.DataSet1.ustawy.Count)
        Assert.Equal(12, okno.DataSet1.pytania.Count)
        Assert.Equal(5, okno.DataSet1.wymagania.Count)
        Assert.Equal(80, okno.DataSet1.wykresy_exam.Count)
        Assert.Equal(13, okno.DataSet1.ustawienia.Count)
        ' These four fields come from the settings loaded at start; 45 is also the pass line drawn
        ' on the exam chart in WykresyTests.
        Assert.Equal({45, 40, 10, 10}, {okno.wymag_popr_odp_exam, okno.l_pyt_PB, okno.l_pyt_BHP, okno.l_pyt_KPA})
    End Sub

    <Fact>
    Public Sub Wyniki_sumuja_dzialy_i_procenty()
        Dim okno As Form1 = Start()
        Dane(okno.DataSet1)
        ' A law with no answers, expected to show 0 answers and 0.0% in its row.
        okno.DataSet1.ustawy_spec.Addustawy_specRow(6, "22", 2, "Ustawa bez pytań", 1, 5, "4", 1, 0, 0, 0)
        okno.WYNIKIToolStripMenuItem.PerformClick()
        Dim siatka As DataGridView = Okna.Wyniki.DataGridView2
        Dim wiersz = Function(i As Integer) String.Join("|", siatka.Rows(i).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
        ' Uses the same format as the grid text, so the match holds for any decimal separator;
        ' 66.67 prints as 66.7%.
        Dim proc = Function(x As Double) String.Format("{0:0.0}", x) & "%"
        ' Sums of the three laws in Dane: 3+2+4 = 9 answers, 2+0+4 = 6 right, so 66.7%. Section
        ' one has 3+2 = 5 answers and 2 right, so 40%. Header rows leave the first cell empty.
        Assert.Equal("|Wszystkie przepisy|9|6|" & proc(66.67) & "|4|2|" & proc(66.67), wiersz(0))
        Assert.Equal("|Dział pierwszy|5|2|" & proc(40) & "|1|1|" & proc(50), wiersz(1))
        Assert.Equal("2|Warunki techniczne|2|0|" & proc(0) & "|0|0|" & proc(0), wiersz(3))
        Assert.Equal("|Dział drugi|4|4|" & proc(100) & "|3|1|" & proc(75), wiersz(4))
        Assert.Equal("4|Ustawa bez pytań|0|0|" & proc(0) & "|0|0|" & proc(0), wiersz(6))
    End Sub

    <Fact>
    Public Sub Odpowiedzi_nauki_wszystkie_poprawne_bledne()
        Dim okno As Form1 = Start()
        Dane(okno.DataSet1)
        okno.ODPOWIEDZINAUKAToolStripMenuItem.PerformClick()
        Dim o = Okna.odpowiedzi
        ' P1 and P4 have the same letter in the answer field and the learning field. P2 has a
        ' different letter, and P3 has "0" there, so P3 is left out. Button1 shows how many
        ' questions are listed.
        Assert.Equal({"1. Prawo budowlane", "P1", "P2", "3. Przepisy bhp", "P4"}, Lista(o.DataGridView2))
        Assert.Equal("3", o.Button1.Text)
        o.RadioButton2.Checked = True
        Assert.Equal({"1. Prawo budowlane", "P1", "3. Przepisy bhp", "P4"}, Lista(o.DataGridView2))
        Assert.Equal("2", o.Button1.Text)
        o.RadioButton3.Checked = True
        Assert.Equal({"1. Prawo budowlane", "P2"}, Lista(o.DataGridView2))
        Assert.Equal("1", o.Button1.Text)
    End Sub

    <Fact>
    Public Sub Odpowiedzi_egzaminu_wszystkie_poprawne_bledne()
        Dim okno As Form1 = Start()
        Dane(okno.DataSet1)
        okno.ODPOWIEDZIEGZAMINToolStripMenuItem.PerformClick()
        Dim o = Okna.odp_exam
        ' For the exam, a different field is compared: P1 has B against A, P2 has "0" and is left
        ' out, and P3 and P4 match.
        Assert.Equal({"1. Prawo budowlane", "P1", "2. Warunki techniczne", "P3", "3. Przepisy bhp", "P4"}, Lista(o.DataGridView2))
        Assert.Equal("3", o.Button1.Text)
        o.RadioButton2.Checked = True
        Assert.Equal({"2. Warunki techniczne", "P3", "3. Przepisy bhp", "P4"}, Lista(o.DataGridView2))
        Assert.Equal("2", o.Button1.Text)
        o.RadioButton3.Checked = True
        Assert.Equal({"1. Prawo budowlane", "P1"}, Lista(o.DataGridView2))
        Assert.Equal("1", o.Button1.Text)
    End Sub

    <Fact>
    Public Sub Dostosuj_rozmiar_i_pelne_okno()
        Dim okno As Form1 = Start()
        okno.Size = New Size(800, 500)
        Dim panel As Size = okno.TableLayoutPanel2.Size
        okno.DOSTOSUJROZMIAROKNAToolStripMenuItem.PerformClick()
        ' The box this answers is modal, so the timer must run before the click.
        Dim komunikat = Odpowiedz(DialogResult.OK)
        Okna.dost_rozm.Button1.PerformClick()
        Assert.Equal("Informacja", komunikat.Single())
        Assert.Equal({panel.Width, panel.Height}, {okno.okno_width, okno.okno_height})
        Assert.Equal(AnchorStyles.None, okno.TableLayoutPanel2.Anchor)
        okno.PEŁNEOKNOToolStripMenuItem.PerformClick()
        ' Full window puts the panel right under the menu, over the rest of the client area; the
        ' shrink below checks that it keeps following the window.
        Assert.Equal(New Rectangle(0, okno.MenuStrip1.Height, okno.ClientSize.Width, okno.ClientSize.Height - okno.MenuStrip1.Height), okno.TableLayoutPanel2.Bounds)
        okno.Height -= 50
        Assert.Equal(okno.ClientSize.Height - okno.MenuStrip1.Height, okno.TableLayoutPanel2.Height)
    End Sub

End Class
