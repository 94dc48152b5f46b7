<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wyniki
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.NR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USTAWA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_PYTAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_ODPOW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.POSTEP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_POPRAW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_BLEDN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WYNIK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView2, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1008, 730)
        Me.TableLayoutPanel2.TabIndex = 13
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NR, Me.USTAWA, Me.L_PYTAN, Me.L_ODPOW, Me.POSTEP, Me.L_POPRAW, Me.L_BLEDN, Me.WYNIK})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Sienna
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Height = 34
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(1008, 730)
        Me.DataGridView2.TabIndex = 0
        '
        'NR
        '
        Me.NR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NR.FillWeight = 5.0!
        Me.NR.HeaderText = "NR"
        Me.NR.Name = "NR"
        Me.NR.ReadOnly = True
        '
        'USTAWA
        '
        Me.USTAWA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.USTAWA.DefaultCellStyle = DataGridViewCellStyle3
        Me.USTAWA.FillWeight = 47.0!
        Me.USTAWA.HeaderText = "USTAWA"
        Me.USTAWA.Name = "USTAWA"
        Me.USTAWA.ReadOnly = True
        '
        'L_PYTAN
        '
        Me.L_PYTAN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.L_PYTAN.FillWeight = 8.0!
        Me.L_PYTAN.HeaderText = "PYTAŃ"
        Me.L_PYTAN.Name = "L_PYTAN"
        Me.L_PYTAN.ReadOnly = True
        '
        'L_ODPOW
        '
        Me.L_ODPOW.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.L_ODPOW.FillWeight = 8.0!
        Me.L_ODPOW.HeaderText = "ODPOW."
        Me.L_ODPOW.Name = "L_ODPOW"
        Me.L_ODPOW.ReadOnly = True
        '
        'POSTEP
        '
        Me.POSTEP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.POSTEP.FillWeight = 8.0!
        Me.POSTEP.HeaderText = "POSTĘP"
        Me.POSTEP.Name = "POSTEP"
        Me.POSTEP.ReadOnly = True
        '
        'L_POPRAW
        '
        Me.L_POPRAW.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.L_POPRAW.FillWeight = 8.0!
        Me.L_POPRAW.HeaderText = "POPRAW."
        Me.L_POPRAW.Name = "L_POPRAW"
        Me.L_POPRAW.ReadOnly = True
        '
        'L_BLEDN
        '
        Me.L_BLEDN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.L_BLEDN.FillWeight = 8.0!
        Me.L_BLEDN.HeaderText = "BŁĘDN."
        Me.L_BLEDN.Name = "L_BLEDN"
        Me.L_BLEDN.ReadOnly = True
        '
        'WYNIK
        '
        Me.WYNIK.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WYNIK.FillWeight = 8.0!
        Me.WYNIK.HeaderText = "WYNIK"
        Me.WYNIK.Name = "WYNIK"
        Me.WYNIK.ReadOnly = True
        '
        'Wyniki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "Wyniki"
        Me.ShowIcon = False
        Me.Text = "Wyniki - Nauka"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents NR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USTAWA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L_PYTAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L_ODPOW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents POSTEP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L_POPRAW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L_BLEDN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WYNIK As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
