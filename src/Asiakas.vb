Module Asiakas

    ' Valitun laskun maksajan Rivi (tblAsiakkaat)
    Public MaNro As Integer

End Module
