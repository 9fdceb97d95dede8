Imports Microsoft.Reporting.WinForms
Public Class frmAsentajanTunnit

    Private Sub frmAsentajanTunnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The chosen driver's rows (Asentaja, set by frmAsentajat) are filled before the report renders.
        Me.AsentajanTunnitTableAdapter.Fill(Me.WelneVan2DataSet.AsentajanTunnit, Asentaja)
        Me.ReportViewer1.RefreshReport()

        'asetetaan uusin lomake sopivasti
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60

    End Sub
End Class
