Imports DevExpress.XtraEditors
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums.Design

''' <summary>
''' Previews and prints the records of a module in one plain layout, a block per record of
''' "caption: value" lines: for the card module the CSNKART card whose CSKPORTFOYNO is kod1; with
''' a table, each of its rows headed by its key field's value.
''' </summary>
Public Class FrmListDizaynTip
    Inherits XtraForm

    Public ReadOnly Satirlar As New List(Of String)
    Private ReadOnly Belge As New Printing.PrintDocument
    ' The preview is drawn by the same routine as the printed pages, so it needs no printer.
    Private ReadOnly Onizleme As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
    Private ReadOnly Kagit As New Panel With {.Location = New Point(10, 10), .BackColor = Color.White}
    Private WithEvents btnYazdir As New SimpleButton With {.Text = "Yazdır", .Dock = DockStyle.Bottom}
    Private ReadOnly Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
    Private siradaki As Integer

    Public Sub New(ByVal modul As Moduller, ByVal kod1 As String, ByVal kod2 As String, ByVal kod3 As String)
        Me.New(modul, kod1, kod2, kod3, Nothing, Nothing)
    End Sub

    Public Sub New(ByVal modul As Moduller, ByVal kod1 As String, ByVal kod2 As String, ByVal kod3 As String, ByVal table As DataTable, ByVal keyField As String)
        Text = "Yazdır"
        ClientSize = New Size(870, 800)
        Try
            If table Is Nothing AndAlso modul = Moduller.ÇekSenetKartı Then
                table = Kart(kod1)
                keyField = "CSKPORTFOYNO"
            End If
            If table IsNot Nothing Then
                For Each satir As DataRow In table.Rows
                    If keyField IsNot Nothing Then Satirlar.Add(satir(keyField).ToString())
                    For Each kolon As DataColumn In table.Columns
                        Satirlar.Add(kolon.ColumnName & ": " & satir(kolon).ToString())
                    Next
                    Satirlar.Add(String.Empty)
                Next
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
        AddHandler Belge.BeginPrint, Sub() siradaki = 0
        AddHandler Belge.PrintPage, AddressOf Sayfa
        Kagit.Size = New Size(827, Math.Max(1169, Satirlar.Count * Font.Height + 100))
        AddHandler Kagit.Paint, Sub(s, e) Yaz(e.Graphics, New Rectangle(50, 50, 727, Kagit.Height - 100), 0)
        Onizleme.Controls.Add(Kagit)
        Controls.AddRange({Onizleme, btnYazdir})
    End Sub

    Private Shared Function Kart(ByVal portfoyNo As String) As DataTable
        Using baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString),
              komut As New SqlClient.SqlCommand("SELECT * FROM " & Islemler.SirketName & "..CSNKART WHERE CSKPORTFOYNO=@NO", baglan),
              da As New SqlClient.SqlDataAdapter(komut)
            komut.Parameters.AddWithValue("@NO", portfoyNo)
            Dim tablo As New DataTable
            da.Fill(tablo)
            Return tablo
        End Using
    End Function

    Private Sub Sayfa(sender As Object, e As Printing.PrintPageEventArgs)
        siradaki = Yaz(e.Graphics, e.MarginBounds, siradaki)
        e.HasMorePages = siradaki < Satirlar.Count
    End Sub

    ''' <summary>Writes the lines from ilk on while they fit in alan; returns the first one left.</summary>
    Private Function Yaz(ByVal g As Graphics, ByVal alan As Rectangle, ByVal ilk As Integer) As Integer
        Dim y As Single = alan.Top
        While ilk < Satirlar.Count AndAlso y + Font.Height <= alan.Bottom
            g.DrawString(Satirlar(ilk), Font, Brushes.Black, alan.Left, y)
            y += Font.Height
            ilk += 1
        End While
        Return ilk
    End Function

    Private Sub btnYazdir_Click(sender As Object, e As EventArgs) Handles btnYazdir.Click
        Try
            Using dlg As New PrintDialog With {.Document = Belge}
                If dlg.ShowDialog(Me) = DialogResult.OK Then Belge.Print()
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
