Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon

''' <summary>
''' Exports a grid view as shown: its visible columns (captions as the header) and its rows in
''' display order, as displayed, to a CSV file the user names (UTF-8 with BOM).
''' </summary>
Public Class FrmExport
    Inherits XtraForm

    Private ReadOnly view As GridView
    Private ReadOnly DosyaEdit As New ButtonEdit With {.Location = New Point(12, 12), .Width = 400}
    Private WithEvents btnDisaVer As New SimpleButton With {.Text = "Dışa Ver", .Location = New Point(256, 44)}
    Private WithEvents btnKapat As New SimpleButton With {.Text = "Kapat", .Location = New Point(337, 44)}
    ''' <summary>
    ''' Messages reads ApplicationName when the form is built, so Program.Ayarla must already have
    ''' run for the message boxes to carry the program's title.
    ''' </summary>
    Private ReadOnly Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)

    Public Sub New(ByVal view As GridView, ByVal title As String)
        Me.view = view
        Text = title
        ClientSize = New Size(424, 80)
        StartPosition = FormStartPosition.CenterParent
        DosyaEdit.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search))
        ' The default name is the title with each character that is not allowed in file names
        ' replaced by an underscore, so the title "Çek/Senet" becomes Çek_Senet.csv in My
        ' Documents.
        DosyaEdit.Text = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), String.Join("_", title.Split(Path.GetInvalidFileNameChars())) & ".csv")
        AddHandler DosyaEdit.ButtonClick, AddressOf DosyaSec
        Controls.AddRange({DosyaEdit, btnDisaVer, btnKapat})
    End Sub

    Private Sub DosyaSec(sender As Object, e As EventArgs)
        ' Only the file name is passed to the dialog. No InitialDirectory is set, so the dialog
        ' chooses its own starting folder.
        Using dlg As New SaveFileDialog With {.FileName = Path.GetFileName(DosyaEdit.Text), .Filter = "CSV (*.csv)|*.csv"}
            If dlg.ShowDialog(Me) = DialogResult.OK Then DosyaEdit.Text = dlg.FileName
        End Using
    End Sub

    Private Sub btnDisaVer_Click(sender As Object, e As EventArgs) Handles btnDisaVer.Click
        Try
            Dim kolonlar = view.VisibleColumns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().ToList()
            ' The first line holds the column captions. Every field, whether header or cell, goes
            ' through Alan and is separated from the next by a semicolon.
            Dim satirlar As New List(Of String) From {String.Join(";", kolonlar.Select(Function(k) Alan(k.Caption)))}
            For satir = 0 To view.RowCount - 1
                Dim h = satir
                satirlar.Add(String.Join(";", kolonlar.Select(Function(k) Alan(view.GetRowCellDisplayText(h, k)))))
            Next
            ' UTF8Encoding(True) writes a byte order mark, and an existing file is overwritten.
            ' Any failure, such as a bad path or a locked file, goes to the Catch and leaves the
            ' form open.
            File.WriteAllLines(DosyaEdit.Text, satirlar, New System.Text.UTF8Encoding(True))
            Msg.Mesaj(DosyaEdit.Text & " dosyasına yazıldı.", False)
            Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnKapat_Click(sender As Object, e As EventArgs) Handles btnKapat.Click
        Close()
    End Sub

    Private Shared Function Alan(ByVal deger As String) As String
        If deger Is Nothing Then Return String.Empty
        ' Only a value that holds a semicolon, quote, CR or LF is quoted, and its inner quotes are
        ' doubled: 5;"A" becomes "5;""A""".
        If deger.IndexOfAny({";"c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return deger
        Return """" & deger.Replace("""", """""") & """"
    End Function
End Class
