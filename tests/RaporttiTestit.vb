''' <summary>
''' Opens the report forms and reads the ReportViewer text, which lists each data set's rows as
''' "Field: value" pairs joined by " | ". Each test then checks that only the chosen invoice's or
''' driver's rows appear and that other invoices' values are absent.
''' </summary>
Public Class RaporttiTestit
    Inherits Testi

    <Fact>
    Public Sub EsikatseluNäyttääValitunLaskunMaksajanJaTyörivit()
        Pää.Show()
        ' Index 1 is invoice 1002. The report must be limited to it and to its payer.
        Pää.cboLasku.SelectedIndex = 1
        Pää.EsikatseluToolStripMenuItem.PerformClick()
        Dim raportti As String = WelneVan.My.MyProject.Forms.Form1.ReportViewer1.Text
        Assert.Contains("Nimi: Welne Van Oy", raportti)
        Assert.Contains("Ytunnus: 1234567-8", raportti)
        Assert.Contains("AsiakkaanNimi: Muuttopalvelu Virtanen", raportti)
        ' The other customer's name must be absent, which shows that the customer data set is
        ' filtered to the payer.
        Assert.DoesNotContain("Rakennus Laine Oy", raportti)
        Assert.Contains("Laskunumero: 1002", raportti)
        Assert.Contains("Yhteensä_eur: 300", raportti)
        Assert.Contains("Selite: Tavarakuljetus", raportti)
        Assert.DoesNotContain("Muuttokuorma", raportti)
    End Sub

    <Fact>
    Public Sub LisätiedotNäyttääValitunLaskunTekstin()
        Pää.Show()
        Pää.cboLasku.SelectedIndex = 2
        Pää.LisätiedotToolStripMenuItem.PerformClick()
        Dim raportti As String = WelneVan.My.MyProject.Forms.frmLisätiedot.ReportViewer1.Text
        Assert.Contains("Laskunumero: 1003 | Lisätiedot: Kesken.", raportti)
        Assert.Contains("Rekisterinumero: VAN-202", raportti)
        Assert.DoesNotContain("Muutto", raportti)
        Assert.DoesNotContain("VAN-101", raportti)
    End Sub

    <Fact>
    Public Sub KuljettajanTyötunnitNäyttävätVainHänenRivinsä()
        Dim raportti As String = Nothing
        Pää.Show()
        Vastaa(Sub() Pää.KuljettajatToolStripMenuItem.PerformClick(),
            ("Kuljettajien ylläpito", Sub(f)
                                           Dim kuljettajat = DirectCast(f, WelneVan.frmAsentajat)
                                           ' This selects the second driver row before opening
                                           ' that driver's hours.
                                           kuljettajat.TblAsentajatDataGridView.CurrentCell = kuljettajat.TblAsentajatDataGridView(0, 1)
                                           kuljettajat.btnTunnit.PerformClick()
                                           ' The drivers dialog is closed only after the modal
                                           ' hours dialog has been answered and closed.
                                           kuljettajat.btnSulje.PerformClick()
                                       End Sub),
            ("Kuljettajan tunnit", Sub(f)
                                        raportti = DirectCast(f, WelneVan.frmAsentajanTunnit).ReportViewer1.Text
                                        f.Close()
                                    End Sub))
        ' Only rows of the chosen driver are listed, so another driver's name and that driver's
        ' job description are absent.
        Assert.Contains("Laskunumero: 1002 | AsiakkaanNimi: Rakennus Laine Oy | Selite: Tavarakuljetus", raportti)
        Assert.DoesNotContain("Matti", raportti)
        Assert.DoesNotContain("Muuttokuorma", raportti)
    End Sub

    <Fact>
    Public Sub TyötunnitIlmanKuljettajiaNäyttääLomakkeenViestin()
        ' With no drivers, Tunnit is expected to show a dialog captioned btnTunnit_Click instead
        ' of the report.
        Aja("DELETE FROM tblAsentajat")
        Pää.Show()
        Dim nähdyt = Vastaa(Sub() Pää.KuljettajatToolStripMenuItem.PerformClick(),
            ("Kuljettajien ylläpito", Sub(f)
                                           DirectCast(f, WelneVan.frmAsentajat).btnTunnit.PerformClick()
                                           DirectCast(f, WelneVan.frmAsentajat).btnSulje.PerformClick()
                                       End Sub),
            ("btnTunnit_Click", Sub(f) f.Close()))
        Assert.Equal({"Kuljettajien ylläpito", "btnTunnit_Click"}, nähdyt)
    End Sub
End Class
