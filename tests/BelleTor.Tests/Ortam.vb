Imports System.Data.SqlClient
Imports System.Diagnostics

''' <summary>
''' Starts the SQL Server stand-in with the shipped schema for the whole run, fills the program's
''' settings as its start does, and lets the tests act on the screens as a user would.
''' </summary>
<SetUpFixture>
Public Class Ortam
    Private Shared sunucu As Process
    Public Shared Kok As String

    <OneTimeSetUp>
    Public Sub Baslat()
        Kok = TestContext.CurrentContext.TestDirectory
        While Not File.Exists(Path.Combine(Kok, "BelleTor.sln"))
            Kok = Path.GetDirectoryName(Kok)
        End While
        Dim baglanti = New SqlConnectionStringBuilder(System.Configuration.ConfigurationManager.AppSettings("ConnectionString"))
        Dim psi As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --db ""{2}"" --script ""{3}""",
            Path.Combine(Kok, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"), baglanti.DataSource.Split(","c)(1),
            Path.Combine(Path.GetTempPath(), "belletor-test.db"), Path.Combine(Kok, "src", "Schema.sql"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        sunucu = Process.Start(psi)
        Dim satir = sunucu.StandardOutput.ReadLine()
        If satir Is Nothing OrElse Not satir.StartsWith("listening") Then Throw New Exception("SQL Server stand-in did not start: " & satir)
        BelleTor.Program.Ayarla()
    End Sub

    <OneTimeTearDown>
    Public Sub Bitir()
        If sunucu IsNot Nothing AndAlso Not sunucu.HasExited Then sunucu.Kill()
    End Sub

    ''' <summary>Runs statements against the stand-in; @P0, @P1 ... take the given values.</summary>
    Public Shared Sub Sql(ByVal metin As String, ParamArray degerler As Object())
        Using baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString),
              komut As New SqlCommand(metin, baglan)
            For i = 0 To degerler.Length - 1
                komut.Parameters.AddWithValue("@P" & i, degerler(i))
            Next
            baglan.Open()
            komut.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Sub Bosalt()
        Sql("DELETE FROM CSNFIS; DELETE FROM CSNHAR; DELETE FROM CSNKART; DELETE FROM CSNPOZTIP; DELETE FROM CSNFISTIP")
    End Sub

    ''' <summary>Lets the open forms handle their pending messages.</summary>
    Public Shared Sub Bekle(Optional ByVal ms As Integer = 200)
        Dim bitis = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < bitis
    End Sub

    ''' <summary>
    ''' Answers the next modal window titled baslik, as a user would: presses its button captioned
    ''' dugme (after hazirla has filled it in). Returns the list that receives each answered title.
    ''' </summary>
    Public Shared Function Cevapla(ByVal baslik As String, ByVal dugme As String, Optional ByVal hazirla As Action(Of Form) = Nothing) As List(Of String)
        Dim cevaplanan As New List(Of String)
        Dim zamanlayici As New Timer With {.Interval = 100}
        AddHandler zamanlayici.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.Text <> baslik OrElse Not f.Visible Then Continue For
                    Dim d = Dugmeler(f).FirstOrDefault(Function(b) b.Text.Replace("&", "") = dugme)
                    If d Is Nothing Then Continue For
                    zamanlayici.Stop()
                    If hazirla IsNot Nothing Then hazirla(f)
                    cevaplanan.Add(baslik)
                    d.PerformClick()
                    Return
                Next
            End Sub
        zamanlayici.Start()
        Return cevaplanan
    End Function

    Public Shared Function Dugmeler(ByVal kap As Control) As IEnumerable(Of Button)
        Return kap.Controls.Cast(Of Control).SelectMany(Function(c) If(TypeOf c Is Button, {DirectCast(c, Button)}, Dugmeler(c)))
    End Function
End Class
