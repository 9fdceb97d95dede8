Public Class frmAsiakasRekisteri

    Private Sub frmAsiakasRekisteri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the grid shows rows filled after it is bound only once it is bound again.
        ' Mono's grid stores blank rows from its own new row, or fails on it: rows are added with Add new.
        Me.TblAsiakkaatDataGridView.AllowUserToAddRows = False
        Me.TblAsiakkaatDataGridView.DataSource = Nothing
        Me.TblAsiakkaatTableAdapter.Fill(Me.DataSet1.tblAsiakkaat)
        Me.TblAsiakkaatDataGridView.DataSource = Me.TblAsiakkaatBindingSource
        ' Opens 40 px right and 60 px below that form.
        Me.Left = My.Forms.frmMDIpää.Left + 40
        Me.Top = My.Forms.frmMDIpää.Top + 60

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        Me.Validate()
        ' Without EndEdit, the row still being edited is left out of Update.
        Me.TblAsiakkaatBindingSource.EndEdit()
        Me.TblAsiakkaatTableAdapter.Update(Me.DataSet1.tblAsiakkaat)

    End Sub

    Private Sub TblAsiakkaatBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblAsiakkaatBindingSource.ListChanged
        PudotaToinenRivi(Me.TblAsiakkaatDataGridView, Me.TblAsiakkaatBindingSource, e)
    End Sub
End Class
