Public Class frmAsentajat

    Private Sub TblAsentajatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblAsentajatBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the cell still being edited into the row; without them Update
        ' misses that last change.
        Me.Validate()
        Me.TblAsentajatBindingSource.EndEdit()
        Me.TblAsentajatTableAdapter.Update(Me.WelneVan2DataSet.tblAsentajat)

    End Sub

    Private Sub TblAsentajatBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblAsentajatBindingSource.ListChanged
        PudotaToinenRivi(Me.TblAsentajatDataGridView, Me.TblAsentajatBindingSource, e)
    End Sub

    Private Sub frmAsentajat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the grid shows rows filled after it is bound only once it is bound again.
        ' Mono's grid stores blank rows from its own new row, or fails on it: rows are added with Add new.
        Me.TblAsentajatDataGridView.AllowUserToAddRows = False
        Me.TblAsentajatDataGridView.DataSource = Nothing
        Me.TblAsentajatTableAdapter.Fill(Me.WelneVan2DataSet.tblAsentajat)
        Me.TblAsentajatDataGridView.DataSource = Me.TblAsentajatBindingSource
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60

    End Sub

    Private Sub btnTunnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTunnit.Click

        Try

            ' CurrentRow is Nothing when the grid has no rows; the exception is caught below.
            Dim nRivi As Integer = TblAsentajatDataGridView.CurrentRow.Index

            Asentaja = Convert.ToString(TblAsentajatDataGridView.Item(0, nRivi).Value)

            frmAsentajanTunnit.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnTunnit_Click")
        End Try

    End Sub

End Class
