Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts from a fresh WelneVan.db beside WelneVan.exe, made from WelneVan.sql, and ends
' with every form closed.
Public MustInherit Class Testi
    Implements IDisposable

    ''' <summary>
    ''' This is the folder of the program's assembly. The OleDb stub resolves its Data Source
    ''' against the same folder, so the program and the tests share one file.
    ''' </summary>
    Protected Shared ReadOnly Kansio As String = Path.GetDirectoryName(GetType(WelneVan.DataSet1).Assembly.Location)
    Private Shared ReadOnly Tietokanta As String = Path.Combine(Kansio, "WelneVan.db")

    Protected Sub New()
        ' Deleting the old file makes SQLite create an empty one, which the seed script then
        ' fills. File.Delete does not throw when the file is missing.
        File.Delete(Tietokanta)
        Aja(File.ReadAllText(Path.Combine(Kansio, "WelneVan.sql")))
    End Sub

    Protected Shared ReadOnly Property Pää() As WelneVan.frmMDIpää
        Get
            ' The default form instance persists across tests until it is disposed. After Dispose
            ' closes all forms, the next access gives a fresh instance.
            Return Global.WelneVan.My.MyProject.Forms.frmMDIpää
        End Get
    End Property

    Protected Shared Sub Aja(ByVal sql As String)
        Using yhteys As New SqliteConnection("Data Source=" & Tietokanta), komento As New SqliteCommand(sql, yhteys)
            yhteys.Open()
            komento.ExecuteNonQuery()
        End Using
    End Sub

    ' The query's rows, their fields joined with "|", the rows with ",".
    Protected Shared Function Rivit(ByVal sql As String) As String
        Dim tulos As New List(Of String)
        Using yhteys As New SqliteConnection("Data Source=" & Tietokanta), komento As New SqliteCommand(sql, yhteys)
            yhteys.Open()
            Using lukija = komento.ExecuteReader()
                While lukija.Read()
                    ' DBNull gives an empty field, so a customer with no address yields "4|Uusi
                    ' Asiakas|".
                    tulos.Add(String.Join("|", Enumerable.Range(0, lukija.FieldCount).Select(Function(i) lukija(i).ToString())))
                End While
            End Using
        End Using
        Return String.Join(",", tulos)
    End Function

    ' Runs the action while a timer answers each modal dialog it opens: the handler of the
    ' dialog's caption runs once for it. Gives the captions seen, in order.
    Protected Shared Function Vastaa(ByVal toiminto As Action, ByVal ParamArray vastaukset() As (Otsikko As String, Vastaus As Action(Of Form))) As List(Of String)
        ' After the 30-second deadline, each tick closes every open form, so a dialog that no
        ' handler answers cannot hang the test.
        Dim nähdyt As New List(Of String), käsitellyt As New HashSet(Of Form), raja As Date = Date.Now.AddSeconds(30)
        Dim ajastin As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler ajastin.Tick, Sub()
                                     For Each lomake As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If Date.Now > raja Then lomake.Close() : Continue For
                                         ' HashSet.Add returns False for a form already handled,
                                         ' so each dialog is answered once. Hidden and modeless
                                         ' forms are not recorded.
                                         If Not lomake.Visible OrElse Not lomake.Modal OrElse Not käsitellyt.Add(lomake) Then Continue For
                                         nähdyt.Add(lomake.Text)
                                         ' A caption with no handler is recorded but left open.
                                         ' Every handler that matches the caption runs.
                                         For Each v In vastaukset.Where(Function(x) x.Otsikko = lomake.Text)
                                             Dim f As Form = lomake
                                             ' BeginInvoke runs the handler after the tick
                                             ' returns, on the dialog's own message loop, so a
                                             ' handler that opens another modal dialog does not
                                             ' block the timer.
                                             lomake.BeginInvoke(Sub() v.Vastaus(f))
                                         Next
                                     Next
                                 End Sub
        ajastin.Start()
        Try
            ' The action blocks while its modal dialogs are shown. The timer keeps ticking because
            ' those dialogs run their own message loops.
            toiminto()
        Finally
            ajastin.Dispose()
        End Try
        Return nähdyt
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first, because disposing a form removes it from OpenForms.
        For Each lomake As Form In Application.OpenForms.Cast(Of Form).ToList()
            lomake.Dispose()
        Next
    End Sub
End Class
