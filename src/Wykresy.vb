''' <summary>
''' Plots averaged results from the shared wykresy table of Form1.DataSet1 and lets the user pick
''' which rows count toward them. Row 0 is the overall header, other rows with WYMAGANIA = 0 head a
''' section (DZIALY), and the rest are item rows whose Field1 to Field80 columns, at indexes 9 to
''' 88, hold scores where -1 means none. sumowanie_naglowkow fills section headers and then row 0
''' with weighted averages of selected items, and wyswietl_wykr plots row 0, so they run in that
''' order on load and when the selection view closes. The selection grid keeps the WYBRANO flags of
''' items, section headers and row 0 consistent, and its column 3 resets stored scores.
''' </summary>
Public Class Wykresy

  Private zdzw As DataRow()

  Private Sub Wykresy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    ' Counts selected item rows against all item rows, for example "12 / 40"; header rows are left
    ' out by WYMAGANIA <> 0.
    Me.Button6.Text = (Form1.DataSet1.wykresy.Select("WYBRANO = 1 AND WYMAGANIA <> 0").Length).ToString + " / " + (Form1.DataSet1.wykresy.Select("WYMAGANIA <> 0").Length).ToString

    ' Averages must be written into the header rows before the chart reads row 0.
    sumowanie_naglowkow()
    wyswietl_wykr()

  End Sub

  ''' <summary>
  ''' Styles each grid row from its table row, which relies on grid row i showing table row i.
  ''' </summary>
  Public Sub koloruj_grid()
    For i = 0 To (Form1.DataSet1.wykresy.Rows.Count - 1)
      If Form1.DataSet1.wykresy.Rows(i).Item("WYBRANO") = 1 Then
        ' Row 0 is skipped here and styled after the loop.
        If i = 0 Then
        Else
          ' Section headers also get a background: Gainsboro when selected, WhiteSmoke when not;
          ' items only change text colour.
          If Form1.DataSet1.wykresy.Rows(i).Item("WYMAGANIA") = 0 Then
            Me.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gainsboro
            Me.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
          Else
            Me.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
          End If
        End If
      Else
        If i = 0 Then
        Else
          If Form1.DataSet1.wykresy.Rows(i).Item("WYMAGANIA") = 0 Then
            Me.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.WhiteSmoke
            Me.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Gray
          Else
            Me.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Gray
          End If
        End If
      End If
    Next

    ' Freezing row 0 keeps the overall header in view while the grid scrolls.
    Me.DataGridView1.Rows(0).DefaultCellStyle.BackColor = Color.DimGray
    Me.DataGridView1.Rows(0).DefaultCellStyle.ForeColor = Color.White
    Me.DataGridView1.Rows(0).Frozen = True
  End Sub

  ''' <summary>
  ''' Totals for row 0 and, below, for one section; the sums are Integer, so each running total is
  ''' rounded when stored.
  ''' </summary>
  Private sum_nagl_wykr As Integer
  Private sum_nagl_wykr1 As Integer
  Private sum_nagl_wykr2 As Double
  Private zndw As DataRow()
  Private sum_dzial_wykr1 As Integer
  Private sum_dzial_wykr As Integer
  Private sum_dzial_wykr2 As Double
  Private zakres_dzial As DataRow()
  Private zakres1 As DataRow()
  ''' <summary>
  ''' For each of the 80 fields, averages the selected items of every section into that section's
  ''' header row, then all selected items into row 0.
  ''' </summary>
  Public Sub sumowanie_naglowkow()

    ' Item(8 + j) and the filter name "Field" & j must be the same column, so Field j has to sit
    ' at index 8 + j.
    For j = 1 To 80

      For i = 1 To Form1.DataSet1.wykresy.Rows.Count - 1
        ' Only section header rows receive a section average.
        If Form1.DataSet1.wykresy.Rows(i).Item("WYMAGANIA") = 0 Then

          ' Takes the selected items of this header's section that have a score for field j.
          zdzw = Form1.DataSet1.wykresy.Select("DZIALY=" & Form1.DataSet1.wykresy.Rows(i).Item("DZIALY") & "AND WYMAGANIA <>" & 0 & "AND Field" & j & "<>" & -1 & "AND WYBRANO=" & 1)

          If zdzw.Length > 0 Then
            sum_dzial_wykr = 0
            sum_dzial_wykr1 = 0
            For Each wiersz As DataRow In zdzw
              sum_dzial_wykr = sum_dzial_wykr + ((wiersz.Item(8 + j)) * (wiersz.Item("L_ODPOW")))
              sum_dzial_wykr1 = sum_dzial_wykr1 + (wiersz.Item("L_ODPOW"))
            Next wiersz
            ' Weighted by L_ODPOW: scores 80 and 60 with weights 10 and 30 give (800 + 1800) / 40
            ' = 65.
            sum_dzial_wykr2 = sum_dzial_wykr / sum_dzial_wykr1
          Else
            ' A section with no scored, selected item gets -1, which wyswietl_wykr leaves off the
            ' chart.
            sum_dzial_wykr2 = -1
          End If

          Form1.DataSet1.wykresy.Rows(i).Item(8 + j) = sum_dzial_wykr2
        End If
      Next i

      ' Row 0 averages over items directly, not over section averages, so a section with more
      ' weight counts more.
      Me.zndw = Form1.DataSet1.wykresy.Select("LP<>" & 0 & "AND WYMAGANIA <>" & 0 & "AND Field" & j & " <>" & -1 & "AND WYBRANO=" & 1)
      If zndw.Length > 0 Then
        sum_nagl_wykr = 0
        sum_nagl_wykr1 = 0
        For Each wiersz1 In zndw
          sum_nagl_wykr = sum_nagl_wykr + ((wiersz1.Item(8 + j)) * (wiersz1.Item("L_ODPOW")))
          sum_nagl_wykr1 = sum_nagl_wykr1 + (wiersz1.Item("L_ODPOW"))
        Next wiersz1
        sum_nagl_wykr2 = sum_nagl_wykr / sum_nagl_wykr1
      Else
        sum_nagl_wykr2 = -1
      End If

      ' Row 0 holds what wyswietl_wykr plots.
      Form1.DataSet1.wykresy.Rows(0).Item(8 + j) = sum_nagl_wykr2

    Next j


  End Sub

  Private wskaznik As Integer

  ''' <summary>
  ''' Adds one chart point per field of row 0 that has a value, skipping -1 entries, and counts them
  ''' in wskaznik.
  ''' </summary>
  Public Sub wyswietl_wykr()

    Me.Chart1.Series(0).Points.Clear()
    wskaznik = 0

    For i = 1 To 80
      If Form1.DataSet1.wykresy.Rows(0).Item(8 + i) > -1 Then
        ' Values are plotted divided by 10, so 65 shows as 6.5.
        Me.Chart1.Series(0).Points.AddY(Form1.DataSet1.wykresy.Rows(0).Item(8 + i) / 10)
        wskaznik = wskaznik + 1
      End If
    Next

    ' With no points the series appears in the legend and a single 0 point is added so the chart
    ' still draws.
    If wskaznik > 0 Then
      Me.Chart1.Series(0).IsVisibleInLegend = False
    Else
      Me.Chart1.Series(0).IsVisibleInLegend = True
      Me.Chart1.Series(0).Points.AddY(0)
    End If

    ' Shows how many of the 80 fields were plotted.
    Me.Button3.Text = wskaznik.ToString + " / " + "80"
  End Sub

  Private licznik As Integer

  Private Sub DataGridView1_CellMouseUp(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
    ' Setting the new WYBRANO on mouse up raises CellValueChanged at once rather than when the
    ' cell loses focus. It also writes the new value into the bound row before that handler reads
    ' it. The value is taken from the row, not from the check box, which under Mono knows only
    ' Boolean values and would always commit TrueValue. Only a click on the box changes it.
    If e.ColumnIndex = 0 And (e.RowIndex <> -1) AndAlso Me.DataGridView1.Rows(e.RowIndex).Cells(0).ContentBounds.Contains(e.Location) Then
      ' Dropping the pending box edit leaves the value written next as the only change.
      Me.DataGridView1.CancelEdit()
      ' Toggles 0 and 1: a row with WYBRANO 1 gets 0.
      Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value = 1 - Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("WYBRANO")
      Me.DataGridView1.Refresh()
    End If
  End Sub

  Private Sub DataGridView1_CellPainting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
    ' A check box cell that can't format the Long WYBRANO as a Boolean is drawn from its value.
    If e.ColumnIndex = 0 And (e.RowIndex <> -1) AndAlso Not TypeOf e.FormattedValue Is Boolean Then
      ' The box is drawn where the cell's content bounds put it, the area that CellMouseUp takes.
      Dim box As Rectangle = Me.DataGridView1.Rows(e.RowIndex).Cells(0).ContentBounds
      e.PaintBackground(e.ClipBounds, True)
      ' Only a value of 1 draws as checked; any other value draws unchecked.
      ControlPaint.DrawCheckBox(e.Graphics, e.CellBounds.X + box.X, e.CellBounds.Y + box.Y, box.Width, box.Height, If(e.Value = 1, ButtonState.Checked, ButtonState.Normal))
      ' Stops the grid from painting the cell over the drawn box.
      e.Handled = True
    End If
  End Sub

  Private wiersz As DataRow()
  Private wiersz3 As DataRow()

  ''' <summary>
  ''' Spreads a changed WYBRANO: row 0 sets every row, a section header sets its items, and an item
  ''' updates its header and row 0.
  ''' </summary>
  Private Sub DataGridView1_CellValueChanged1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
    If e.ColumnIndex = 0 And (e.RowIndex <> -1) Then

      If Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("WYMAGANIA") = 0 Then
        If e.RowIndex = 0 Then
          If Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("WYBRANO") = 0 Then
            ' Every row below row 0 follows row 0's new value.
            For i = 1 To Form1.DataSet1.wykresy.Rows.Count - 1
              Form1.DataSet1.wykresy.Rows(i).Item("WYBRANO") = 0

              Me.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Gray  'z konstrukcji

              If Form1.DataSet1.wykresy.Rows(i).Item("WYMAGANIA") = 0 Then
                Me.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.WhiteSmoke
              End If

            Next
          Else
            For i = 1 To Form1.DataSet1.wykresy.Rows.Count - 1
              Form1.DataSet1.wykresy.Rows(i).Item("WYBRANO") = 1

              Me.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black  'z konstrukcji

              If Form1.DataSet1.wykresy.Rows(i).Item("WYMAGANIA") = 0 Then
                Me.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gainsboro
              End If

            Next
          End If
        Else
          If Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value = 0 Then
            Me.DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Gray
            Me.DataGridView1.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.WhiteSmoke
          Else
            Me.DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
            Me.DataGridView1.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Gainsboro
          End If
          ' The section's rows are taken with index 0 as the header itself and 1 onward as its
          ' items, so the header must come first.
          wiersz = Form1.DataSet1.wykresy.Select("DZIALY=" & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("DZIALY"))
          If Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("WYBRANO") = 0 Then
            For i = 1 To (wiersz.Length - 1)
              wiersz(i).Item("WYBRANO") = 0

              ' The row's first column is used as its grid row index.
              Me.DataGridView1.Rows(wiersz(i).Item(0)).DefaultCellStyle.ForeColor = Color.Gray
            Next

            ' The count includes row 0 itself: with row 0 and sections A and B selected, clearing
            ' A leaves 2 and row 0 stays, and clearing B too leaves 1 and row 0 is cleared.
            If Form1.DataSet1.wykresy.Select("WYBRANO=" & 1 & "and WYMAGANIA=" & 0).Length <= 1 Then
              Form1.DataSet1.wykresy.Rows(0).Item("WYBRANO") = 0
            End If

          Else
            For j = 1 To (wiersz.Length - 1)
              wiersz(j).Item("WYBRANO") = 1

              Me.DataGridView1.Rows(wiersz(j).Item(0)).DefaultCellStyle.ForeColor = Color.Black
            Next
            ' Selecting any section also selects row 0.
            Form1.DataSet1.wykresy.Rows(0).Item("WYBRANO") = 1
          End If
        End If
      Else
        If Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value = 0 Then
          Me.DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Gray
        Else
          Me.DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
        End If
        ' Counts the section's unselected items, again skipping index 0 as the header.
        wiersz3 = Form1.DataSet1.wykresy.Select("DZIALY=" & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("DZIALY"))
        licznik = 0
        For k = (1) To (wiersz3.Length - 1)
          If wiersz3(k).Item("WYBRANO") = 0 Then
            licznik = licznik + 1
          End If
        Next
        ' With 3 items and 2 unselected, 2 < 3, so at least one is selected and the header and row
        ' 0 become selected.
        If licznik >= 0 And licznik < wiersz3.Length - 1 Then
          wiersz3(0).Item("WYBRANO") = 1
          Me.DataGridView1.Rows(wiersz3(0).Item(0)).DefaultCellStyle.ForeColor = Color.Black
          Me.DataGridView1.Rows(wiersz3(0).Item(0)).DefaultCellStyle.BackColor = Color.Gainsboro
          Form1.DataSet1.wykresy.Rows(0).Item("WYBRANO") = 1
        ElseIf licznik = wiersz3.Length - 1 Then
          wiersz3(0).Item("WYBRANO") = 0
          Me.DataGridView1.Rows(wiersz3(0).Item(0)).DefaultCellStyle.ForeColor = Color.Gray
          Me.DataGridView1.Rows(wiersz3(0).Item(0)).DefaultCellStyle.BackColor = Color.WhiteSmoke
          If Form1.DataSet1.wykresy.Select("WYBRANO=" & 1 & "and WYMAGANIA=" & 0).Length <= 1 Then
            Form1.DataSet1.wykresy.Rows(0).Item("WYBRANO") = 0
          End If
        End If
      End If
    End If
  End Sub

  Private font_size As Integer
  Private utworzone_czcionki As New System.Collections.Generic.List(Of System.Drawing.Font)

#Region "resize"

  Private Sub Wykresy_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
    ' Font size grows with form height and is rounded when stored: height 600 gives 7.2742, so 7,
    ' and height 1000 gives 9.8742, so 10.
    font_size = (0.0065 * Me.Height) + 3.3742

    Me.DataGridView1.Font = New System.Drawing.Font(Me.DataGridView1.Font.FontFamily, font_size)
    Me.Chart1.ChartAreas(0).AxisX.TitleFont = New System.Drawing.Font(Me.Chart1.ChartAreas(0).AxisX.TitleFont.FontFamily, font_size + 3)
    Me.Chart1.ChartAreas(0).AxisY.TitleFont = New System.Drawing.Font(Me.Chart1.ChartAreas(0).AxisY.TitleFont.FontFamily, font_size + 3)

    Me.Chart1.Legends(0).Font = New System.Drawing.Font(Me.Chart1.Legends(0).Font.FontFamily, font_size + 2)
    ' These buttons and the menu share the grid's font object, so it must stay undisposed while
    ' they use it.
    Me.Button2.Font = Me.DataGridView1.Font
    Me.Button5.Font = Me.DataGridView1.Font
    Me.Button3.Font = Me.Button5.Font
    Me.Button6.Font = Me.Button3.Font
    Me.Button1.Font = New System.Drawing.Font(Me.Button1.Font.FontFamily, font_size)
    Me.MenuStrip1.Font = Me.Button3.Font
    ' On .NET a control keeps its old font when the new one is equal, so that one is not disposed.
    For Each stara As System.Drawing.Font In utworzone_czcionki
      If stara IsNot Me.DataGridView1.Font AndAlso stara IsNot Me.Button1.Font Then stara.Dispose()
    Next
    ' Records the fonts made here so the next resize can dispose them.
    utworzone_czcionki = New System.Collections.Generic.List(Of System.Drawing.Font)({Me.DataGridView1.Font, Me.Chart1.ChartAreas(0).AxisX.TitleFont, Me.Chart1.ChartAreas(0).AxisY.TitleFont, Me.Chart1.Legends(0).Font, Me.Button1.Font})
  End Sub

#End Region

#Region "opcje etykiet"

  ''' <summary>
  ''' The two menu items act as a pair: one checked, and value labels shown or hidden to match.
  ''' </summary>
  Private Sub PokażToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PokażToolStripMenuItem.Click
    PokażToolStripMenuItem.Checked = True
    UkryjToolStripMenuItem.Checked = False
    Me.Chart1.Series(0).IsValueShownAsLabel = True
  End Sub

  Private Sub UkryjToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UkryjToolStripMenuItem.Click
    PokażToolStripMenuItem.Checked = False
    UkryjToolStripMenuItem.Checked = True
    Me.Chart1.Series(0).IsValueShownAsLabel = False
  End Sub

#End Region


  ''' <summary>
  ''' The button text decides the mode: open the selection tab, or return to the chart and
  ''' recompute.
  ''' </summary>
  Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
    If Me.Button1.Text = "WYBIERZ ZAKRES" Then
      Me.TabControl1.SelectedIndex = 1

      ' Columns are bound by name to WYBRANO, LP2 and USTAWA instead of being generated from the
      ' table.
      Me.DataGridView1.AutoGenerateColumns = False
      Me.DataGridView1.Columns("WYBIERZ").DataPropertyName = "WYBRANO"
      Me.DataGridView1.Columns("NR").DataPropertyName = "LP2"
      Me.DataGridView1.Columns("USTAWA").DataPropertyName = "USTAWA"
      ' Mono binds the columns only when the data source is set, so it comes after their names.
      Me.DataGridView1.DataSource = Form1.WykresyBindingSource

      koloruj_grid()
      Me.Button1.Text = " X ZAMKNIJ"
    Else
      Me.TabControl1.SelectedIndex = 0
      Me.Button6.Text = (Form1.DataSet1.wykresy.Select("WYBRANO = 1 AND WYMAGANIA <> 0").Length).ToString + " / " + (Form1.DataSet1.wykresy.Select("WYMAGANIA <> 0").Length).ToString
      ' Selection changes take effect on the chart only here, when the selection view closes.
      sumowanie_naglowkow()
      wyswietl_wykr()
      Me.Button1.Text = "WYBIERZ ZAKRES"
    End If
  End Sub

  Private zakres_dzial_reset As DataRow()

  ''' <summary>
  ''' Clears every item row's scores to -1; section headers are not touched, and the next recompute
  ''' gives them -1 because no item has a score.
  ''' </summary>
  Public Sub reset_all_wykres()
    zakres_dzial_reset = Form1.DataSet1.wykresy.Select("WYMAGANIA <> 0")
    For Each wiersz As DataRow In zakres_dzial_reset
      For lp_testu = 1 To 80
        wiersz.Item(8 + lp_testu) = -1
      Next
      ' LP is used as the row's index in the table, and column 8 is set to 0 together with the
      ' scores.
      Form1.DataSet1.wykresy.Rows(wiersz.Item("LP")).Item(8) = 0
    Next
  End Sub

  ''' <summary>
  ''' A click in column 3 resets scores at the level of the clicked row: all rows, one section, or
  ''' one item.
  ''' </summary>
  Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    If e.ColumnIndex = 3 And (e.RowIndex <> -1) Then
      If Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("WYMAGANIA") = 0 Then
        If e.RowIndex = 0 Then
          Dim result1 As Integer = MessageBox.Show("Czy zresetować wszystkie zapisane wykresy?", _
                                                   "Uwaga", _
                                                   MessageBoxButtons.OKCancel, _
                                                   MessageBoxIcon.Exclamation)

          If result1 = DialogResult.OK Then
            reset_all_wykres()
            MessageBox.Show("Wykresy zostały zresetowane", _
                            "Informacja", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
          ElseIf result1 = DialogResult.Cancel Then
          End If

        Else

          Dim result1 As Integer = MessageBox.Show("Czy zresetować wszystkie wykresy dla działu:" & vbNewLine & vbNewLine & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("DZIALY") & ". " & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("USTAWA"), _
                                                   "Uwaga", _
                                                   MessageBoxButtons.OKCancel, _
                                                   MessageBoxIcon.Exclamation)
          If result1 = DialogResult.OK Then
            ' Same reset as reset_all_wykres, limited to the items of the clicked section.
            zakres_dzial_reset = Form1.DataSet1.wykresy.Select("DZIALY=" & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("DZIALY") & "AND WYMAGANIA <> 0")
            For Each wiersz As DataRow In zakres_dzial_reset
              For lp_testu = 1 To 80
                wiersz.Item(8 + lp_testu) = -1
              Next
              Form1.DataSet1.wykresy.Rows(wiersz.Item("LP")).Item(8) = 0
            Next
            MessageBox.Show("Wykresy zostały zresetowane", _
                            "Informacja", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
          ElseIf result1 = DialogResult.Cancel Then
          End If
        End If
      Else
        Dim result1 As Integer = MessageBox.Show("Czy zresetować wszystkie wykresy dla aktu prawnego:" & vbNewLine & vbNewLine & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("LP2") & ". " & Form1.DataSet1.wykresy.Rows(e.RowIndex).Item("USTAWA"), _
                                                   "Uwaga", _
                                                   MessageBoxButtons.OKCancel, _
                                                   MessageBoxIcon.Exclamation)
        If result1 = DialogResult.OK Then
          For lp_testu = 1 To 80
            ' An item row resets only its own scores and column 8.
            Form1.DataSet1.wykresy.Rows(e.RowIndex).Item(8 + lp_testu) = -1
          Next
          Form1.DataSet1.wykresy.Rows(e.RowIndex).Item(8) = 0
          MessageBox.Show("Wykresy zostały zresetowane", _
                          "Informacja", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)
        ElseIf result1 = DialogResult.Cancel Then
        End If
      End If
    End If
  End Sub

End Class
