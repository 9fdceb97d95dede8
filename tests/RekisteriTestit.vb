''' <summary>
''' Edits the customer and driver grids through their navigator buttons, saves, and compares the
''' database rows read back with Rivit.
''' </summary>
Public Class RekisteriTestit
    Inherits Testi

    <Fact>
    Public Sub AsiakkaidenLisäysMuutosJaPoistoTallentuvat()
        Aja("INSERT INTO tblAsiakkaat (AsiakkaanNimi) VALUES ('Poistettava Oy')")
        Pää.Show()
        Pää.AsiakkaatToolStripMenuItem.PerformClick()
        Dim rekisteri = WelneVan.My.MyProject.Forms.frmAsiakasRekisteri
        Dim taulukko As DataGridView = rekisteri.TblAsiakkaatDataGridView
        Assert.Equal("Muuttopalvelu Virtanen", taulukko(1, 0).Value)

        ' Row index 2 is the customer inserted at the start, so it is the one deleted.
        taulukko.CurrentCell = taulukko(1, 2)
        rekisteri.BindingNavigatorDeleteItem.PerformClick()
        rekisteri.BindingNavigatorAddNewItem.PerformClick()
        ' After the add, the new blank row takes index 2 of the grid.
        taulukko.CurrentCell = taulukko(1, 2)
        taulukko.CurrentCell.Value = "Uusi Asiakas"
        taulukko.CurrentCell = taulukko(7, 1)
        ' DoEvents lets messages queued while the new row is committed run before the next cell is
        ' edited.
        Application.DoEvents()
        taulukko.CurrentCell.Value = "uusi@laine.fi"
        rekisteri.SaveToolStripButton.PerformClick()

        Application.DoEvents()
        ' The grid shows the two seed customers and the new one. In the database the new customer
        ' gets Rivi 4 and has no e-mail address.
        Assert.Equal(3, taulukko.RowCount)
        Assert.Equal("1|Muuttopalvelu Virtanen|virtanen@example.com,2|Rakennus Laine Oy|uusi@laine.fi,4|Uusi Asiakas|",
                     Rivit("SELECT Rivi, AsiakkaanNimi, Sähköpostiosoite FROM tblAsiakkaat ORDER BY Rivi"))

        ' The customer just saved is deleted before the register is filled again.
        taulukko.CurrentCell = taulukko(1, 2)
        ' Deleting and saving again leaves only the two seed rows in the table.
        rekisteri.BindingNavigatorDeleteItem.PerformClick()
        rekisteri.SaveToolStripButton.PerformClick()
        Assert.Equal("1,2", Rivit("SELECT Rivi FROM tblAsiakkaat ORDER BY Rivi"))
    End Sub

    <Fact>
    Public Sub KuljettajanLisäysJaNimenMuutosTallentuvat()
        Pää.Show()
        Vastaa(Sub() Pää.KuljettajatToolStripMenuItem.PerformClick(),
            ("Kuljettajien ylläpito", Sub(f)
                                           Dim kuljettajat = DirectCast(f, WelneVan.frmAsentajat)
                                           Dim taulukko As DataGridView = kuljettajat.TblAsentajatDataGridView
                                           taulukko(0, 0).Value = "Matias"
                                           kuljettajat.BindingNavigatorAddNewItem.PerformClick()
                                           ' After the add, the new driver's row is index 2 of the
                                           ' grid.
                                           taulukko.CurrentCell = taulukko(0, 2)
                                           taulukko.CurrentCell.Value = "Jussi"
                                           kuljettajat.TblAsentajatBindingNavigatorSaveItem.PerformClick()
                                           kuljettajat.btnSulje.PerformClick()
                                       End Sub))
        ' The first driver has been renamed Matias, and the new driver Jussi has been saved beside
        ' Pekka.
        Assert.Equal("Jussi,Matias,Pekka", Rivit("SELECT Tunnus FROM tblAsentajat ORDER BY Tunnus"))
    End Sub
End Class
