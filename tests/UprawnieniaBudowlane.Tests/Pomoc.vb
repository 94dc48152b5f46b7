' Helpers of the tests: a fresh copy of the database, the program's windows, answers to message boxes.
Friend Module Pomoc

    Friend ReadOnly Property Okna As Global.Uprawnienia_Budowlane.My.MyProject.MyForms
        Get
            Return Global.Uprawnienia_Budowlane.My.MyProject.Forms
        End Get
    End Property

    ' Points the program's connection string at a fresh copy of the seeded database.
    Friend Function KopiaBazy() As String
        Dim plik As String = Path.Combine(Path.GetTempPath(), "ub-" & Guid.NewGuid().ToString("N") & ".sqlite")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "base.sqlite"), plik)
        Global.Uprawnienia_Budowlane.My.MySettings.Default("ConnectionString") = "Data Source=" & plik
        Return plik
    End Function

    ' Closes what an earlier test left open, then opens the main window on a fresh database.
    Friend Function Start() As Form1
        For Each okno As Form In Application.OpenForms.Cast(Of Form)().ToList()
            okno.Close()
        Next
        KopiaBazy()
        Okna.Form1.Show()
        Return Okna.Form1
    End Function

    ' Answers the next message boxes (modal windows) with the given result, and records their titles.
    Friend Function Odpowiedz(ByVal wynik As DialogResult, Optional ByVal ile As Integer = 1) As List(Of String)
        Dim tytuly As New List(Of String)
        Dim zegar As New Timer() With {.Interval = 50}
        AddHandler zegar.Tick, Sub()
                                   Dim okno = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If okno IsNot Nothing Then
                                       If tytuly.Count + 1 = ile Then zegar.Stop()
                                       tytuly.Add(okno.Text)
                                       okno.DialogResult = wynik
                                   End If
                               End Sub
        zegar.Start()
        Return tytuly
    End Function

    ' Learning and exam results: laws 1 to 3 in sections 1 and 2, four questions.
    Friend Sub Dane(ByVal ds As DataSet1)
        ds.ustawy_spec.Addustawy_specRow(0, "", 0, "Wszystkie przepisy", 0, 0, "", 1, 0, 0, 0)
        ds.ustawy_spec.Addustawy_specRow(1, "", 1, "Dział pierwszy", 0, 0, "", 1, 0, 0, 0)
        ds.ustawy_spec.Addustawy_specRow(2, "11", 1, "Prawo budowlane", 1, 1, "1", 1, 3, 2, 1)
        ds.ustawy_spec.Addustawy_specRow(3, "12", 1, "Warunki techniczne", 2, 2, "2", 1, 2, 0, 0)
        ds.ustawy_spec.Addustawy_specRow(4, "", 2, "Dział drugi", 0, 0, "", 1, 0, 0, 0)
        ds.ustawy_spec.Addustawy_specRow(5, "21", 2, "Przepisy bhp", 2, 4, "3", 1, 4, 4, 3)
        ds.pytania_spec.Addpytania_specRow(1, 1, "P1", "a", "b", "c", "A", "", "A", 1, 1, 0, "B", 0, 1, 0, 0, 0, "1")
        ds.pytania_spec.Addpytania_specRow(2, 1, "P2", "a", "b", "c", "B", "", "C", 1, 2, 0, "0", 0, 1, 0, 0, 0, "2")
        ds.pytania_spec.Addpytania_specRow(3, 2, "P3", "a", "b", "c", "C", "", "0", 1, 3, 0, "C", 0, 1, 0, 0, 0, "3")
        ds.pytania_spec.Addpytania_specRow(4, 3, "P4", "a", "b", "c", "A", "", "A", 1, 4, 0, "A", 0, 2, 0, 0, 0, "4")
    End Sub

    ' Stored learning results: row 0, section 1 with acts A and B, section 2 with act C.
    Friend Sub Wykresy(ByVal okno As Form1)
        Dim wyniki = {{-1, -1, -1}, {-1, -1, -1}, {800, -1, 500}, {600, -1, -1}, {-1, -1, -1}, {300, -1, 900}}
        Dim opis = {"|Wszystkie przepisy|0|0|0", "|Dział pierwszy|0|1|0", "1|A|10|1|1", "2|B|30|1|2", "|Dział drugi|0|2|0", "3|C|20|2|1"}
        For lp As Integer = 0 To 5
            Dim pola = opis(lp).Split("|"c)
            Dim wartosci As New List(Of Object) From {CLng(lp), pola(0), pola(1), CLng(pola(2)), CLng(pola(3)), CLng(pola(4)), 1L, 0L, 0L}
            For j As Integer = 1 To 80
                wartosci.Add(CLng(If(j <= 3, wyniki(lp, j - 1), -1)))
            Next
            okno.DataSet1.wykresy.Rows.Add(wartosci.ToArray())
        Next
        okno.WykresyTableAdapter.Update(okno.DataSet1.wykresy)
    End Sub

    Private Function Zdarzenie(ByVal nazwa As String) As Reflection.MethodInfo
        Return GetType(DataGridView).GetMethod(nazwa, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    End Function

    ' Clicks a button cell of a grid.
    Friend Sub Kliknij(ByVal siatka As DataGridView, ByVal kolumna As Integer, ByVal wiersz As Integer)
        Zdarzenie("OnCellContentClick").Invoke(siatka, {New DataGridViewCellEventArgs(kolumna, wiersz)})
    End Sub

    ' Clicks a check box cell the way the user does: the mouse button goes down and up on the box,
    ' and the grid decides the new value.
    Friend Sub Zaznacz(ByVal siatka As DataGridView, ByVal kolumna As Integer, ByVal wiersz As Integer)
        Dim komorka As Rectangle = siatka.GetCellDisplayRectangle(kolumna, wiersz, False)
        Dim mysz As New MouseEventArgs(MouseButtons.Left, 1, komorka.X + komorka.Width \ 2, komorka.Y + komorka.Height \ 2, 0)
        Zdarzenie("OnMouseDown").Invoke(siatka, {mysz})
        Zdarzenie("OnMouseUp").Invoke(siatka, {mysz})
    End Sub

    ' The question column of a listing: the law headers and the questions under them.
    Friend Function Lista(ByVal siatka As DataGridView) As String()
        Return siatka.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

End Module
