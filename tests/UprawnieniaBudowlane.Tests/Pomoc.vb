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

    ' Answers the next message box (a modal window) with the given result, and records its title.
    Friend Function Odpowiedz(ByVal wynik As DialogResult) As List(Of String)
        Dim tytuly As New List(Of String)
        Dim zegar As New Timer() With {.Interval = 50}
        AddHandler zegar.Tick, Sub()
                                   Dim okno = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If okno IsNot Nothing Then
                                       zegar.Stop()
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

    ' The question column of a listing: the law headers and the questions under them.
    Friend Function Lista(ByVal siatka As DataGridView) As String()
        Return siatka.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

End Module
