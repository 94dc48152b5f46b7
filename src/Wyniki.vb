''' <summary>
''' Shows per-section and overall counts of questions, answers and correct answers from Form1's
''' ustawy_spec table. sumowanie_grid first writes totals into the table: each header row with
''' WYMAGANIA 0 gets the sums of its DZIALY's other rows, then row 0 gets the sum of those header
''' rows, so the headers must be filled first. wyswietlanie_grid then rebuilds DataGridView2 from
''' the table and adds progress and score percentages. Both run on load and again when the window
''' comes back from minimized, and every resize rescales the grid font from the form height.
''' </summary>
Public Class Wyniki

    ''' <summary>
    ''' Set to 1 while the form is minimized, so the next resize that is not minimized refreshes
    ''' totals and grid and then resets it to 0.
    ''' </summary>
    Private Property window_state As Integer
    Private Property last_win_state As Integer
    Private Property wynik_proc As Object
    Private Property postep_proc As String
    Private Property font_size As Object
    ''' <summary>
    ''' Kept so the previous font can be disposed when a resize replaces it.
    ''' </summary>
    Private grid_font As System.Drawing.Font


    Private Sub Wyniki_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call sumowanie_grid()
        Call wyswietlanie_grid()
    End Sub

    Private Sub Wyniki_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        If WindowState = FormWindowState.Minimized Then
            'minimalize window
            window_state = 1
        Else
            ' Only the first resize after leaving the minimized state refreshes; ordinary resizes
            ' skip the recalculation.
            If window_state = 1 Then
                'maximaliz window
                Call sumowanie_grid()
                Call wyswietlanie_grid()
                window_state = 0
            End If

        End If

        ' Font size grows linearly with form height, e.g. a height of 600 gives 0.0065*600 +
        ' 3.3742 = 7.2742.
        font_size = 0.0065 * Me.Height + 3.3742

        'resizing the font
        Dim old_font As System.Drawing.Font = grid_font
        grid_font = New System.Drawing.Font(DataGridView2.Font.FontFamily, font_size)
        DataGridView2.Font = grid_font
        ' On .NET a control keeps its old font when the new one is equal, so that one is not disposed.
        If old_font IsNot Nothing AndAlso old_font IsNot DataGridView2.Font Then old_font.Dispose()

    End Sub

    Sub sumowanie_grid()
        ' Starts at 1 because row 0 holds the grand total, which is filled after this loop from
        ' the header rows' new values.
        For i As Integer = 1 To Form1.DataSet1.ustawy_spec.Rows.Count - 1
            ' Each Compute runs twice, once for the DBNull test and once for the stored value.
            If Form1.DataSet1.ustawy_spec.Rows(i).Item("WYMAGANIA") = 0 Then ' jeżeli "j" jest wymaganiem
                'PYTANIA
                If (IsDBNull(Form1.DataSet1.ustawy_spec.Compute("SUM(L_PYTAN)", "DZIALY=" & Form1.DataSet1.ustawy_spec.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0))) Then
                    Form1.DataSet1.ustawy_spec.Rows(i).Item("L_PYTAN") = 0 ' musi być if, bo suma z pustej pozycji = null
                Else
                    Form1.DataSet1.ustawy_spec.Rows(i).Item("L_PYTAN") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_PYTAN)", "DZIALY=" & Form1.DataSet1.ustawy_spec.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0)
                End If
                'ODPOWIEDZI
                If (IsDBNull(Form1.DataSet1.ustawy_spec.Compute("SUM(L_ODPOW)", "DZIALY=" & Form1.DataSet1.ustawy_spec.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0))) Then
                    Form1.DataSet1.ustawy_spec.Rows(i).Item("L_ODPOW") = 0 ' musi być if, bo suma z pustej pozycji = null
                Else
                    Form1.DataSet1.ustawy_spec.Rows(i).Item("L_ODPOW") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_ODPOW)", "DZIALY=" & Form1.DataSet1.ustawy_spec.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0)
                End If
                'POPRAW.
                If (IsDBNull(Form1.DataSet1.ustawy_spec.Compute("SUM(L_POPRAW)", "DZIALY=" & Form1.DataSet1.ustawy_spec.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0))) Then
                    Form1.DataSet1.ustawy_spec.Rows(i).Item("L_POPRAW") = 0 ' musi być if, bo suma z pustej pozycji = null
                Else
                    Form1.DataSet1.ustawy_spec.Rows(i).Item("L_POPRAW") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_POPRAW)", "DZIALY=" & Form1.DataSet1.ustawy_spec.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0)
                End If
            End If
        Next

        'SUMOWANIE TABELI USTAW
        If (IsDBNull(Form1.DataSet1.ustawy_spec.Compute("SUM(L_PYTAN)", "WYMAGANIA=" & 0 & "AND LP_UNIQ<>" & 0))) Then
            Form1.DataSet1.ustawy_spec.Rows(0).Item("L_PYTAN") = 0 ' musi być if, bo suma z pustej pozycji = null
        Else
            Form1.DataSet1.ustawy_spec.Rows(0).Item("L_PYTAN") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_PYTAN)", "WYMAGANIA=" & 0 & "AND LP_UNIQ<>" & 0)
        End If

        If (IsDBNull(Form1.DataSet1.ustawy_spec.Compute("SUM(L_ODPOW)", "WYMAGANIA=" & 0 & "AND LP_UNIQ<>" & 0))) Then
            Form1.DataSet1.ustawy_spec.Rows(0).Item("L_ODPOW") = 0 ' musi być if, bo suma z pustej pozycji = null
        Else
            Form1.DataSet1.ustawy_spec.Rows(0).Item("L_ODPOW") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_ODPOW)", "WYMAGANIA=" & 0 & "AND LP_UNIQ<>" & 0)
        End If

        If (IsDBNull(Form1.DataSet1.ustawy_spec.Compute("SUM(L_POPRAW)", "WYMAGANIA=" & 0 & "AND LP_UNIQ<>" & 0))) Then
            Form1.DataSet1.ustawy_spec.Rows(0).Item("L_POPRAW") = 0 ' musi być if, bo suma z pustej pozycji = null
        Else
            Form1.DataSet1.ustawy_spec.Rows(0).Item("L_POPRAW") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_POPRAW)", "WYMAGANIA=" & 0 & "AND LP_UNIQ<>" & 0)
        End If
    End Sub

    Sub wyswietlanie_grid()
        ' Clearing first stops rows from being duplicated when the grid is rebuilt after a
        ' restore.
        DataGridView2.Rows.Clear()

        ' One grid row is added per table row in table order, so grid row i matches table row i,
        ' which the shading loop below relies on.
        For Each wiersz As DataSet1.ustawy_specRow In Form1.DataSet1.ustawy_spec

            ' Score is correct over answered, e.g. 7 of 8 gives 87.5%; with no answers it shows
            ' 0.0% instead of dividing by zero.
            If (wiersz.Item("L_ODPOW") > 0) Then
                wynik_proc = String.Format("{0:0.0}", wiersz.Item("L_POPRAW") / wiersz.Item("L_ODPOW") * 100) & "%"
            Else
                wynik_proc = String.Format("{0:0.0}", 0) & "%"
            End If
            ' Progress is answered over questions, e.g. 8 of 20 gives 40.0%.
            If (wiersz.Item("L_PYTAN") > 0) Then
                postep_proc = String.Format("{0:0.0}", wiersz.Item("L_ODPOW") / wiersz.Item("L_PYTAN") * 100) & "%"
            Else
                postep_proc = String.Format("{0:0.0}", 0) & "%"
            End If

            ' The seventh value is the number of wrong answers, answered minus correct.
            DataGridView2.Rows.Add(wiersz.Item("LP"), wiersz.Item("USTAWA"), wiersz.Item("L_PYTAN"), wiersz.Item("L_ODPOW"), postep_proc, wiersz.Item("L_POPRAW"), wiersz.Item("L_ODPOW") - wiersz.Item("L_POPRAW"), wynik_proc)
        Next

        DataGridView2.Columns("WYNIK").DefaultCellStyle.BackColor = Color.WhiteSmoke
        DataGridView2.Columns("POSTEP").DefaultCellStyle.BackColor = Color.WhiteSmoke

        For i As Integer = 0 To Form1.DataSet1.ustawy_spec.Rows.Count - 1
            ' Rows whose sixth column is 0 get a light grey background.
            If Form1.DataSet1.ustawy_spec.Rows(i).Item(5) = 0 Then ' wiersze obcinające
                DataGridView2.Rows(i).DefaultCellStyle.BackColor = Color.Gainsboro
            End If
        Next

        ' Styled after the loop, so row 0 ends up dark with white text even if it matched above;
        ' the table needs at least one row here.
        DataGridView2.Rows(0).DefaultCellStyle.BackColor = Color.DimGray
        DataGridView2.Rows(0).DefaultCellStyle.ForeColor = Color.White

        ' Freezing keeps the total row in view while scrolling.
        DataGridView2.Rows(0).Frozen = True
    End Sub

End Class
