''' <summary>
''' Checks that opening the main window reads the company's mail settings into the shared fields,
''' and that choosing the third invoice sets its row, its payer's row and the payer's address.
''' </summary>
Public Class AlkuTestit
    Inherits Testi

    <Fact>
    Public Sub PääikkunaLukeePerustiedotJaValittuLaskuAsettaaMaksajan()
        Aja("UPDATE tblYritys SET SMTP = 'smtp.testi', Sähköposti = 'lahettaja@testi.fi'")
        Pää.Show()
        Assert.Equal("smtp.testi", SMTP)
        Assert.Equal("lahettaja@testi.fi", Sähköposti)
        Assert.Equal(3, Pää.cboLasku.Items.Count)

        Pää.cboLasku.SelectedIndex = 2
        Assert.Equal(3, LaskuRivi)
        Assert.Equal(2, MaNro)
        Assert.Equal("laine@example.com", Pää.txtMaSähköposti.Text)
    End Sub
End Class
