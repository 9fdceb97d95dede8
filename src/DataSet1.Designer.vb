Imports System.Data.OleDb

' DataSet1 builds its tables, with their keys, from the embedded DataSet1.xsd.
Partial Public Class DataSet1
    Inherits DataSet

    Public Sub New()
        Me.ReadXmlSchema(GetType(DataSet1).Assembly.GetManifestResourceStream("WelneVan.DataSet1.xsd"))
    End Sub

    Public ReadOnly Property tblYritys() As DataTable
        Get
            Return Me.Tables("tblYritys")
        End Get
    End Property

    Public ReadOnly Property tblLaskut() As DataTable
        Get
            Return Me.Tables("tblLaskut")
        End Get
    End Property

    Public ReadOnly Property tblTyöerittely() As DataTable
        Get
            Return Me.Tables("tblTyöerittely")
        End Get
    End Property

    Public ReadOnly Property tblAsiakkaat() As DataTable
        Get
            Return Me.Tables("tblAsiakkaat")
        End Get
    End Property

    Public ReadOnly Property tblAsentajat() As DataTable
        Get
            Return Me.Tables("tblAsentajat")
        End Get
    End Property

    Public ReadOnly Property tblLaskunAutot() As DataTable
        Get
            Return Me.Tables("tblLaskunAutot")
        End Get
    End Property

    Public ReadOnly Property AsentajanTunnit() As DataTable
        Get
            Return Me.Tables("AsentajanTunnit")
        End Get
    End Property
End Class

Namespace DataSet1TableAdapters

    ' What the table adapters share: the connection, filling with positional ? parameters, and
    ' saving through OleDbCommandBuilder.
    Public MustInherit Class TableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean

        Protected Function Täytä(ByVal table As DataTable, ByVal sql As String, ByVal ParamArray arvot() As Object) As Integer
            Dim OleDta As OleDbDataAdapter = Sovitin(sql)
            For Each arvo As Object In arvot
                OleDta.SelectCommand.Parameters.AddWithValue("?", arvo)
            Next
            If Me.ClearBeforeFill Then table.Clear()
            Return OleDta.Fill(table)
        End Function

        Protected Function Tallenna(ByVal table As DataTable, ByVal sql As String) As Integer
            Dim OleDta As OleDbDataAdapter = Sovitin(sql)
            Dim builder As New OleDbCommandBuilder(OleDta)
            ' The database numbers a new row; without that number in the row, changing or deleting
            ' the row before the next Fill finds nothing to change.
            AddHandler OleDta.RowUpdated, Sub(sender, e)
                                              If e.StatementType = StatementType.Insert AndAlso table.PrimaryKey(0).AutoIncrement Then
                                                  Dim OleCmd As New OleDbCommand
                                                  OleCmd.CommandText = "SELECT @@IDENTITY"
                                                  OleCmd.Connection = OleDta.SelectCommand.Connection
                                                  e.Row(table.PrimaryKey(0)) = OleCmd.ExecuteScalar()
                                              End If
                                          End Sub
            Return OleDta.Update(table)
        End Function

        Private Function Sovitin(ByVal sql As String) As OleDbDataAdapter
            Dim OleCmd As New OleDbCommand
            OleCmd.CommandText = sql
            OleCmd.Connection = New OleDbConnection(My.Settings.WelneVanConnectionString)
            Dim OleDta As New OleDbDataAdapter
            OleDta.SelectCommand = OleCmd
            Return OleDta
        End Function
    End Class

    Public Class tblYritysTableAdapter
        Inherits TableAdapter

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Täytä(dataTable, "SELECT Nimi, Osoite, Postinumero, Postitoimipaikka, Puhelin, Ytunnus, Tilinumero, Sähköposti, SMTP FROM tblYritys")
        End Function
    End Class

    Public Class tblLaskutTableAdapter
        Inherits TableAdapter

        Private Const Kysely As String = "SELECT Rivi, Laskunumero, Laskunpvm, Eräpvm, OmRivi, MaRivi, Viitenumero, Maksutapa, ALV_eur, Yhteensä_eur, Valmis, Lisätiedot FROM tblLaskut"

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Täytä(dataTable, Kysely)
        End Function

        Public Function FillByLaskurivi(ByVal dataTable As DataTable, ByVal Laskurivi As Integer) As Integer
            Return Täytä(dataTable, Kysely & " WHERE Rivi = ?", Laskurivi)
        End Function
    End Class

    Public Class tblTyöerittelyTableAdapter
        Inherits TableAdapter

        Public Function FillByLaskurivi(ByVal dataTable As DataTable, ByVal Laskurivi As Integer) As Integer
            Return Täytä(dataTable, "SELECT Rivi, Laskurivi, Pvm, Asentaja, Selite, Tunnit, Hinta_eur FROM tblTyöerittely WHERE Laskurivi = ?", Laskurivi)
        End Function
    End Class

    Public Class tblLaskunAutotTableAdapter
        Inherits TableAdapter

        Public Function FillByLaskurivi(ByVal dataTable As DataTable, ByVal Laskurivi As Integer) As Integer
            Return Täytä(dataTable, "SELECT Rivi, Laskurivi, Rekisterinumero FROM tblLaskunAutot WHERE Laskurivi = ?", Laskurivi)
        End Function
    End Class

    Public Class tblAsiakkaatTableAdapter
        Inherits TableAdapter

        Private Const Kysely As String = "SELECT Rivi, AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus FROM tblAsiakkaat"

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Täytä(dataTable, Kysely)
        End Function

        Public Function FillByAsiakasnumero(ByVal dataTable As DataTable, ByVal Asiakasnumero As Integer) As Integer
            Return Täytä(dataTable, Kysely & " WHERE Rivi = ?", Asiakasnumero)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Tallenna(dataTable, Kysely)
        End Function
    End Class

    Public Class tblAsentajatTableAdapter
        Inherits TableAdapter

        Private Const Kysely As String = "SELECT Tunnus FROM tblAsentajat"

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Täytä(dataTable, Kysely)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Tallenna(dataTable, Kysely)
        End Function
    End Class

    Public Class AsentajanTunnitTableAdapter
        Inherits TableAdapter

        ' A driver's work rows, with their invoice's number and orderer's name.
        Public Function Fill(ByVal dataTable As DataTable, ByVal Asentaja As String) As Integer
            Return Täytä(dataTable, "SELECT tblTyöerittely.Pvm, tblLaskut.Laskunumero, tblAsiakkaat.AsiakkaanNimi, tblTyöerittely.Selite, tblTyöerittely.Tunnit " & _
                                    "FROM (tblTyöerittely INNER JOIN tblLaskut ON tblTyöerittely.Laskurivi = tblLaskut.Rivi) " & _
                                    "INNER JOIN tblAsiakkaat ON tblLaskut.OmRivi = tblAsiakkaat.Rivi " & _
                                    "WHERE tblTyöerittely.Asentaja = ?", Asentaja)
        End Function
    End Class
End Namespace
