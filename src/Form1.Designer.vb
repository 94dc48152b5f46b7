<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.DataSet1 = New Uprawnienia_Budowlane.DataSet1()
        Me.DzialyTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.dzialyTableAdapter()
        Me.PytaniaTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.pytaniaTableAdapter()
        Me.Pytania_specTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.pytania_specTableAdapter()
        Me.UstawyTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.ustawyTableAdapter()
        Me.Ustawy_specTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.ustawy_specTableAdapter()
        Me.WymaganiaTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.wymaganiaTableAdapter()
        Me.WykresyTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.wykresyTableAdapter()
        Me.Wykresy_examTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.wykresy_examTableAdapter()
        Me.UstawieniaTableAdapter = New Uprawnienia_Budowlane.DataSet1TableAdapters.ustawieniaTableAdapter()
        Me.UstawieniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UstawyspecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PytaniaspecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WykresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WYBÓRSPECJALNOŚCIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WYNIKIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ODPOWIEDZINAUKAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ODPOWIEDZIEGZAMINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WYKRESYNAUKAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WYKRESYEGZAMINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AKTYWACJAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSTOSUJROZMIARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSTOSUJROZMIAROKNAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PEŁNEOKNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UstawieniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UstawyspecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PytaniaspecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WykresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DzialyTableAdapter
        '
        Me.DzialyTableAdapter.ClearBeforeFill = True
        '
        'PytaniaTableAdapter
        '
        Me.PytaniaTableAdapter.ClearBeforeFill = True
        '
        'Pytania_specTableAdapter
        '
        Me.Pytania_specTableAdapter.ClearBeforeFill = True
        '
        'UstawyTableAdapter
        '
        Me.UstawyTableAdapter.ClearBeforeFill = True
        '
        'Ustawy_specTableAdapter
        '
        Me.Ustawy_specTableAdapter.ClearBeforeFill = True
        '
        'WymaganiaTableAdapter
        '
        Me.WymaganiaTableAdapter.ClearBeforeFill = True
        '
        'WykresyTableAdapter
        '
        Me.WykresyTableAdapter.ClearBeforeFill = True
        '
        'Wykresy_examTableAdapter
        '
        Me.Wykresy_examTableAdapter.ClearBeforeFill = True
        '
        'UstawieniaTableAdapter
        '
        Me.UstawieniaTableAdapter.ClearBeforeFill = True
        '
        'UstawieniaBindingSource
        '
        Me.UstawieniaBindingSource.DataMember = "ustawienia"
        Me.UstawieniaBindingSource.DataSource = Me.DataSet1
        '
        'UstawyspecBindingSource
        '
        Me.UstawyspecBindingSource.DataMember = "ustawy_spec"
        Me.UstawyspecBindingSource.DataSource = Me.DataSet1
        '
        'PytaniaspecBindingSource
        '
        Me.PytaniaspecBindingSource.DataMember = "pytania_spec"
        Me.PytaniaspecBindingSource.DataSource = Me.DataSet1
        '
        'WykresyBindingSource
        '
        Me.WykresyBindingSource.DataMember = "wykresy"
        Me.WykresyBindingSource.DataSource = Me.DataSet1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WYBÓRSPECJALNOŚCIToolStripMenuItem, Me.WYNIKIToolStripMenuItem, Me.ODPOWIEDZINAUKAToolStripMenuItem, Me.ODPOWIEDZIEGZAMINToolStripMenuItem, Me.WYKRESYNAUKAToolStripMenuItem, Me.WYKRESYEGZAMINToolStripMenuItem, Me.DOSTOSUJROZMIARToolStripMenuItem, Me.AKTYWACJAToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WYBÓRSPECJALNOŚCIToolStripMenuItem
        '
        Me.WYBÓRSPECJALNOŚCIToolStripMenuItem.Name = "WYBÓRSPECJALNOŚCIToolStripMenuItem"
        Me.WYBÓRSPECJALNOŚCIToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.WYBÓRSPECJALNOŚCIToolStripMenuItem.Text = "WYBÓR SPECJALNOŚCI"
        '
        'WYNIKIToolStripMenuItem
        '
        Me.WYNIKIToolStripMenuItem.Name = "WYNIKIToolStripMenuItem"
        Me.WYNIKIToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.WYNIKIToolStripMenuItem.Text = "WYNIKI"
        '
        'ODPOWIEDZINAUKAToolStripMenuItem
        '
        Me.ODPOWIEDZINAUKAToolStripMenuItem.Name = "ODPOWIEDZINAUKAToolStripMenuItem"
        Me.ODPOWIEDZINAUKAToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.ODPOWIEDZINAUKAToolStripMenuItem.Text = "ODPOWIEDZI - NAUKA"
        '
        'ODPOWIEDZIEGZAMINToolStripMenuItem
        '
        Me.ODPOWIEDZIEGZAMINToolStripMenuItem.Name = "ODPOWIEDZIEGZAMINToolStripMenuItem"
        Me.ODPOWIEDZIEGZAMINToolStripMenuItem.Size = New System.Drawing.Size(147, 20)
        Me.ODPOWIEDZIEGZAMINToolStripMenuItem.Text = "ODPOWIEDZI - EGZAMIN"
        '
        'WYKRESYNAUKAToolStripMenuItem
        '
        Me.WYKRESYNAUKAToolStripMenuItem.Name = "WYKRESYNAUKAToolStripMenuItem"
        Me.WYKRESYNAUKAToolStripMenuItem.Size = New System.Drawing.Size(114, 20)
        Me.WYKRESYNAUKAToolStripMenuItem.Text = "WYKRESY - NAUKA"
        '
        'WYKRESYEGZAMINToolStripMenuItem
        '
        Me.WYKRESYEGZAMINToolStripMenuItem.Name = "WYKRESYEGZAMINToolStripMenuItem"
        Me.WYKRESYEGZAMINToolStripMenuItem.Size = New System.Drawing.Size(129, 20)
        Me.WYKRESYEGZAMINToolStripMenuItem.Text = "WYKRESY - EGZAMIN"
        '
        'DOSTOSUJROZMIARToolStripMenuItem
        '
        Me.DOSTOSUJROZMIARToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DOSTOSUJROZMIAROKNAToolStripMenuItem, Me.PEŁNEOKNOToolStripMenuItem})
        Me.DOSTOSUJROZMIARToolStripMenuItem.Name = "DOSTOSUJROZMIARToolStripMenuItem"
        Me.DOSTOSUJROZMIARToolStripMenuItem.Size = New System.Drawing.Size(125, 20)
        Me.DOSTOSUJROZMIARToolStripMenuItem.Text = "DOSTOSUJ ROZMIAR"
        '
        'DOSTOSUJROZMIAROKNAToolStripMenuItem
        '
        Me.DOSTOSUJROZMIAROKNAToolStripMenuItem.Name = "DOSTOSUJROZMIAROKNAToolStripMenuItem"
        Me.DOSTOSUJROZMIAROKNAToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DOSTOSUJROZMIAROKNAToolStripMenuItem.Text = "DOSTOSUJ ROZMIAR OKNA"
        '
        'PEŁNEOKNOToolStripMenuItem
        '
        Me.PEŁNEOKNOToolStripMenuItem.Name = "PEŁNEOKNOToolStripMenuItem"
        Me.PEŁNEOKNOToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PEŁNEOKNOToolStripMenuItem.Text = "PEŁNE OKNO"
        '
        'AKTYWACJAToolStripMenuItem
        '
        Me.AKTYWACJAToolStripMenuItem.Name = "AKTYWACJAToolStripMenuItem"
        Me.AKTYWACJAToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.AKTYWACJAToolStripMenuItem.Text = "AKTYWACJA"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label34, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1008, 537)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Beige
        Me.Label33.Location = New System.Drawing.Point(3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(1002, 268)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Wybierz specjalność uprawnień"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Beige
        Me.Label34.Location = New System.Drawing.Point(3, 268)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(1002, 269)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Wybierz rodzaj uprawnień"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uprawnienia Budowlane"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UstawieniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UstawyspecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PytaniaspecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WykresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As Uprawnienia_Budowlane.DataSet1
    Friend WithEvents DzialyTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.dzialyTableAdapter
    Friend WithEvents PytaniaTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.pytaniaTableAdapter
    Friend WithEvents Pytania_specTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.pytania_specTableAdapter
    Friend WithEvents UstawyTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.ustawyTableAdapter
    Friend WithEvents Ustawy_specTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.ustawy_specTableAdapter
    Friend WithEvents WymaganiaTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.wymaganiaTableAdapter
    Friend WithEvents WykresyTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.wykresyTableAdapter
    Friend WithEvents Wykresy_examTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.wykresy_examTableAdapter
    Friend WithEvents UstawieniaTableAdapter As Uprawnienia_Budowlane.DataSet1TableAdapters.ustawieniaTableAdapter
    Friend WithEvents UstawieniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UstawyspecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PytaniaspecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WykresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WYBÓRSPECJALNOŚCIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WYNIKIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ODPOWIEDZINAUKAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ODPOWIEDZIEGZAMINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WYKRESYNAUKAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WYKRESYEGZAMINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AKTYWACJAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DOSTOSUJROZMIARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DOSTOSUJROZMIAROKNAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PEŁNEOKNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
End Class
