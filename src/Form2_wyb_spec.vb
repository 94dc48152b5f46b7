' Lets the user pick a qualification specialty and kind, saves both choices to Form1's settings,
' and rebuilds the per-selection tables of acts, questions and chart rows from Form1's dataset. On
' a valid pick, Button1_Click stores the settings, then kopiowanie_tabel fills ustawy_spec and
' pytania_spec and hands off to update_start. update_start runs updejt on the UI thread while a
' progress dialog shows on a separate STA thread, then closes the dialog and this form. After
' that, and only when no debugger is attached, the two choices are posted to a statistics
' endpoint. The form shares row counters and column indexes between these methods through private
' fields.
Imports Devart.Data.SQLite

Public Class Form2_wyb_spec

    ''' <summary>
    ''' A Thread can be started only once, so Button1_Click replaces this instance on every click
    ''' before kopiowanie_tabel starts it.
    ''' </summary>
    Dim myThread As New System.Threading.Thread(AddressOf My.Forms.Progress.ShowDialog)

    Private Sub Form2_wyb_spec_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wczytaj_wyb_spec_i_rodzaj()
        ' The font is sized from Form1's header font size times 1.3, so this window scales with
        ' Form1's setting.
        Me.Font = New Font(Me.Font.FontFamily, CType(Form1.font_nag_wyni * 1.3, Single))

    End Sub

    Private font_pyt As Integer

    Private index_wymagania As Integer, ind_pom_1 As Integer, ind_pom_2 As Integer, lp_index As Integer, rowss() As DataRow
    Private index_wymagania_1 As Integer, index_wymagania_2 As Integer

    Private max_index_wymagania As Integer
    Private max_index_help() As Integer
    ''' <summary>
    ''' Index 0 in both combo boxes is treated as "nothing chosen"; the warning label names
    ''' whichever of the two is still missing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' A dialog shown from a non-UI thread needs its own STA apartment to run its message loop.
        myThread = New System.Threading.Thread(AddressOf My.Forms.Progress.ShowDialog)
        myThread.SetApartmentState(System.Threading.ApartmentState.STA)
        If ComboBox1.SelectedIndex = 0 And ComboBox2.SelectedIndex = 0 Then
            Label1.ForeColor = Color.Red
            Label1.BackColor = Color.MistyRose
            Label1.Text = "Wybierz specjalność uprawnień" & vbCrLf & "Wybierz rodzaj uprawnień"
            Label1.Visible = True
        Else
            If ComboBox1.SelectedIndex = 0 Then
                Label1.ForeColor = Color.Red
                Label1.BackColor = Color.MistyRose
                Label1.Text = "Wybierz specjalność uprawnień"
                Label1.Visible = True
            Else
                If ComboBox2.SelectedIndex = 0 Then
                    Label1.ForeColor = Color.Red
                    Label1.BackColor = Color.MistyRose
                    Label1.Text = "Wybierz rodzaj uprawnień"
                    Label1.Visible = True
                End If
            End If
        End If

        ' The choices are saved before kopiowanie_tabel, which closes this form when it finishes;
        ' the statistics post follows after that.
        If ComboBox1.SelectedIndex > 0 And ComboBox2.SelectedIndex > 0 Then
            wyswietl_wyb_spec_i_rodzaj()
            ' Settings rows 1 and 2 hold the specialty and kind indexes in column 2;
            ' wczytaj_wyb_spec_i_rodzaj reads them back from the same cells.
            Form1.DataSet1.ustawienia.Rows(1)(2) = ComboBox1.SelectedIndex
            Form1.DataSet1.ustawienia.Rows(2)(2) = ComboBox2.SelectedIndex
            Form1.UstawieniaBindingSource.EndEdit()
            Form1.UstawieniaTableAdapter.Update(Form1.DataSet1.ustawienia)

            kopiowanie_tabel()


            ' The statistics post is skipped under a debugger, and any failure is only written to
            ' the console, so it never stops the save.
            If Not System.Diagnostics.Debugger.IsAttached Then
                Dim dataStream As System.IO.Stream = Nothing, response As Net.WebResponse = Nothing, reader As System.IO.StreamReader = Nothing
                Try
                    Dim request1 As System.Net.WebRequest = System.Net.WebRequest.Create("http://stats.example/bdx/stat.php")

                    Dim UUID As String = Aktywacja.GetDriveSerialNumber()
                    ' The device ID falls back from the drive serial to the computer name, then to
                    ' a fixed text if both are empty.
                    If UUID.Length = 0 Then UUID = My.Computer.Name
                    If UUID.Length = 0 Then UUID = "brak ID"

                    ' Settings row 12, column 2, holds the installation token sent with the post.
                    Dim tok As String = CType(Form1.DataSet1.ustawienia.Rows(12)(2), String)

                    ' Substring(2) drops the first two characters of each combo box item's text
                    ' before sending it.
                    Dim dane As String = "deviceID=" + UUID + "&instalToken=" + tok + "&devType=0&auth=YOUR_AUTH_KEY" + "&specja=" + ComboBox1.SelectedItem.ToString.Substring(2) + "&rodzaj=" + ComboBox2.SelectedItem.ToString.Substring(2) + "&mode=1"

                    request1.Proxy = Net.WebRequest.DefaultWebProxy
                    request1.Credentials = Net.CredentialCache.DefaultCredentials
                    request1.Proxy.Credentials = Net.CredentialCache.DefaultCredentials

                    request1.Method = "POST"
                    Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(dane)
                    request1.ContentType = "application/x-www-form-urlencoded"
                    request1.ContentLength = byteArray.Length

                    dataStream = request1.GetRequestStream()
                    dataStream.Write(byteArray, 0, byteArray.Length)
                    dataStream.Close()

                    response = request1.GetResponse()

                    dataStream = response.GetResponseStream()

                    reader = New System.IO.StreamReader(dataStream)

                    Dim responseFromServer As String = reader.ReadToEnd()

                    ' A reply containing "OK" is ignored; any other reply is written to the
                    ' console in upper case.
                    If responseFromServer.Contains("OK") Then
                    Else
                        Console.WriteLine(responseFromServer.ToUpper)
                    End If

                Catch ex As Exception
                    Console.WriteLine("Błąd połączenia:" + ex.ToString)
                Finally
                    ' Each object is closed only if it was created, since the request can fail at
                    ' any step before the reply is read.
                    If reader IsNot Nothing Then reader.Close()
                    If dataStream IsNot Nothing Then dataStream.Close()
                    If response IsNot Nothing Then response.Close()
                End Try
            End If

        End If

    End Sub

    Public Sub wyswietl_wyb_spec_i_rodzaj()

        If ComboBox1.SelectedIndex > 0 And ComboBox2.SelectedIndex > 0 Then

            ' Specialties 5 and 6 get fixed captions naming KOB or SRK; every other choice shows
            ' the combo box text unchanged.
            If ComboBox1.SelectedIndex = 5 Then
                Form1.Label33.Text = " inżynieryjna kolejowa ( KOB )"
            ElseIf ComboBox1.SelectedIndex = 6 Then
                Form1.Label33.Text = " inżynieryjna kolejowa ( SRK )"
            Else
                Form1.Label33.Text = CType(ComboBox1.SelectedItem, String)
            End If
            Form1.Label34.Text = CType(ComboBox2.SelectedItem, String)
        Else
        End If
    End Sub

    Public Sub wczytaj_wyb_spec_i_rodzaj()
        ' Both indexes come from settings column 2; a stored 0 leaves the matching combo box on
        ' its placeholder item.
        ComboBox1.SelectedIndex = CType(Form1.DataSet1.ustawienia.Rows(1)(2), Integer)
        ComboBox2.SelectedIndex = CType(Form1.DataSet1.ustawienia.Rows(2)(2), Integer)

    End Sub

    Private max_index_help_1() As Integer, max_index_help_2() As Integer, lp_index2 As Integer, rowss1() As DataRow

    Private rowss2 As DataSet1.ustawy_specRow

    Private CommandExecuted As Boolean
    Private pusty_long As Integer?
    Private lp_index_dod As Object


    Private rowssix() As DataRow


    Private random_abc_odp As String
    Private lp_index22 As Integer

    Private k As Integer

    Public Sub kopiowanie_tabel()

        ' Each specialty owns four columns in wymagania, from specialty*4-3 to specialty*4. Kinds
        ' 1 and 4 read two of them, kinds 2, 3, 5 and 6 read one, whose offset goes into ind_pom_1
        ' while ind_pom_2 stays 0. For example, specialty 2 with kind 4 reads columns 7 and 8.
        If ComboBox2.SelectedIndex = 1 Then
            ind_pom_1 = 1 : ind_pom_2 = 2
            index_wymagania_1 = ComboBox1.SelectedIndex * 4 - 3
            index_wymagania_2 = ComboBox1.SelectedIndex * 4 - 2

        ElseIf ComboBox2.SelectedIndex = 2 Then : ind_pom_1 = 1 : ind_pom_2 = 0

        ElseIf ComboBox2.SelectedIndex = 3 Then : ind_pom_1 = 2 : ind_pom_2 = 0

        ElseIf ComboBox2.SelectedIndex = 4 Then : ind_pom_1 = 3 : ind_pom_2 = 4
            index_wymagania_1 = ComboBox1.SelectedIndex * 4 - 1
            index_wymagania_2 = ComboBox1.SelectedIndex * 4

        ElseIf ComboBox2.SelectedIndex = 5 Then : ind_pom_1 = 3 : ind_pom_2 = 0

        ElseIf ComboBox2.SelectedIndex = 6 Then : ind_pom_1 = 4 : ind_pom_2 = 0
        End If

        ' All old rows are deleted, then a root row with LP 0, section 0 and requirement 0 heads
        ' the list.
        For Each row1 In Form1.DataSet1.ustawy_spec
            row1.Delete()
        Next
        lp_index = 0 : lp_index_dod = 0

        Form1.DataSet1.ustawy_spec.Addustawy_specRow(lp_index, "", 0, "Wszystkie przepisy", 0, 0, "", 1, 0, 0, 0)

        If ind_pom_2 = 0 Then
            ' Single-column case, for example specialty 2 with kind 3 gives 2*4-4+2 = column 6.
            Me.index_wymagania_1 = ComboBox1.SelectedIndex * 4 - 4 + ind_pom_1
            For Each row As System.Data.DataRow In Form1.DataSet1.wymagania
                If row(index_wymagania_1) <> 0 Then
                    ' Column 0 of a wymagania row is matched against LP_PIIB in ustawy; a
                    ' requirement with no matching act is skipped.
                    rowss = Form1.DataSet1.ustawy.Select("LP_PIIB=" & row(0))
                    If rowss.Length <> 0 Then
                        ' A section heading row is added the first time an act of that section
                        ' appears. The section name comes from dzialy at position section-1, so
                        ' sections are numbered from 1.
                        If Form1.DataSet1.ustawy_spec.Select("DZIALY=" & rowss(0)(2)).Length = 0 Then
                            lp_index = lp_index + 1
                            Form1.DataSet1.ustawy_spec.Addustawy_specRow(lp_index, "", CType(rowss(0)(2), Long), Form1.DataSet1.dzialy(rowss(0)(2) - 1).DZIAL, 0, 0, "", 1, 0, 0, 0)
                        End If
                        ' lp_index counts every row, headings included, while lp_index_dod numbers
                        ' only the act rows. Heading rows carry requirement 0, which updejt uses
                        ' to tell them apart from acts.
                        lp_index = lp_index + 1
                        lp_index_dod = lp_index_dod + 1
                        Form1.DataSet1.ustawy_spec.Addustawy_specRow(lp_index, CType(rowss(0)(1), String), CType(rowss(0)(2), Long), CType(rowss(0)(3), String), CType(row(index_wymagania_1), Long), CType(rowss(0)(0), Long), CType(lp_index_dod, String), 1, 0, 0, 0)

                    End If
                End If
            Next

        Else
            For Each row As System.Data.DataRow In Form1.DataSet1.wymagania
                If row(index_wymagania_1) <> 0 Or row(index_wymagania_2) <> 0 Then
                    ' With two columns the act keeps the higher of the two values, for example 1
                    ' and 2 give 2.
                    Me.max_index_help = {CType(row(index_wymagania_1), Integer), CType(row(index_wymagania_2), Integer)}
                    max_index_wymagania = max_index_help.Max

                    rowss = Form1.DataSet1.ustawy.Select("LP_PIIB=" & row(0))
                    If rowss.Length <> 0 Then
                        If Form1.DataSet1.ustawy_spec.Select("DZIALY=" & rowss(0)(2)).Length = 0 Then
                            lp_index = lp_index + 1
                            Form1.DataSet1.ustawy_spec.Addustawy_specRow(lp_index, "", CType(rowss(0)(2), Long), Form1.DataSet1.dzialy(rowss(0)(2) - 1).DZIAL, 0, 0, "", 1, 0, 0, 0)
                        End If
                        lp_index = lp_index + 1
                        lp_index_dod = lp_index_dod + 1
                        Form1.DataSet1.ustawy_spec.Addustawy_specRow(lp_index, CType(rowss(0)(1), String), CType(rowss(0)(2), Long), CType(rowss(0)(3), String), max_index_wymagania, CType(rowss(0)(0), Long), CType(lp_index_dod, String), 1, 0, 0, 0)
                    End If
                End If
            Next
        End If

        Dim olista As New List(Of String)
        olista.Add("A") : olista.Add("B") : olista.Add("C")

        For Each row7 As System.Data.DataRow In Form1.DataSet1.pytania_spec
            row7.Delete()
        Next

        Dim LP_PIIB As New List(Of Long), olista2 As New List(Of Long), random_odp As Integer
        lp_index22 = 0
        ' The first pass only counts questions whose column 1 matches an LP_OLD in ustawy_spec,
        ' building the list 1..n.
        For Each row6 As System.Data.DataRow In Form1.DataSet1.pytania
            Me.rowss1 = Form1.DataSet1.ustawy_spec.Select("LP_OLD=" & row6(1))
            If rowss1.Length <> 0 Then
                lp_index22 = lp_index22 + 1
                LP_PIIB.Add(lp_index22)
            End If
        Next

        k = 0

        ' The loop moves a random element out of the list until it is empty, so olista2 ends up as
        ' a random order of 1..n. Rnd() is below 1, so the picked index stays within 0..Count-1.
        While LP_PIIB.Count > 0
            Randomize()
            random_odp = Int(LP_PIIB.Count * Rnd())
            olista2.Add(LP_PIIB(random_odp))
            LP_PIIB.RemoveAt(random_odp)
            k = k + 1
        End While

        lp_index2 = 0
        ' The second pass applies the same filter in the same order, so lp_index2 runs 1..n and
        ' each question takes the n-th value of the shuffled list.
        For Each row6 As System.Data.DataRow In Form1.DataSet1.pytania
            Me.rowss1 = Form1.DataSet1.ustawy_spec.Select("LP_OLD=" & row6(1))
            If rowss1.Length <> 0 Then

                lp_index2 = lp_index2 + 1
                ' When settings row 3 is "1", the question's column 6 is copied as is; otherwise
                ' it is replaced with a random one of A, B and C.
                If Form1.DataSet1.ustawienia.Rows(3)(2) = "1" Then

                    Form1.DataSet1.pytania_spec.Addpytania_specRow(lp_index2, CType(rowss1(0)(6), Long), CType(row6(2), String), CType(row6(3), String), CType(row6(4), String), CType(row6(5), String), CType(row6(6), String), CType(row6(7), String), "0", 1, olista2(lp_index2 - 1), 0, "0", 0, CType(rowss1(0)(2), Long), 0, 0, 0, CType(row6(0), String))
                Else
                    Randomize()
                    Dim random_abc As Integer = Int(olista.Count * Rnd())
                    random_abc_odp = olista(random_abc)

                    Form1.DataSet1.pytania_spec.Addpytania_specRow(lp_index2, CType(rowss1(0)(6), Long), CType(row6(2), String), CType(row6(3), String), CType(row6(4), String), CType(row6(5), String), random_abc_odp, CType(row6(7), String), "0", 1, olista2(lp_index2 - 1), 0, "0", 0, CType(rowss1(0)(2), Long), 0, 0, 0, CType(row6(0), String))
                End If


            End If
        Next

        ' The other windows are closed so nothing else shows the tables while they are rebuilt;
        ' Form1 is hidden by opacity and taskbar settings until update_start restores it.
        odpowiedzi.Close() : Wyniki.Close() : Wykresy.Close() : wykresy_exam.Close() : odp_exam.Close()

        Form2_skroty.Close() : Form2_info_prog.Close() : Aktywacja.Close()

        Me.WindowState = FormWindowState.Minimized
        Form1.Opacity = 0
        Me.ShowInTaskbar = False
        Form1.ShowInTaskbar = False

        myThread.Start()

        update_start()
    End Sub

    ''' <summary>
    ''' Runs updejt while the progress dialog started on myThread shows, then closes the dialog,
    ''' brings Form1 back and closes this window.
    ''' </summary>
    Private Sub update_start()
        updejt()

        ' The dialog runs on myThread, so it is closed through its own handle once that exists.
        Dim postep As Progress = Progress
        ' Closing too early would fail because the dialog's window handle may not exist yet; the
        ' loop also ends if the thread has already finished.
        Do While myThread.IsAlive AndAlso Not postep.IsHandleCreated
            System.Threading.Thread.Sleep(10)
        Loop
        If myThread.IsAlive Then postep.Invoke(Sub() postep.Close())
        myThread.Join()
        ' A new dialog is made for the next save, since this one belongs to the ended thread.
        My.Forms.Progress = Nothing

        Form1.Opacity = 1
        Form1.ShowInTaskbar = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the rebuilt tables, then fills in question counts and rebuilds the chart table.
    ''' </summary>
    Private Sub updejt()
        Try
            ' Both tables are saved in one transaction; on failure Complete is never reached, so
            ' the scope rolls back, and Return skips the counting and chart steps.
            Using sct1 As New System.Transactions.TransactionScope
                Try

                    Form1.Validate()
                    Form1.UstawyspecBindingSource.EndEdit()
                    Form1.Ustawy_specTableAdapter.Update(Form1.DataSet1.ustawy_spec)
                    Form1.PytaniaspecBindingSource.EndEdit()
                    Form1.Pytania_specTableAdapter.Update(Form1.DataSet1.pytania_spec)
                    sct1.Complete()

                Catch ex As Exception
                    MessageBox.Show("Database Update Failed!" & vbNewLine & ex.Message)
                    Return
                End Try
            End Using

            Dim rowsmm As DataRow
            ' Rows are found by their column 0 value used as a position. This relies on the update
            ' having removed the deleted rows, leaving new rows at positions 0..n in the order
            ' they were added. Act rows, those with nonzero requirement, get the number of
            ' questions whose NR equals their LP.
            For Each rowsmm In Form1.DataSet1.ustawy_spec
                If Form1.DataSet1.ustawy_spec.Rows(rowsmm(0))("WYMAGANIA") <> 0 Then
                    Form1.DataSet1.ustawy_spec.Rows(rowsmm(0))("L_PYTAN") = Form1.DataSet1.pytania_spec.Select("NR=" & rowsmm("LP")).Length ' w wymaganiach liczba pytań jest 0 do aktualizacji rekordów wymagań z bazy danych
                End If
            Next
            ' Heading rows run after every act has its count, summing L_PYTAN over their section.
            ' For example, acts with 3 and 5 questions give the heading 8.
            For Each rowsmm In Form1.DataSet1.ustawy_spec
                If Form1.DataSet1.ustawy_spec.Rows(rowsmm(0))("WYMAGANIA") = 0 Then
                    Form1.DataSet1.ustawy_spec.Rows(rowsmm(0))("L_PYTAN") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_PYTAN)", "DZIALY=" & rowsmm("DZIALY"))
                End If
            Next
            ' The root row then takes the sum over all rows with requirement 0, which are the
            ' headings and the root itself.
            Form1.DataSet1.ustawy_spec.Rows(0)("L_PYTAN") = Form1.DataSet1.ustawy_spec.Compute("SUM(L_PYTAN)", "WYMAGANIA=" & CType(0, String))

            Form1.Validate()
            Form1.UstawyspecBindingSource.EndEdit()
            Form1.Ustawy_specTableAdapter.Update(Form1.DataSet1.ustawy_spec)

            ' The chart table is rebuilt from scratch with one row per ustawy_spec row, copying
            ' its ID, LP, title, question count, section and requirement, then 1, 0, 0 and a long
            ' run of -1 values.
            For Each rowss3 As DataRow In Form1.DataSet1.wykresy
                rowss3.Delete()
            Next
            For Each rowss2 As DataSet1.ustawy_specRow In Form1.DataSet1.ustawy_spec
                Form1.DataSet1.wykresy.AddwykresyRow(CType(rowss2(0), Long), CType(rowss2("LP"), String), CType(rowss2("USTAWA"), String), CType(rowss2("L_PYTAN"), Long), CType(rowss2("DZIALY"), Long), CType(rowss2("WYMAGANIA"), Long), 1, 0, 0, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1)
            Next

            Form1.Validate()
            Form1.WykresyBindingSource.EndEdit()
            Form1.WykresyTableAdapter.Update(Form1.DataSet1.wykresy)

        Catch ex As Exception
            MsgBox("Database update failed" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
