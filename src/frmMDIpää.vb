''' <summary>
''' Loads the company, customer and invoice tables at start-up, then copies the company's SMTP
''' server and sender address, along with the executable's folder, into the shared fields of
''' Yleiset. Choosing an invoice in cboLasku writes its row and its payer's row into the shared
''' fields LaskuRivi and MaNro, which other forms read, and shows the payer's address. Because the
''' combo box is bound only after the fills, its first selection change already sees loaded rows.
''' The menu items open the other forms: preview, extra details and the customer register are
''' modeless, while mail, CSV export and drivers are modal.
''' </summary>
Public Class frmMDIpää

    Private Sub frmMDIpää_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' tblYritys must be filled before its row 0 is read below; if the table has no rows,
        ' Rows(0) throws and the load stops.
        Me.TblYritysTableAdapter.Fill(Me.DataSet1.tblYritys)
        Me.TblAsiakkaatTableAdapter.Fill(Me.DataSet1.tblAsiakkaat)
        Me.TblLaskutTableAdapter.Fill(Me.DataSet1.tblLaskut)
        'sidotaan vasta täytön jälkeen, jotta Mono näyttää valitun laskun numeron
        Me.cboLasku.DataSource = Me.TblLaskutBindingSource

        'yrityksen perustiedot
        SMTP = Me.DataSet1.tblYritys.Rows(0)("SMTP").ToString
        Sähköposti = Me.DataSet1.tblYritys.Rows(0)("Sähköposti").ToString
        ' This is the folder of the executable, not the current directory.
        Datapolku = My.Application.Info.DirectoryPath
    End Sub

    Private Sub cboLasku_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLasku.SelectedIndexChanged
        Dim lasku As DataRowView = TryCast(cboLasku.SelectedItem, DataRowView)
        ' A selection that is empty or not a data row leaves LaskuRivi and MaNro as they were.
        If lasku Is Nothing Then Exit Sub

        ' For example, the third invoice of the test data gives LaskuRivi 3 and MaNro 2.
        LaskuRivi = CInt(lasku("Rivi"))
        MaNro = CInt(lasku("MaRivi"))
        ' Find looks up tblAsiakkaat by its primary key. If no customer has that key, the address
        ' box is cleared instead.
        Dim maksaja As DataRow = Me.DataSet1.tblAsiakkaat.Rows.Find(MaNro)
        If maksaja Is Nothing Then
            txtMaSähköposti.Text = ""
        Else
            txtMaSähköposti.Text = maksaja("Sähköpostiosoite").ToString
        End If
    End Sub

    Private Sub EsikatseluToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsikatseluToolStripMenuItem.Click
        Form1.Show()
    End Sub

    Private Sub LisätiedotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LisätiedotToolStripMenuItem.Click
        frmLisätiedot.Show()
    End Sub

    Private Sub SähköpostiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SähköpostiToolStripMenuItem.Click
        ' ShowDialog blocks this form until the mail dialog closes.
        frmMail.ShowDialog()
    End Sub

    Private Sub CSVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSVToolStripMenuItem.Click
        frmLaskutCSV.ShowDialog()
    End Sub

    Private Sub AsiakkaatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsiakkaatToolStripMenuItem.Click
        frmAsiakasRekisteri.Show()
    End Sub

    Private Sub KuljettajatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KuljettajatToolStripMenuItem.Click
        frmAsentajat.ShowDialog()
    End Sub
End Class
