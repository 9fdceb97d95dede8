Public Class frmLisätiedot

    Private Sub frmLisätiedot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the LaskuRivi row and its cars before RefreshReport so the report shows them.
        tblLaskutTableAdapter.FillByLaskurivi(WelneVan2DataSet.tblLaskut, LaskuRivi)
        tblLaskunAutotTableAdapter.FillByLaskurivi(WelneVan2DataSet.tblLaskunAutot, LaskuRivi)
        ReportViewer1.RefreshReport()
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60
    End Sub
End Class
