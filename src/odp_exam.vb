''' <summary>
''' Lists the answered exam questions in DataGridView2, grouped under the rows of ustawy_spec whose
''' WYMAGANIA is not 0, and reads both tables from Form1.DataSet1. Each of the three radio buttons
''' picks a filter: every answered question, those where TW_ODP_EXAM equals POPR, or those where it
''' differs. Each button's CheckedChanged handler clears and rebuilds the grid and writes the match
''' count on Button1. The two menu items set the display mode and then replay the checked radio
''' button so the grid is rebuilt in that mode. Resize scales every font with the form height, and
''' Load checks RadioButton1 to trigger the first build.
''' </summary>
Public Class odp_exam

    Private zakr_przegl() As DataRow
    ''' <summary>
    ''' Running question number shown in the grid's first column. It is reset to 0 on each rebuild
    ''' and keeps counting across groups, so numbering does not restart under each header row.
    ''' </summary>
    Private jj As Integer
    Private zakr_pyt_przegl() As DataRow
    Private zakr_ustaw_przegl() As DataRow
    ''' <summary>
    ''' Offset, 0 to 2, from grid cell 2 to the option cell whose letter matches column 12 of the
    ''' current question. A letter other than A, B or C leaves the value set by the previous row.
    ''' </summary>
    Private idx_row As Integer
    Private idxx_row As Integer
    ''' <summary>
    ''' Point size shared by all rescaled fonts. It is recomputed on every resize.
    ''' </summary>
    Private font_size
    ''' <summary>
    ''' These three fields hold the fonts this form created, so a resize can dispose the ones it
    ''' replaces.
    ''' </summary>
    Private regular_font As Font
    Private bold_font As Font
    Private radio_font As Font


    ''' <summary>
    ''' Checking RadioButton1 raises its CheckedChanged event when the value changes, and that event
    ''' performs the first grid build.
    ''' </summary>
    Private Sub wyniki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = True
    End Sub

    Private Sub wyniki_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The font size grows linearly with the form height. For example, a height of 600 gives
        ' 0.0065 * 600 + 3.3742 = 7.2742 points, and a height of 800 gives 8.5742 points.
        font_size = 0.0065 * Me.Height + 3.3742
        Dim old_regular As Font = regular_font
        Dim old_bold As Font = bold_font
        Dim old_radio As Font = radio_font
        ' New fonts are created before they are assigned, so the old ones can still be compared
        ' with the controls' fonts and then disposed.
        regular_font = New Font(Button1.Font.FontFamily, font_size)
        bold_font = New Font(Button4.Font.FontFamily, font_size, FontStyle.Bold)
        radio_font = New Font(RadioButton1.Font.FontFamily, font_size)
        Button1.Font = regular_font
        Button4.Font = bold_font
        RadioButton1.Font = radio_font
        ' The other controls share the three new Font objects instead of getting their own, so
        ' only three fonts need disposing on the next resize.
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
    ''' The handler runs both when RadioButton1 becomes checked and when it becomes unchecked. The
    ''' unchecked case only resets the text color, and the checked case rebuilds the whole grid.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            ' In colored mode the answer letters are shown by cell colors, so the two letter
            ' columns are hidden. In plain mode they are shown and no colors are applied.
            If PokażToolStripMenuItem.Checked = True Then
                DataGridView2.Columns("TWOJA_ODP").Visible = False
                DataGridView2.Columns("POPR_ODP").Visible = False
            Else
                DataGridView2.Columns("TWOJA_ODP").Visible = True
                DataGridView2.Columns("POPR_ODP").Visible = True
            End If
            If RadioButton1.Checked = True Then
                RadioButton1.ForeColor = Color.White
                DataGridView2.Rows.Clear()
                ' Concatenation gives the filter "WYMAGANIA<>0". Only the rows it selects get a
                ' group in the grid.
                zakr_ustaw_przegl = Form1.DataSet1.ustawy_spec.Select("WYMAGANIA<>" & 0)
                jj = 0
                For Each ustawa As DataRow In zakr_ustaw_przegl
                    ' This selects the answered questions whose NR equals the LP of the current
                    ' group row. A group with no matches gets no header row.
                    zakr_pyt_przegl = Form1.DataSet1.pytania_spec.Select("TW_ODP_EXAM <> '0'" & "AND NR=" & ustawa("LP"))
                    If Not zakr_pyt_przegl.Length = 0 Then
                        ' The header row fills only the first two cells and is painted grey. Its
                        ' empty number cell tells it apart from question rows.
                        DataGridView2.Rows.Add("", ustawa("LP") & ". " & ustawa("USTAWA"))
                        DataGridView2.Rows(DataGridView2.RowCount - 1).DefaultCellStyle.BackColor = Color.Gainsboro
                        For Each pytanie As DataRow In zakr_pyt_przegl
                            jj += 1
                            ' Grid cells 0 to 6 receive jj, then the question's columns 2, 3, 4
                            ' and 5, then columns 12 and 6. Grid cells 2, 3 and 4 therefore hold
                            ' the three options that the colouring below refers to.
                            DataGridView2.Rows.Add(jj, pytanie(2), pytanie(3), pytanie(4), pytanie(5), pytanie(12), pytanie(6))
                            If PokażToolStripMenuItem.Checked = True Then
                                ' This maps the letter in column 12 to an option cell. For
                                ' example, "B" gives idx_row 1, which selects grid cell 3.
                                If pytanie(12) = "A" Then
                                    idx_row = 0
                                ElseIf pytanie(12) = "B" Then
                                    idx_row = 1
                                ElseIf pytanie(12) = "C" Then
                                    idx_row = 2
                                End If
                                ' The chosen option cell gets a light green background when
                                ' columns 6 and 12 hold the same letter, and a light red one
                                ' otherwise.
                                If pytanie(6) = pytanie(12) Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(224, 255, 194)
                                Else
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 221, 212)
                                End If
                                ' The text of the option cell named by column 6 is colored green,
                                ' and the other two are colored red. For example, "C" gives cells
                                ' 2 and 3 red text and cell 4 green text.
                                If pytanie(6) = "A" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                ElseIf pytanie(6) = "B" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                ElseIf pytanie(6) = "C" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                End If
                            End If
                        Next
                    End If
                Next
                ' Counts every answered row in pytania_spec, including rows whose NR matches no
                ' displayed group. The count can therefore be larger than the last jj.
                Button1.Text = Form1.DataSet1.pytania_spec.Select("TW_ODP_EXAM <> '0'").Length
            End If
        Else
            ' Reached when another radio button takes the check, and also during the menu
            ' handlers' uncheck-and-recheck sequence.
            RadioButton1.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Same build as RadioButton1's handler, except that it lists only the questions where
    ''' TW_ODP_EXAM equals POPR.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            If PokażToolStripMenuItem.Checked = True Then
                DataGridView2.Columns("TWOJA_ODP").Visible = False
                DataGridView2.Columns("POPR_ODP").Visible = False
            Else
                DataGridView2.Columns("TWOJA_ODP").Visible = True
                DataGridView2.Columns("POPR_ODP").Visible = True
            End If
            If RadioButton2.Checked = True Then
                RadioButton2.ForeColor = Color.White
                DataGridView2.Rows.Clear()
                zakr_ustaw_przegl = Form1.DataSet1.ustawy_spec.Select("WYMAGANIA<>" & 0)
                jj = 0
                For Each ustawa As DataRow In zakr_ustaw_przegl
                    ' The extra condition compares two columns of the same row, so each group
                    ' keeps only the questions answered with the value in POPR.
                    zakr_pyt_przegl = Form1.DataSet1.pytania_spec.Select("TW_ODP_EXAM <> '0' AND TW_ODP_EXAM = POPR" & " AND NR=" & ustawa("LP"))
                    If Not zakr_pyt_przegl.Length = 0 Then
                        DataGridView2.Rows.Add("", ustawa("LP") & ". " & ustawa("USTAWA"))
                        DataGridView2.Rows(DataGridView2.RowCount - 1).DefaultCellStyle.BackColor = Color.Gainsboro
                        For Each pytanie As DataRow In zakr_pyt_przegl
                            jj += 1
                            DataGridView2.Rows.Add(jj, pytanie(2), pytanie(3), pytanie(4), pytanie(5), pytanie(12), pytanie(6))
                            If PokażToolStripMenuItem.Checked = True Then
                                If pytanie(12) = "A" Then
                                    idx_row = 0
                                ElseIf pytanie(12) = "B" Then
                                    idx_row = 1
                                ElseIf pytanie(12) = "C" Then
                                    idx_row = 2
                                End If
                                If pytanie(6) = pytanie(12) Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(224, 255, 194)
                                Else
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 221, 212)
                                End If
                                If pytanie(6) = "A" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                ElseIf pytanie(6) = "B" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                ElseIf pytanie(6) = "C" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                End If
                            End If
                        Next
                    End If
                Next
                ' The total uses the same condition as the per-group filter but without the NR
                ' restriction.
                Button1.Text = Form1.DataSet1.pytania_spec.Select("TW_ODP_EXAM <> '0' AND TW_ODP_EXAM = POPR").Length
            End If
        Else
            RadioButton2.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Same build as RadioButton1's handler, except that it lists only the answered questions where
    ''' TW_ODP_EXAM differs from POPR.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            If PokażToolStripMenuItem.Checked = True Then
                DataGridView2.Columns("TWOJA_ODP").Visible = False
                DataGridView2.Columns("POPR_ODP").Visible = False
            Else
                DataGridView2.Columns("TWOJA_ODP").Visible = True
                DataGridView2.Columns("POPR_ODP").Visible = True
            End If
            If RadioButton3.Checked = True Then
                RadioButton3.ForeColor = Color.White
                DataGridView2.Rows.Clear()
                zakr_ustaw_przegl = Form1.DataSet1.ustawy_spec.Select("WYMAGANIA<>" & 0)
                jj = 0
                For Each ustawa As DataRow In zakr_ustaw_przegl
                    ' The first condition still drops unanswered rows ('0'). The second condition
                    ' keeps only the answered rows that differ from POPR.
                    zakr_pyt_przegl = Form1.DataSet1.pytania_spec.Select("TW_ODP_EXAM <> '0' " & " AND TW_ODP_EXAM <> POPR" & " AND NR=" & ustawa("LP"))
                    If Not zakr_pyt_przegl.Length = 0 Then
                        DataGridView2.Rows.Add("", ustawa("LP") & ". " & ustawa("USTAWA"))
                        DataGridView2.Rows(DataGridView2.RowCount - 1).DefaultCellStyle.BackColor = Color.Gainsboro
                        For Each pytanie As DataRow In zakr_pyt_przegl
                            jj += 1
                            DataGridView2.Rows.Add(jj, pytanie(2), pytanie(3), pytanie(4), pytanie(5), pytanie(12), pytanie(6))
                            If PokażToolStripMenuItem.Checked = True Then
                                If pytanie(12) = "A" Then
                                    idx_row = 0
                                ElseIf pytanie(12) = "B" Then
                                    idx_row = 1
                                ElseIf pytanie(12) = "C" Then
                                    idx_row = 2
                                End If
                                If pytanie(6) = pytanie(12) Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(224, 255, 194)
                                Else
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2 + idx_row).Style.BackColor = Color.FromArgb(255, 221, 212)
                                End If
                                If pytanie(6) = "A" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                ElseIf pytanie(6) = "B" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                ElseIf pytanie(6) = "C" Then
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(2).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(3).Style.ForeColor = Color.FromArgb(204, 34, 22)
                                    DataGridView2.Rows(DataGridView2.RowCount - 1).Cells(4).Style.ForeColor = Color.FromArgb(59, 143, 63)
                                End If
                            End If
                        Next
                    End If
                Next
                ' Counts mismatching answered rows across the whole table, regardless of which
                ' groups are displayed.
                Button1.Text = Form1.DataSet1.pytania_spec.Select("TW_ODP_EXAM <> '0' AND TW_ODP_EXAM <> POPR").Length
            End If
        Else
            RadioButton3.ForeColor = Color.Black
        End If
    End Sub


    ''' <summary>
    ''' Switches to colored mode, with the two menu items kept mutually exclusive, and then forces a
    ''' rebuild.
    ''' </summary>
    Private Sub PokażToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokażToolStripMenuItem.Click
        PokażToolStripMenuItem.Checked = True
        UkryjToolStripMenuItem.Checked = False
        ' Setting the checked button to False and back to True fires its CheckedChanged event
        ' twice. The second call rebuilds the grid with the new menu state, and that call is
        ' needed because assigning the current value again would raise no event.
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
    ''' Switches to plain mode, which shows the letter columns without colors, and uses the same
    ''' uncheck-and-recheck sequence to rebuild the grid.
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
