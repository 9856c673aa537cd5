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
        Dim psi As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --script ""{2}""",
            Path.Combine(Kok, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"), baglanti.DataSource.Split(","c)(1),
            Path.Combine(Kok, "src", "Schema.sql"))) With {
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
    ''' Answers the next window titled baslik, as a user would: hazirla acts on it once, then its
    ''' button captioned dugme (if any) is pressed, again if the window was not ready for it, until
    ''' the window is gone, and no longer than sahip (if given) lives. Returns the list that receives
    ''' the answered title.
    ''' </summary>
    Public Shared Function Cevapla(ByVal baslik As String, ByVal dugme As String, Optional ByVal hazirla As Action(Of Form) = Nothing, Optional ByVal sahip As Form = Nothing) As List(Of String)
        Dim cevaplanan As New List(Of String)
        Dim mesgul = False
        Dim zamanlayici As New Timer With {.Interval = 100}
        AddHandler zamanlayici.Tick,
            Sub()
                If mesgul Then Return
                If sahip IsNot Nothing AndAlso sahip.IsDisposed Then zamanlayici.Dispose() : Return
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Text = baslik AndAlso o.Visible)
                If f Is Nothing Then
                    If cevaplanan.Count > 0 Then zamanlayici.Dispose()
                    Return
                End If
                Dim d = Dugmeler(f).FirstOrDefault(Function(b) b.Text.Replace("&", "") = dugme)
                If dugme IsNot Nothing AndAlso d Is Nothing Then Return
                mesgul = True
                If cevaplanan.Count = 0 Then
                    cevaplanan.Add(baslik)
                    If hazirla IsNot Nothing Then hazirla(f)
                End If
                If d IsNot Nothing Then d.PerformClick()
                mesgul = False
            End Sub
        zamanlayici.Start()
        Return cevaplanan
    End Function

    Public Shared Function Dugmeler(ByVal kap As Control) As IEnumerable(Of Button)
        Return Tumu(kap).OfType(Of Button)()
    End Function

    ''' <summary>Every control inside kap, at any depth.</summary>
    Public Shared Function Tumu(ByVal kap As Control) As List(Of Control)
        Dim liste As New List(Of Control)
        For Each c As Control In kap.Controls
            liste.Add(c)
            liste.AddRange(Tumu(c))
        Next
        Return liste
    End Function

    ''' <summary>The values of one field in the view's rows, in the order shown.</summary>
    Public Shared Function Kolon(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal alan As String) As String()
        Return Enumerable.Range(0, view.RowCount).Select(Function(i) Convert.ToString(view.GetRowCellValue(i, alan))).ToArray()
    End Function
    ''' <summary>Calls a control's protected On... method, as the user's mouse or key would raise it.</summary>
    Private Shared Sub Olay(ByVal kontrol As Control, ByVal ad As String, ByVal e As EventArgs)
        kontrol.GetType().GetMethod(ad, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(kontrol, {e})
    End Sub

    Public Shared Function Izgara(ByVal grid As DevExpress.XtraGrid.GridControl) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().Single()
    End Function

    Public Shared Sub CiftTikla(ByVal grid As DevExpress.XtraGrid.GridControl)
        Olay(Izgara(grid), "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>Presses a key in the grid, or in the editor's text box.</summary>
    Public Shared Sub TusBas(ByVal kontrol As Control, ByVal tus As Keys)
        Dim hedef = If(TypeOf kontrol Is DevExpress.XtraGrid.GridControl, Izgara(kontrol), Tumu(kontrol).OfType(Of TextBox)().First())
        Olay(hedef, "OnKeyDown", New KeyEventArgs(tus))
    End Sub

    ''' <summary>Ticks a row's box in a CheckBoxRowSelect grid.</summary>
    Public Shared Sub Isaretle(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal satir As Integer)
        Dim tablo = Izgara(view.GridControl)
        Olay(tablo, "OnCellClick", New DataGridViewCellEventArgs(tablo.Columns.OfType(Of DataGridViewCheckBoxColumn)().First().Index, satir))
    End Sub

    ''' <summary>The row headers' texts, as painted.</summary>
    Public Shared Function Gostergeler(ByVal grid As DevExpress.XtraGrid.GridControl) As String()
        Dim tablo = Izgara(grid)
        tablo.Refresh()
        Return tablo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.HeaderCell.Value)).ToArray()
    End Function
End Class
