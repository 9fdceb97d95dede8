Module Yleiset

    Public Asentaja As String
    Public CSVkuu As String
    Public CSVvuosi As String
    Public CSVpolku As String
    Public SMTP As String
    Public Sähköposti As String
    Public Datapolku As String

    ' Mono's grid adds a second, blank row when a new row of its list is committed; binding the grid
    ' again, once the commit is done, drops that row.
    Public Sub PudotaToinenRivi(ByVal taulukko As DataGridView, ByVal lista As BindingSource, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso taulukko.RowCount > lista.Count Then
            taulukko.BeginInvoke(New MethodInvoker(Sub()
                                                        Dim solu = taulukko.CurrentCellAddress
                                                        taulukko.DataSource = Nothing
                                                        taulukko.DataSource = lista
                                                        If solu.Y >= 0 AndAlso solu.Y < taulukko.RowCount Then taulukko.CurrentCell = taulukko(solu.X, solu.Y)
                                                    End Sub))
        End If
    End Sub

End Module
