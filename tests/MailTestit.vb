''' <summary>
''' Sends an invoice mail to the local SmtpKuuntelija and checks the sender, the payer as recipient,
''' the subject and the attachment. It also checks that an empty recipient brings up a warning and
''' sends nothing.
''' </summary>
Public Class MailTestit
    Inherits Testi

    <Fact>
    Public Sub LaskuLähetetäänMaksajalleLiitteineen()
        ' A file under this name in the program folder is expected to appear in the message as the
        ' attachment.
        File.WriteAllText(Path.Combine(Kansio, "Lasku_liite.pdf"), "%PDF-1.4")
        Pää.Show()
        Using palvelin As New SmtpKuuntelija
            Vastaa(Sub() Pää.SähköpostiToolStripMenuItem.PerformClick(),
                ("Lähetä sähköposti", Sub(f) DirectCast(f, WelneVan.frmMail).OK_Button.PerformClick()))
            Dim viesti As String = palvelin.Viestit.Single()
            Assert.Contains("MAIL FROM:<laskutus@welnevan.fi>", viesti)
            ' The recipient is the payer of the invoice selected when the main window opened.
            Assert.Contains("RCPT TO:<virtanen@example.com>", viesti)
            Assert.Contains("Subject: Lasku", viesti)
            Assert.Contains("Lasku_liite.pdf", viesti)
        End Using
    End Sub

    <Fact>
    Public Sub PuuttuvaVastaanottajaVaroittaaEikäLähetä()
        Pää.Show()
        Using palvelin As New SmtpKuuntelija
            Dim nähdyt = Vastaa(Sub() Pää.SähköpostiToolStripMenuItem.PerformClick(),
                ("Lähetä sähköposti", Sub(f)
                                          Dim mail = DirectCast(f, WelneVan.frmMail)
                                          mail.txtTo.Text = ""
                                          mail.OK_Button.PerformClick()
                                          ' Cancel runs only after the warning dialog is closed by
                                          ' the second handler.
                                          mail.Cancel_Button.PerformClick()
                                      End Sub),
                ("Varoitus", Sub(f) f.Close()))
            Assert.Equal({"Lähetä sähköposti", "Varoitus"}, nähdyt)
            Assert.Empty(palvelin.Viestit)
        End Using
    End Sub
End Class
