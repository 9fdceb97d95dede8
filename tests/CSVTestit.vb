''' <summary>
''' Drives the monthly CSV export through Vastaa, answering each modal dialog by its caption. The
''' first test exports last month's finished invoices, saves them through the file dialog and mails
''' the file to a local SmtpKuuntelija. The second test gives a year that is not a number and
''' expects an error dialog, with the export dialog closed afterwards.
''' </summary>
Public Class CSVTestit
    Inherits Testi

    <Fact>
    Public Sub KuukaudenValmiitLaskutViedäänJaLähetetäänSähköpostilla()
        ' The export dialog is expected to offer last month by default, which the check of
        ' kuukausi against this date confirms.
        Dim edellinen As Date = Date.Today.AddMonths(-1)
        ' An unfinished invoice of that month and a finished one of another month are left out.
        Aja("INSERT INTO tblLaskut (Laskunumero, Laskunpvm, OmRivi, MaRivi, Valmis) VALUES " &
            "(1004, date('now', 'start of month', '-1 month', '+9 days'), 1, 2, 0), (1005, date('now', 'start of month', '-2 months'), 1, 2, -1)")
        ' The payment term contains the CSV separator ';', so the exported field must come out
        ' quoted, as the last file assertion expects.
        Aja("UPDATE tblLaskut SET Maksutapa = '14 pv netto; 7 pv -2 %' WHERE Laskunumero = 1001")
        Dim polku As String = Path.Combine(Kansio, "kuukausi.csv")
        ' Removing an old file keeps a stale export from passing the reads below. File.Delete does
        ' not throw when the file is missing.
        File.Delete(polku)
        Dim kuukausi As String = Nothing
        Pää.Show()
        Using palvelin As New SmtpKuuntelija
            Dim nähdyt = Vastaa(Sub() Pää.CSVToolStripMenuItem.PerformClick(),
                ("Vie laskut tiedostoon", Sub(f)
                                               Dim csv = DirectCast(f, WelneVan.frmLaskutCSV)
                                               kuukausi = csv.cboKuukausi.Text & "/" & csv.txtVuosi.Text
                                               csv.OK_Button.PerformClick()
                                           End Sub),
                ("Tallenna CSV-tiedosto", Sub(f)
                                               ' The save dialog's file-name box is found as the
                                               ' combo box whose text ends in .csv, and it gets the
                                               ' full path.
                                               f.Controls.OfType(Of ComboBox).First(Function(c) c.Text.EndsWith(".csv")).Text = polku
                                               f.AcceptButton.PerformClick()
                                           End Sub),
                ("Lähetä sähköposti", Sub(f)
                                          Dim mail = DirectCast(f, WelneVan.frmMailCSV)
                                          ' The mail form for the summary starts with no
                                          ' recipient, so one must be typed before sending.
                                          Assert.Equal("", mail.txtTo.Text)
                                          mail.txtTo.Text = "kirjanpito@testi.fi"
                                          mail.OK_Button.PerformClick()
                                      End Sub))
            Assert.Equal({"Vie laskut tiedostoon", "Tallenna CSV-tiedosto", "Lähetä sähköposti"}, nähdyt)
            Assert.Equal(edellinen.Month & "/" & edellinen.Year, kuukausi)

            Dim rivit As String() = File.ReadAllLines(polku)
            Assert.Equal("Laskunpvm;Tilaaja;Maksaja;Alv;Yhteensa;Viitenumero;Erapvm;Laskunumero;Maksutapa", rivit(0))
            ' The file has the header plus two invoice rows. The unfinished invoice and the one
            ' from two months back are left out.
            Assert.Equal(3, rivit.Length)
            Assert.Contains(";Rakennus Laine Oy;Muuttopalvelu Virtanen;", rivit.Single(Function(r) r.Contains(";1002;")))
            Assert.Contains(rivit, Function(r) r.EndsWith(";1001;""14 pv netto; 7 pv -2 %"""))

            Dim viesti As String = palvelin.Viestit.Single()
            ' The sender comes from the company row of the seed script, since this test does not
            ' change tblYritys.
            Assert.Contains("MAIL FROM:<laskutus@welnevan.fi>", viesti)
            Assert.Contains("RCPT TO:<kirjanpito@testi.fi>", viesti)
            Assert.Contains("Subject: Laskut " & kuukausi, viesti)
            Assert.Contains("kuukausi.csv", viesti)
        End Using
    End Sub

    <Fact>
    Public Sub VuosiJokaEiOleLukuNäyttääVirheenEikäVieMitään()
        Pää.Show()
        Dim nähdyt = Vastaa(Sub() Pää.CSVToolStripMenuItem.PerformClick(),
            ("Vie laskut tiedostoon", Sub(f)
                                           Dim csv = DirectCast(f, WelneVan.frmLaskutCSV)
                                           csv.txtVuosi.Text = "vuosi"
                                           csv.OK_Button.PerformClick()
                                           ' OK opens the error dialog, which the second handler
                                           ' closes. Cancel then closes the export dialog, and the
                                           ' final assertion checks that it is hidden.
                                           csv.Cancel_Button.PerformClick()
                                       End Sub),
            ("Virhe_VieLaskuCSV", Sub(f) f.Close()))
        Assert.Equal({"Vie laskut tiedostoon", "Virhe_VieLaskuCSV"}, nähdyt)
        Assert.False(WelneVan.My.MyProject.Forms.frmLaskutCSV.Visible)
    End Sub
End Class
