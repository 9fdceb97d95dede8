Module Lasku

    ' Valitun laskun Rivi (tblLaskut)
    Public LaskuRivi As Integer

End Module
