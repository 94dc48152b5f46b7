' Draws a bar chart of the exam scores held in Form1's wykresy_exam table, and lets the user show
' value labels, rescale fonts or wipe the scores. WARTOSC in row 0 holds a row position, and a
' WYNIK of -1 marks an empty slot. wyswietl_wykr plots the scores starting after that position and
' wrapping round to it. reset_wykres_exam returns every row to the empty state before the chart is
' redrawn.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Windows

Public Class wykresy_exam
    Private Property zdzw As DataRow()
    Private Property sum_nagl_wykr As Integer
    Private Property sum_nagl_wykr1 As Integer
    Private Property sum_nagl_wykr2 As Double
    Private Property zndw As DataRow()
    Private Property sum_dzial_wykr1 As Integer
    Private Property sum_dzial_wykr As Integer
    Private Property sum_dzial_wykr2 As Double
    Private Property zakres_dzial As DataRow()
    Private Property zakres1 As DataRow()
    Private Property wiersz As DataRow()
    Private Property wiersz3 As DataRow()
    Private Property licznik As Integer
    Private Property wskaznik As Integer
    Private Property font_size As Integer
    ''' <summary>
    ''' Fonts made by the latest resize, kept so the next resize can dispose them once the controls
    ''' hold their replacements.
    ''' </summary>
    Private Property utworzone_czcionki As New List(Of Font)

    Private Sub Wykresy_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wyswietl_wykr()

    End Sub

    Public Sub wyswietl_wykr()

        Chart1.Series(0).Points.Clear()
        Chart1.Series(1).Points.Clear()

        wskaznik = 0
        ' Rows are read in wrapped order: from the row after WARTOSC to the end, then from row 0
        ' up to WARTOSC. With WARTOSC 5 and 80 rows, rows 6 to 79 plot first, then rows 0 to 5.
        ' With WARTOSC -1 the first loop covers every row and the second runs zero times.
        For x = Form1.DataSet1.wykresy_exam.Rows(0)("WARTOSC") + 1 To (Form1.DataSet1.wykresy_exam.Count - 1)

            ' An empty slot adds no bar, and wskaznik counts only the bars that were added.
            If Form1.DataSet1.wykresy_exam.Rows(x)("WYNIK") > -1 Then

                Chart1.Series(0).Points.AddY(Form1.DataSet1.wykresy_exam.Rows(x)("WYNIK"))
                wskaznik = wskaznik + 1

            End If

        Next

        For i = 0 To Form1.DataSet1.wykresy_exam.Rows(0)("WARTOSC")

            If Form1.DataSet1.wykresy_exam.Rows(i)("WYNIK") > -1 Then

                Chart1.Series(0).Points.AddY(Form1.DataSet1.wykresy_exam.Rows(i)("WYNIK"))
                wskaznik = wskaznik + 1

            End If

        Next

        ' WARTOSC above -1 means a position has been recorded. Otherwise a single zero bar is
        ' plotted and the threshold legend is hidden.
        If Form1.DataSet1.wykresy_exam.Rows(0)("WARTOSC") > -1 Then


            Chart1.Series(0).IsVisibleInLegend = False

            Chart1.Legends(1).Enabled = True
            Chart1.Legends(1).CustomItems(0).Name = "Próg zdawalności = " & Form1.wymag_popr_odp_exam

            ' The Y axis tops out at the total number of questions across the three parts, so a
            ' full score reaches the top.
            Chart1.ChartAreas(0).AxisY.Maximum = Form1.l_pyt_PB + Form1.l_pyt_BHP + Form1.l_pyt_KPA

            ' Called directly so that bars at or above the threshold are coloured before the
            ' threshold line is added.
            Chart1_Customize()

            ' Eighty copies of the threshold draw a flat line across the 80 slots counted on
            ' Button3.
            For x = 0 To 79

                Chart1.Series(1).Points.AddY(Form1.wymag_popr_odp_exam)

            Next

        Else
            Chart1.Series(0).IsVisibleInLegend = True
            Chart1.Series(0).Points.AddY(0)
            Chart1.Legends(1).Enabled = False


        End If

        Button3.Text = wskaznik & " / 80"


    End Sub
    ''' <summary>
    ''' Runs on the chart's Customize event and when wyswietl_wykr calls it. Bars below the
    ''' threshold keep the series colour.
    ''' </summary>
    Private Sub Chart1_Customize() Handles Chart1.Customize

        For Each pt As DataVisualization.Charting.DataPoint In Chart1.Series(0).Points

            If pt.YValues(0) >= Form1.wymag_popr_odp_exam Then
                pt.Color = Color.Green
            End If

        Next

    End Sub

    Private Sub Wykresy_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize

        ' Font size grows linearly with form height and is rounded on assignment to the Integer. A
        ' height of 600 gives 7.2742, so 7; a height of 1000 gives 9.8742, so 10.
        font_size = 0.0065 * Me.Height + 3.3742

        DataGridView1.Font = New Font(DataGridView1.Font.FontFamily, font_size)

        Chart1.ChartAreas(0).AxisX.TitleFont = New Font(Chart1.ChartAreas(0).AxisX.TitleFont.FontFamily, font_size + 3)
        Chart1.ChartAreas(0).AxisY.TitleFont = New Font(Chart1.ChartAreas(0).AxisY.TitleFont.FontFamily, font_size + 3)

        Chart1.Legends(0).Font = New Font(Chart1.Legends(0).Font.FontFamily, font_size + 2)
        Chart1.Legends(1).Font = New Font(Chart1.Legends(1).Font.FontFamily, font_size + 2)

        Button5.Font = New Font(Button5.Font.FontFamily, font_size)
        ' Button1, Button3 and the menu share Button5's font object, so only that one font needs
        ' tracking.
        Button1.Font = Button5.Font
        Button3.Font = Button5.Font
        MenuStrip1.Font = Button3.Font
        ' On .NET a control keeps its old font when the new one is equal, so that one is not disposed.
        For Each stara As Font In utworzone_czcionki
            If stara IsNot DataGridView1.Font AndAlso stara IsNot Button5.Font Then stara.Dispose()
        Next
        utworzone_czcionki = New List(Of Font)({DataGridView1.Font, Chart1.ChartAreas(0).AxisX.TitleFont, Chart1.ChartAreas(0).AxisY.TitleFont, Chart1.Legends(0).Font, Chart1.Legends(1).Font, Button5.Font})

    End Sub

    Private Sub PokażToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PokażToolStripMenuItem.Click
        PokażToolStripMenuItem.Checked = True
        UkryjToolStripMenuItem.Checked = False
        Chart1.Series(0).IsValueShownAsLabel = True
    End Sub


    Private Sub UkryjToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UkryjToolStripMenuItem.Click

        PokażToolStripMenuItem.Checked = False
        UkryjToolStripMenuItem.Checked = True
        Chart1.Series(0).IsValueShownAsLabel = False
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim r As Integer = MessageBox.Show("Czy zresetować wszystkie zapisane wyniki egzaminów?", "Uwaga", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

        ' 1 and 2 are the OK and Cancel results of the dialog. Cancel leaves the scores untouched.
        If r = 1 Then

            reset_wykres_exam()
            ' Redraws straight away; with every row reset, the chart takes its no-results branch.
            wyswietl_wykr()
            MessageBox.Show("Wyniki egzaminów zostały zresetowane", "Informacja", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ElseIf r = 2 Then


        End If

    End Sub


    Public Sub reset_wykres_exam()   ' RESET WYNIKÓW WYKRESU EGZAMINÓW

        ' WARTOSC -1 makes wyswietl_wykr scan every row from 0 and skip the threshold line.
        Form1.DataSet1.wykresy_exam.Rows(0)("WARTOSC") = -1

        For Each [iS] As DataSet1.wykresy_examRow In Form1.DataSet1.wykresy_exam

            [iS]("WYNIK") = -1

        Next

    End Sub

    Private Property zakres_dzial_reset As DataRow()

End Class
