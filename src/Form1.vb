' Fills four dataset tables, two filtered by Lasku.LaskuRivi and one by Asiakas.MaNro, then
' renders them in ReportViewer1 and offsets the form from frmMDIpää.
Imports Microsoft.Reporting.WinForms

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tblYritysTableAdapter.Fill(Me.DataSet1.tblYritys)
        Me.tblLaskutTableAdapter.FillByLaskurivi(Me.DataSet1.tblLaskut, Lasku.LaskuRivi)
        Me.tblTyöerittelyTableAdapter.FillByLaskurivi(Me.DataSet1.tblTyöerittely, Lasku.LaskuRivi)
        Me.tblAsiakkaatTableAdapter.FillByAsiakasnumero(Me.DataSet1.tblAsiakkaat, Asiakas.MaNro)
        ' Set before RefreshReport, which renders the report, so external images are allowed when
        ' it draws.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.RefreshReport()

        'asetetaan uusin lomake sopivasti
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60
    End Sub


End Class
