' Exports finished invoices for a chosen year and month to a CSV file, then opens a mail dialog.
' On load, the form preselects the previous calendar month. The OK handler queries the database
' with that year and month, asks for a save path and writes the rows. It then stores month, year
' and path in CSVkuu, CSVvuosi and CSVpolku, closes itself and shows frmMailCSV. Any exception,
' including non-numeric year or month text, ends in a message box.
Imports System.Data.OleDb

Public Class frmLaskutCSV

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Dim OleCmd As OleDbCommand
            Dim OleDta As OleDbDataAdapter
            Dim OleDs As DataSet
            Dim OleCnn As OleDbConnection
            Dim savedlg As New SaveFileDialog
            Dim polku As String
            Dim sql1 As String
            OleCnn = New OleDbConnection(My.Settings.WelneVanConnectionString)

            ' Joins tblAsiakkaat twice, once on OmRivi for the orderer and once, aliased, on
            ' MaRivi for the payer, keeping only rows with Valmis = -1.
            sql1 = "SELECT     tblLaskut.Laskunpvm, tblAsiakkaat.AsiakkaanNimi AS Tilaaja,            " & _
                                    "tblAsiakkaat_1.AsiakkaanNimi AS Maksaja, tblLaskut.ALV_eur AS Alv,             " & _
                                    "tblLaskut.Yhteensä_eur AS Yhteensa, tblLaskut.Viitenumero, tblLaskut.Eräpvm AS Erapvm, " & _
                                    "tblLaskut.Laskunumero, tblLaskut.Maksutapa  " & _
                                    "FROM tblAsiakkaat AS tblAsiakkaat_1 INNER JOIN (tblLaskut INNER JOIN " & _
                                    "tblAsiakkaat ON tblLaskut.OmRivi = tblAsiakkaat.Rivi) ON tblAsiakkaat_1.Rivi = " & _
                                    "tblLaskut.MaRivi " & _
                                    "WHERE     (tblLaskut.Valmis = -1) AND year(tblLaskut.Laskunpvm)=? AND month(tblLaskut.Laskunpvm)=?"

            OleCmd = New OleDb.OleDbCommand
            OleCmd.CommandType = CommandType.Text
            OleCmd.CommandTimeout = 600
            OleCmd.CommandText = sql1
            OleCmd.Connection = OleCnn
            ' The query's '?' placeholders are filled by position, so year must be added before
            ' month whatever the names; CInt throws on non-numeric text.
            OleCmd.Parameters.AddWithValue("@vuosi", CInt(txtVuosi.Text))
            OleCmd.Parameters.AddWithValue("@kuukausi", CInt(cboKuukausi.Text))

            OleDta = New OleDb.OleDbDataAdapter
            OleDta.SelectCommand = OleCmd

            OleCnn.Open()
            ' The Finally closes the connection even when Fill fails.
            Try
                OleDs = New DataSet
                OleDta.Fill(OleDs, "Result")
            Finally
                OleCnn.Close()
            End Try

            savedlg.Title = "Tallenna CSV-tiedosto"
            savedlg.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            savedlg.FileName = "Laskut_" & txtVuosi.Text & cboKuukausi.Text & ".csv"
            ' Cancelling discards the fetched rows, writes nothing and leaves this form open.
            If savedlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            polku = savedlg.FileName

            ExportToCSV.DataTable2CSV(OleDs.Tables("Result"), polku)
            ' Set only after the file has been written.
            CSVkuu = cboKuukausi.Text
            CSVvuosi = txtVuosi.Text
            CSVpolku = polku
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
            frmMailCSV.ShowDialog()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_VieLaskuCSV")
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmLaskutCSV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' January wraps to December of the previous year; month 5 gives "4" and the current year.
        If Date.Now.Month = 1 Then
            cboKuukausi.Text = "12"
            txtVuosi.Text = (Date.Now.Year - 1).ToString
        Else
            cboKuukausi.Text = (Date.Now.Month - 1).ToString
            txtVuosi.Text = Date.Now.Year.ToString
        End If
        ' Offsets the form from frmMDIpää's position.
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60
    End Sub
End Class
