Imports Microsoft.Reporting.WinForms
Public Class frmAsentajanTunnit

    Private Sub frmAsentajanTunnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No Fill runs here; the report shows only rows already in WelneVan2DataSet.
        Me.ReportViewer1.RefreshReport()

        'asetetaan uusin lomake sopivasti
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60

    End Sub
End Class
