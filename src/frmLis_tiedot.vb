Public Class frmLisätiedot

    Private Sub frmLisätiedot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the LaskuRivi row before RefreshReport so the report shows it.
        tblLaskutTableAdapter.FillByLaskurivi(WelneVan2DataSet.tblLaskut, LaskuRivi)
        ReportViewer1.RefreshReport()
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60
    End Sub
End Class
