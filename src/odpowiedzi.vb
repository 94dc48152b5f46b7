''' <summary>
''' Shows a review grid of selected questions (WYBRANO=1) whose TWOJA_ODP is not '0', grouped under
''' rows of ustawy_spec, with three filters picked by radio buttons: all of them, only those where
''' TWOJA_ODP equals POPR, and only those where they differ. Each radio's CheckedChanged handler
''' rebuilds DataGridView2 from Form1.DataSet1 and writes the matching count into Button1. The two
''' menu items switch between a coloured mode, where the two letter columns are hidden and the
''' answer cells are tinted, and a plain mode that shows the letters. After switching, they uncheck
''' and recheck the active radio so its handler runs again. Load selects RadioButton1 to do the
''' first build, and Resize scales the fonts with the form height.
''' </summary>
Public Class odpowiedzi
    Private Sub wyniki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills this form's own DataSet1.ustawy_spec; the grid builders below read their rows from
        ' Form1.DataSet1, not from this copy.
        Me.Ustawy_specTableAdapter.Fill(Me.DataSet1.ustawy_spec)
        ' If RadioButton1 is not already checked, this raises RadioButton1_CheckedChanged, which
        ' does the first build of the grid.
        RadioButton1.Checked = True
    End Sub
    Private zakr_przegl As DataRow()
    ''' <summary>
    ''' Running question number shown in the first grid column; it is reset to 0 once per rebuild,
    ''' not per group, so numbering continues across group header rows.
    ''' </summary>
    Private jj As Integer
    ''' <summary>
    ''' Results of the last Select calls; they are overwritten on every rebuild and read only inside
    ''' the handler that set them.
    ''' </summary>
    Private zakr_pyt_przegl As DataRow()
    Private zakr_ustaw_przegl As DataRow()
    ''' <summary>
    ''' Offset 0, 1 or 2 of the letter in row2(8) within answer cells 2 to 4; as a field it keeps
    ''' its previous value (0 before any assignment) when row2(8) is not A, B or C.
    ''' </summary>
    Private idx_row As Integer
    Private idxx_row As Integer
    ''' <summary>
    ''' Declared with no type, so it is an Object holding the Double computed in Resize and is
    ''' converted when passed to the Font constructor.
    ''' </summary>
    Private font_size
    ''' <summary>
    ''' Fonts created on each resize are kept here so the next resize can dispose them once the
    ''' controls no longer use them.
    ''' </summary>
    Private regular_font As Font
    Private bold_font As Font
    Private radio_font As Font
    Private Sub wyniki_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Linear in form height: 600 px gives 0.0065*600 + 3.3742 = 7.2742 points and 1000 px
        ' gives 9.8742; the positive intercept keeps the size above zero even at height 0, which
        ' the Font constructor requires.
        font_size = 0.0065 * Me.Height + 3.3742
        ' The previous fonts are captured before being replaced so they can be disposed after the
        ' controls switch to the new ones.
        Dim old_regular As Font = regular_font
        Dim old_bold As Font = bold_font
        Dim old_radio As Font = radio_font
        regular_font = New Font(Button1.Font.FontFamily, font_size)
        bold_font = New Font(Button4.Font.FontFamily, font_size, FontStyle.Bold)
        radio_font = New Font(RadioButton1.Font.FontFamily, font_size)
        Button1.Font = regular_font
        Button4.Font = bold_font
        RadioButton1.Font = radio_font
        ' RadioButton2 and RadioButton3 share RadioButton1's font, and the menu and grid reuse the
        ' button fonts, so only three fonts are created per resize and the three old ones are the
        ' only candidates to dispose.
        RadioButton2.Font = RadioButton1.Font
        RadioButton3.Font = RadioButton1.Font
        MenuStrip1.Font = Button4.Font
        DataGridView2.Font = Button1.Font
        ' On .NET a control keeps its old font when the new one is equal, so that one is not disposed.
        If old_regular IsNot Nothing AndAlso old_regular IsNot Button1.Font Then old_regular.Dispose()
        If old_bold IsNot Nothing AndAlso old_bold IsNot Button4.Font Then old_bold.Dispose()
        If old_radio IsNot Nothing AndAlso old_radio IsNot RadioButton1.Font Then old_radio.Dispose()
    End Sub
    ''' <summary>
    ''' When checked, rebuilds the grid with every selected question that has an answer other than
    ''' '0'; when unchecked, it only resets the text colour.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            ' In coloured mode the two letter columns are hidden because the answers are shown by
            ' cell colours instead; in plain mode the letters are visible and no colours are set.
            If PokażToolStripMenuItem.Checked = True Then
                DataGridView2.Columns.Item("TWOJA_ODP").Visible = False
                DataGridView2.Columns.Item("POPR_ODP").Visible = False
            Else
                DataGridView2.Columns.Item("TWOJA_ODP").Visible = True
                DataGridView2.Columns.Item("POPR_ODP").Visible = True
            End If
            If RadioButton1.Checked = True Then
                RadioButton1.ForeColor = Color.White
                ' Clearing first makes each call a full rebuild, so running it again, as the menu
                ' handlers do, does not duplicate rows.
                DataGridView2.Rows.Clear()
                ' Only groups with WYMAGANIA other than 0 get a section; questions whose NR
                ' matches none of them are not listed.
                zakr_ustaw_przegl = Form1.DataSet1.ustawy_spec.Select("WYMAGANIA<>" & 0)
                jj = 0
                For Each row1 In zakr_ustaw_przegl
                    ' A question belongs to this group when its NR equals the group's LP.
                    zakr_pyt_przegl = Form1.DataSet1.pytania_spec.Select("WYBRANO=" & 1 & "AND TWOJA_ODP <> '0'" & "AND NR=" & row1("LP"))
                    ' Length is converted to Boolean, so a group with no matching questions gets
                    ' no header row.
                    If zakr_pyt_przegl.Length Then
                        ' The header row has an empty number cell and "LP. USTAWA" in the second
                        ' cell, shaded Gainsboro to separate the groups.
                        DataGridView2.Rows.Add("", row1("LP") & ". " & row1("USTAWA"))
                        DataGridView2.Rows(DataGridView2.RowCount - 1).DefaultCellStyle.BackColor = Color.Gainsboro
                        For Each row2 In zakr_pyt_przegl
                            jj = jj + 1
                            ' Cells 0 to 6 are the running number, row2(2), then row2(3), row2(4)
                            ' and row2(5) in cells 2 to 4, which the colouring treats as options
                            ' A, B and C, and finally row2(8) and row2(6) in the two letter
                            ' columns.
                            DataGridView2.Rows.Add(jj, row2(2), row2(3), row2(4), row2(5), _
                                                   row2(8), row2(6))
                            If PokażToolStripMenuItem.Checked Then
                                ' Maps the letter in row2(8) to its cell; for example, "B" gives
                                ' idx_row 1, so cell 3 is the one tinted.
                                If row2(8) = "A" Then
                                    idx_row = 0
                                ElseIf row2(8) = "B" Then
                                    idx_row = 1
                                ElseIf row2(8) = "C" Then
                                    idx_row = 2
                                End If
                                ' The row2(8) letter's cell gets a light green background when
                                ' row2(6) matches it and a light red one otherwise; for example,
                                ' row2(8)="B" and row2(6)="C" tint cell 3 red.
                                If row2(6) = row2(8) Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 224, 255, 194)
                                Else
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 255, 221, 212)
                                End If
                                ' Text colour marks the letter in row2(6): its cell turns green
                                ' and the other two turn red; a value other than A, B or C leaves
                                ' the text colours unset.
                                If row2(6) = "A" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                ElseIf row2(6) = "B" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                ElseIf row2(6) = "C" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                End If
                            End If
                        Next
                    End If
                Next
                ' Counts matches over the whole pytania_spec table, without the NR and WYMAGANIA
                ' grouping, so it can exceed the final jj when some matching questions fall
                ' outside the listed groups.
                Button1.Text = Form1.DataSet1.pytania_spec.Select("WYBRANO=" & 1 & "AND TWOJA_ODP <> '0'").Length
            End If
        Else
            ' The radio that loses its check goes back to black text, so only the active filter is
            ' shown in white.
            RadioButton1.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Same build as RadioButton1_CheckedChanged, but limited to questions whose TWOJA_ODP equals
    ''' POPR; a change to the shared build steps has to be repeated in all three handlers.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            If PokażToolStripMenuItem.Checked = True Then
                DataGridView2.Columns.Item("TWOJA_ODP").Visible = False
                DataGridView2.Columns.Item("POPR_ODP").Visible = False
            Else
                DataGridView2.Columns.Item("TWOJA_ODP").Visible = True
                DataGridView2.Columns.Item("POPR_ODP").Visible = True
            End If
            If RadioButton2.Checked = True Then
                RadioButton2.ForeColor = Color.White
                DataGridView2.Rows.Clear()
                zakr_ustaw_przegl = Form1.DataSet1.ustawy_spec.Select("WYMAGANIA<>" & 0)
                jj = 0
                For Each row1 In zakr_ustaw_przegl
                    ' The added TWOJA_ODP = POPR condition keeps only matching answers, and any
                    ' group left empty by it gets no header row.
                    zakr_pyt_przegl = Form1.DataSet1.pytania_spec.Select("WYBRANO=" & 1 & "AND TWOJA_ODP <> '0' " & "AND NR=" & row1("LP") & "AND TWOJA_ODP = POPR")
                    If zakr_pyt_przegl.Length Then
                        DataGridView2.Rows.Add("", row1("LP") & ". " & row1("USTAWA"))
                        DataGridView2.Rows(DataGridView2.RowCount - 1).DefaultCellStyle.BackColor = Color.Gainsboro
                        For Each row2 In zakr_pyt_przegl
                            jj = jj + 1
                            DataGridView2.Rows.Add(jj, row2(2), row2(3), row2(4), row2(5), _
                                                   row2(8), row2(6))
                            If PokażToolStripMenuItem.Checked Then
                                If row2(8) = "A" Then
                                    idx_row = 0
                                ElseIf row2(8) = "B" Then
                                    idx_row = 1
                                ElseIf row2(8) = "C" Then
                                    idx_row = 2
                                End If
                                If row2(6) = row2(8) Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 224, 255, 194)
                                Else
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 255, 221, 212)
                                End If
                                If row2(6) = "A" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                ElseIf row2(6) = "B" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                ElseIf row2(6) = "C" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                End If
                            End If
                        Next
                    End If
                Next
                ' The count uses the same TWOJA_ODP=POPR condition and again runs over the whole
                ' table.
                Button1.Text = Form1.DataSet1.pytania_spec.Select("WYBRANO=" & 1 & "AND TWOJA_ODP <> '0' AND TWOJA_ODP=POPR").Length
            End If
        Else
            RadioButton2.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Same build again, limited to questions whose TWOJA_ODP differs from POPR.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            If PokażToolStripMenuItem.Checked = True Then
                DataGridView2.Columns.Item("TWOJA_ODP").Visible = False
                DataGridView2.Columns.Item("POPR_ODP").Visible = False
            Else
                DataGridView2.Columns.Item("TWOJA_ODP").Visible = True
                DataGridView2.Columns.Item("POPR_ODP").Visible = True
            End If
            If RadioButton3.Checked = True Then
                RadioButton3.ForeColor = Color.White
                DataGridView2.Rows.Clear()
                zakr_ustaw_przegl = Form1.DataSet1.ustawy_spec.Select("WYMAGANIA<>" & 0)
                jj = 0
                For Each row1 In zakr_ustaw_przegl
                    ' The added TWOJA_ODP <> POPR condition keeps only differing answers, and any
                    ' group left empty by it gets no header row.
                    zakr_pyt_przegl = Form1.DataSet1.pytania_spec.Select("WYBRANO=" & 1 & "AND TWOJA_ODP <> '0' " & "AND NR=" & row1("LP") & "AND TWOJA_ODP <> POPR")
                    If zakr_pyt_przegl.Length Then
                        DataGridView2.Rows.Add("", row1("LP") & ". " & row1("USTAWA"))
                        DataGridView2.Rows(DataGridView2.RowCount - 1).DefaultCellStyle.BackColor = Color.Gainsboro
                        For Each row2 In zakr_pyt_przegl
                            jj = jj + 1
                            DataGridView2.Rows.Add(jj, row2(2), row2(3), row2(4), row2(5), _
                                                   row2(8), row2(6))
                            If PokażToolStripMenuItem.Checked Then
                                If row2(8) = "A" Then
                                    idx_row = 0
                                ElseIf row2(8) = "B" Then
                                    idx_row = 1
                                ElseIf row2(8) = "C" Then
                                    idx_row = 2
                                End If
                                If row2(6) = row2(8) Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 224, 255, 194)
                                Else
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 255, 221, 212)
                                End If
                                If row2(6) = "A" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                ElseIf row2(6) = "B" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                ElseIf row2(6) = "C" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(255, 204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(255, 59, 143, 63)
                                End If
                            End If
                        Next
                    End If
                Next
                ' The count uses the same TWOJA_ODP<>POPR condition over the whole table, not only
                ' the listed groups.
                Button1.Text = Form1.DataSet1.pytania_spec.Select("WYBRANO=" & 1 & "AND TWOJA_ODP <> '0' AND TWOJA_ODP<>POPR").Length
            End If
        Else
            RadioButton3.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Switches to coloured mode and forces a rebuild: setting the active radio to False and then
    ''' True raises CheckedChanged twice, first taking the unchecked branch (black text), then
    ''' rebuilding with the new mode.
    ''' </summary>
    Private Sub PokażToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokażToolStripMenuItem.Click
        ' The flags are set before the rebuild because the handlers read
        ' PokażToolStripMenuItem.Checked to choose column visibility and colouring; the two items
        ' are kept exclusive here by hand.
        PokażToolStripMenuItem.Checked = True
        UkryjToolStripMenuItem.Checked = False
        ' Only the checked radio is cycled; if none is checked, the grid stays as it was until a
        ' radio is picked.
        If RadioButton1.Checked = True Then
            RadioButton1.Checked = False
            RadioButton1.Checked = True
        ElseIf RadioButton2.Checked = True Then
            RadioButton2.Checked = False
            RadioButton2.Checked = True
        ElseIf RadioButton3.Checked = True Then
            RadioButton3.Checked = False
            RadioButton3.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the handler above for plain mode, where the letter columns are shown and no colours
    ''' are applied.
    ''' </summary>
    Private Sub UkryjToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UkryjToolStripMenuItem.Click
        PokażToolStripMenuItem.Checked = False
        UkryjToolStripMenuItem.Checked = True
        If RadioButton1.Checked = True Then
            RadioButton1.Checked = False
            RadioButton1.Checked = True
        ElseIf RadioButton2.Checked = True Then
            RadioButton2.Checked = False
            RadioButton2.Checked = True
        ElseIf RadioButton3.Checked = True Then
            RadioButton3.Checked = False
            RadioButton3.Checked = True
        End If

    End Sub
End Class
