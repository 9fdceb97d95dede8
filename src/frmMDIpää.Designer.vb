<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIpää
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
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.LaskuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsikatseluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LisätiedotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SähköpostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YlläpitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsiakkaatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KuljettajatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboLasku = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMaSähköposti = New System.Windows.Forms.TextBox
        Me.TblLaskutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New WelneVan.DataSet1
        Me.TblYritysTableAdapter = New WelneVan.DataSet1TableAdapters.tblYritysTableAdapter
        Me.TblAsiakkaatTableAdapter = New WelneVan.DataSet1TableAdapters.tblAsiakkaatTableAdapter
        Me.TblLaskutTableAdapter = New WelneVan.DataSet1TableAdapters.tblLaskutTableAdapter
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TblLaskutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaskuToolStripMenuItem, Me.YlläpitoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LaskuToolStripMenuItem
        '
        Me.LaskuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsikatseluToolStripMenuItem, Me.LisätiedotToolStripMenuItem, Me.SähköpostiToolStripMenuItem, Me.CSVToolStripMenuItem})
        Me.LaskuToolStripMenuItem.Name = "LaskuToolStripMenuItem"
        Me.LaskuToolStripMenuItem.Text = "Lasku"
        '
        'EsikatseluToolStripMenuItem
        '
        Me.EsikatseluToolStripMenuItem.Name = "EsikatseluToolStripMenuItem"
        Me.EsikatseluToolStripMenuItem.Text = "Esikatselu"
        '
        'LisätiedotToolStripMenuItem
        '
        Me.LisätiedotToolStripMenuItem.Name = "LisätiedotToolStripMenuItem"
        Me.LisätiedotToolStripMenuItem.Text = "Lisätiedot"
        '
        'SähköpostiToolStripMenuItem
        '
        Me.SähköpostiToolStripMenuItem.Name = "SähköpostiToolStripMenuItem"
        Me.SähköpostiToolStripMenuItem.Text = "Lähetä sähköpostilla"
        '
        'CSVToolStripMenuItem
        '
        Me.CSVToolStripMenuItem.Name = "CSVToolStripMenuItem"
        Me.CSVToolStripMenuItem.Text = "Vie kuukauden laskut CSV-tiedostoon"
        '
        'YlläpitoToolStripMenuItem
        '
        Me.YlläpitoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AsiakkaatToolStripMenuItem, Me.KuljettajatToolStripMenuItem})
        Me.YlläpitoToolStripMenuItem.Name = "YlläpitoToolStripMenuItem"
        Me.YlläpitoToolStripMenuItem.Text = "Ylläpito"
        '
        'AsiakkaatToolStripMenuItem
        '
        Me.AsiakkaatToolStripMenuItem.Name = "AsiakkaatToolStripMenuItem"
        Me.AsiakkaatToolStripMenuItem.Text = "Asiakkaat"
        '
        'KuljettajatToolStripMenuItem
        '
        Me.KuljettajatToolStripMenuItem.Name = "KuljettajatToolStripMenuItem"
        Me.KuljettajatToolStripMenuItem.Text = "Kuljettajat"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cboLasku)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtMaSähköposti)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 36)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lasku"
        '
        'cboLasku
        '
        Me.cboLasku.DisplayMember = "Laskunumero"
        Me.cboLasku.ValueMember = "Rivi"
        Me.cboLasku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLasku.Location = New System.Drawing.Point(60, 8)
        Me.cboLasku.Name = "cboLasku"
        Me.cboLasku.Size = New System.Drawing.Size(121, 21)
        Me.cboLasku.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Maksajan sähköposti"
        '
        'txtMaSähköposti
        '
        Me.txtMaSähköposti.Location = New System.Drawing.Point(330, 8)
        Me.txtMaSähköposti.Name = "txtMaSähköposti"
        Me.txtMaSähköposti.Size = New System.Drawing.Size(250, 20)
        Me.txtMaSähköposti.TabIndex = 3
        '
        'TblLaskutBindingSource
        '
        Me.TblLaskutBindingSource.DataMember = "tblLaskut"
        Me.TblLaskutBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblYritysTableAdapter
        '
        Me.TblYritysTableAdapter.ClearBeforeFill = True
        '
        'TblAsiakkaatTableAdapter
        '
        Me.TblAsiakkaatTableAdapter.ClearBeforeFill = True
        '
        'TblLaskutTableAdapter
        '
        Me.TblLaskutTableAdapter.ClearBeforeFill = True
        '
        'frmMDIpää
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMDIpää"
        Me.Text = "WelneVan"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblLaskutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LaskuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsikatseluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LisätiedotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SähköpostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YlläpitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsiakkaatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KuljettajatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboLasku As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMaSähköposti As System.Windows.Forms.TextBox
    Friend WithEvents TblLaskutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As WelneVan.DataSet1
    Friend WithEvents TblYritysTableAdapter As WelneVan.DataSet1TableAdapters.tblYritysTableAdapter
    Friend WithEvents TblAsiakkaatTableAdapter As WelneVan.DataSet1TableAdapters.tblAsiakkaatTableAdapter
    Friend WithEvents TblLaskutTableAdapter As WelneVan.DataSet1TableAdapters.tblLaskutTableAdapter

End Class
