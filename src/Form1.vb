Public Class Form1

    ' Font of the headers, recomputed on Resize by the rule the other windows use.
    Public font_nag_wyni As Single
    ' The main panel's size recorded by dost_rozm.
    Public okno_width As Integer, okno_height As Integer
    ' Exam settings read from ustawienia: the pass mark and the question counts of building law,
    ' safety and administrative procedure.
    Public wymag_popr_odp_exam As Integer, l_pyt_PB As Integer, l_pyt_BHP As Integer, l_pyt_KPA As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono raises Load again when the window is recreated (ShowInTaskbar), which must not
        ' reload the tables over the changes in memory.
        If DataSet1.ustawienia.Count > 0 Then Return
        Me.DzialyTableAdapter.Fill(Me.DataSet1.dzialy)
        Me.PytaniaTableAdapter.Fill(Me.DataSet1.pytania)
        Me.Pytania_specTableAdapter.Fill(Me.DataSet1.pytania_spec)
        Me.UstawyTableAdapter.Fill(Me.DataSet1.ustawy)
        Me.Ustawy_specTableAdapter.Fill(Me.DataSet1.ustawy_spec)
        Me.WymaganiaTableAdapter.Fill(Me.DataSet1.wymagania)
        Me.WykresyTableAdapter.Fill(Me.DataSet1.wykresy)
        Me.Wykresy_examTableAdapter.Fill(Me.DataSet1.wykresy_exam)
        Me.UstawieniaTableAdapter.Fill(Me.DataSet1.ustawienia)

        ' Rows 4 to 7 of ustawienia hold the exam settings.
        wymag_popr_odp_exam = CType(DataSet1.ustawienia.Rows(4)(2), Integer)
        l_pyt_PB = CType(DataSet1.ustawienia.Rows(5)(2), Integer)
        l_pyt_BHP = CType(DataSet1.ustawienia.Rows(6)(2), Integer)
        l_pyt_KPA = CType(DataSet1.ustawienia.Rows(7)(2), Integer)

        ' Label33 and Label34 show the saved choice.
        Form2_wyb_spec.wczytaj_wyb_spec_i_rodzaj()
        Form2_wyb_spec.wyswietl_wyb_spec_i_rodzaj()
    End Sub

    ' Every other window needs a choice, so with none saved (rows 1 and 2 hold 0) the choice
    ' window opens at the start.
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If CType(DataSet1.ustawienia.Rows(1)(2), Integer) = 0 Or CType(DataSet1.ustawienia.Rows(2)(2), Integer) = 0 Then
            Form2_wyb_spec.Show(Me)
        End If
    End Sub

    ' The chart windows change wykresy and wykresy_exam in memory, so both are saved on closing.
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Validate()
        Me.WykresyBindingSource.EndEdit()
        Me.WykresyTableAdapter.Update(Me.DataSet1.wykresy)
        Me.Wykresy_examTableAdapter.Update(Me.DataSet1.wykresy_exam)
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        font_nag_wyni = 0.0065 * Me.Height + 3.3742
    End Sub

    Private Sub WYBÓRSPECJALNOŚCIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WYBÓRSPECJALNOŚCIToolStripMenuItem.Click
        Form2_wyb_spec.Show()
    End Sub

    Private Sub WYNIKIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WYNIKIToolStripMenuItem.Click
        Wyniki.Show()
    End Sub

    Private Sub ODPOWIEDZINAUKAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ODPOWIEDZINAUKAToolStripMenuItem.Click
        odpowiedzi.Show()
    End Sub

    Private Sub ODPOWIEDZIEGZAMINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ODPOWIEDZIEGZAMINToolStripMenuItem.Click
        odp_exam.Show()
    End Sub

    Private Sub WYKRESYNAUKAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WYKRESYNAUKAToolStripMenuItem.Click
        Wykresy.Show()
    End Sub

    Private Sub WYKRESYEGZAMINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WYKRESYEGZAMINToolStripMenuItem.Click
        wykresy_exam.Show()
    End Sub

    Private Sub AKTYWACJAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AKTYWACJAToolStripMenuItem.Click
        Aktywacja.Show()
    End Sub

    Private Sub DOSTOSUJROZMIAROKNAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DOSTOSUJROZMIAROKNAToolStripMenuItem.Click
        dost_rozm.Show()
    End Sub

    ' Undoes dost_rozm: the main panel is anchored again and fills the window under the menu.
    Private Sub PEŁNEOKNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PEŁNEOKNOToolStripMenuItem.Click
        TableLayoutPanel2.Bounds = New Rectangle(0, MenuStrip1.Height, ClientSize.Width, ClientSize.Height - MenuStrip1.Height)
        TableLayoutPanel2.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
    End Sub
End Class
