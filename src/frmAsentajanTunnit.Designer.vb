<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsentajanTunnit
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.AsentajanTunnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelneVan2DataSet = New WelneVan.DataSet1
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.AsentajanTunnitTableAdapter = New WelneVan.DataSet1TableAdapters.AsentajanTunnitTableAdapter
        CType(Me.AsentajanTunnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneVan2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AsentajanTunnitBindingSource
        '
        Me.AsentajanTunnitBindingSource.DataMember = "AsentajanTunnit"
        Me.AsentajanTunnitBindingSource.DataSource = Me.WelneVan2DataSet
        '
        'WelneVan2DataSet
        '
        Me.WelneVan2DataSet.DataSetName = "WelneVan2DataSet"
        Me.WelneVan2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "WelneVan2DataSet_AsentajanTunnit"
        ReportDataSource1.Value = Me.AsentajanTunnitBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelneVan.AsentajanTunnit.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(744, 429)
        Me.ReportViewer1.TabIndex = 0
        '
        'AsentajanTunnitTableAdapter
        '
        Me.AsentajanTunnitTableAdapter.ClearBeforeFill = True
        '
        'frmAsentajanTunnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 429)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmAsentajanTunnit"
        Me.Text = "Kuljettajan tunnit"
        CType(Me.AsentajanTunnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneVan2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents AsentajanTunnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WelneVan2DataSet As WelneVan.DataSet1
    Friend WithEvents AsentajanTunnitTableAdapter As WelneVan.DataSet1TableAdapters.AsentajanTunnitTableAdapter
End Class
