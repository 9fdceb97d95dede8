Public Class frmMailCSV
    Inherits frmMail

    Private Sub frmMailCSV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'kuukauden yhteenvedon saaja ei ole laskun maksaja
        txtTo.Text = ""
        txtHeader.Text = "Laskut " & CSVkuu & "/" & CSVvuosi
        txtLiite.Text = CSVpolku
    End Sub

End Class
