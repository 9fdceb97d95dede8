<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLisätiedot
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tblLaskutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelneVan2DataSet = New WelneVan.DataSet1()
        Me.tblLaskunAutotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblLaskutTableAdapter = New WelneVan.DataSet1TableAdapters.tblLaskutTableAdapter()
        Me.tblLaskunAutotTableAdapter = New WelneVan.DataSet1TableAdapters.tblLaskunAutotTableAdapter()
        CType(Me.tblLaskutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneVan2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLaskunAutotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "WelneVan2DataSet_tblLaskut"
        ReportDataSource1.Value = Me.tblLaskutBindingSource
        ReportDataSource2.Name = "WelneVan2DataSet_tblLaskunAutot"
        ReportDataSource2.Value = Me.tblLaskunAutotBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelneVan.Lisätiedot.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(746, 461)
        Me.ReportViewer1.TabIndex = 0
        '
        'tblLaskutBindingSource
        '
        Me.tblLaskutBindingSource.DataMember = "tblLaskut"
        Me.tblLaskutBindingSource.DataSource = Me.WelneVan2DataSet
        '
        'WelneVan2DataSet
        '
        Me.WelneVan2DataSet.DataSetName = "WelneVan2DataSet"
        Me.WelneVan2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblLaskunAutotBindingSource
        '
        Me.tblLaskunAutotBindingSource.DataMember = "tblLaskunAutot"
        Me.tblLaskunAutotBindingSource.DataSource = Me.WelneVan2DataSet
        '
        'tblLaskutTableAdapter
        '
        Me.tblLaskutTableAdapter.ClearBeforeFill = True
        '
        'tblLaskunAutotTableAdapter
        '
        Me.tblLaskunAutotTableAdapter.ClearBeforeFill = True
        '
        'frmLisätiedot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 461)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmLisätiedot"
        Me.Text = "Lisätietojen tulostus"
        CType(Me.tblLaskutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneVan2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLaskunAutotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblLaskutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WelneVan2DataSet As WelneVan.DataSet1
    Friend WithEvents tblLaskutTableAdapter As WelneVan.DataSet1TableAdapters.tblLaskutTableAdapter
    Friend WithEvents tblLaskunAutotBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblLaskunAutotTableAdapter As WelneVan.DataSet1TableAdapters.tblLaskunAutotTableAdapter
End Class
