Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Namespace Obredex.Editors
    Public Class Messages
        Private ReadOnly baslik As String

        Public Sub New(ByVal applicationName As String)
            baslik = applicationName
        End Sub

        Public Sub Hata(ByVal ex As Exception)
            XtraMessageBox.Show(ex.Message, baslik, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        Public Sub Mesaj(ByVal metin As String, ByVal hata As Boolean)
            XtraMessageBox.Show(metin, baslik, MessageBoxButtons.OK, If(hata, MessageBoxIcon.Error, MessageBoxIcon.Information))
        End Sub
    End Class

    ''' <summary>
    ''' Keeps a grid's columns (width, order, visibility) or a splitter's position per user and
    ''' form: restores what was saved under LayoutPath\user\form.object.txt and saves it again
    ''' when the form closes.
    ''' </summary>
    Public Class SaveRestore
        Private ReadOnly klasor As String

        Public Sub New(ByVal layoutPath As String, ByVal userCode As String)
            klasor = Path.Combine(layoutPath, userCode)
        End Sub

        Public Sub EventObject(ByVal obj As Object, ByVal formName As String)
            Dim view = TryCast(obj, GridView)
            Dim kontrol As Control = If(view Is Nothing, TryCast(obj, Control), view.GridControl)
            Dim dosya = Path.Combine(klasor, formName & "." & If(view Is Nothing, kontrol.Name, view.Name) & ".txt")
            Try
                If File.Exists(dosya) Then Yukle(obj, File.ReadAllLines(dosya))
            Catch ex As Exception
            End Try
            AddHandler kontrol.FindForm().FormClosing,
                Sub()
                    Try
                        Directory.CreateDirectory(klasor)
                        File.WriteAllLines(dosya, Oku(obj))
                    Catch ex As Exception
                    End Try
                End Sub
        End Sub

        Private Shared Function Oku(ByVal obj As Object) As String()
            Dim view = TryCast(obj, GridView)
            If view Is Nothing Then Return {CType(obj, SplitContainerControl).SplitterPosition.ToString()}
            Return view.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)() _
                .Select(Function(c) String.Join(vbTab, c.FieldName, c.Width, c.VisibleIndex, c.Visible)).ToArray()
        End Function

        Private Shared Sub Yukle(ByVal obj As Object, ByVal satirlar As String())
            Dim view = TryCast(obj, GridView)
            If view Is Nothing Then
                CType(obj, SplitContainerControl).SplitterPosition = CInt(satirlar(0))
                Return
            End If
            ' Visible columns are placed from the lowest saved index up, so each lands where it was.
            For Each alan In satirlar.Select(Function(s) s.Split(CChar(vbTab))).OrderBy(Function(a) CInt(a(2)))
                Dim kolon = view.Columns(alan(0))
                If kolon Is Nothing Then Continue For
                kolon.Width = CInt(alan(1))
                kolon.Visible = CBool(alan(3))
                If kolon.Visible Then kolon.VisibleIndex = CInt(alan(2))
            Next
        End Sub
    End Class
End Namespace

Namespace Obredex.Views
    Public Class Grid
        Private ReadOnly view As GridView
        Private ReadOnly barManager As DevExpress.XtraBars.BarManager

        Public Sub New(ByVal view As GridView)
            Me.view = view
        End Sub

        Public Sub New(ByVal view As GridView, ByVal barManager As DevExpress.XtraBars.BarManager)
            Me.view = view
            Me.barManager = barManager
        End Sub

        ''' <summary>Sets the view up as a list: indicator width for the row numbers, no in-place editing when sadeceOkunur.</summary>
        Public Sub ListeAyar(ByVal indicatorWidth As Integer, ByVal sadeceOkunur As Boolean)
            view.IndicatorWidth = indicatorWidth
            view.OptionsBehavior.Editable = Not sadeceOkunur
            view.OptionsBehavior.ReadOnly = sadeceOkunur
        End Sub

        ''' <summary>
        ''' The rows the user selected (ticked rows, else the focused row) with the view's visible
        ''' columns, or all its columns when visibleOnly is False; columns are named by FieldName.
        ''' </summary>
        Public Function SeciliSutunlariGetir(ByVal visibleOnly As Boolean) As DataTable
            Dim kolonlar = If(visibleOnly, view.VisibleColumns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)(),
                              view.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)()).ToList()
            Dim tablo As New DataTable
            For Each kolon In kolonlar
                tablo.Columns.Add(kolon.FieldName, GetType(Object))
            Next
            Dim satirlar = view.GetSelectedRows()
            If satirlar.Length = 0 AndAlso view.FocusedRowHandle >= 0 Then satirlar = {view.FocusedRowHandle}
            For Each satir In satirlar
                tablo.Rows.Add(kolonlar.Select(Function(k) view.GetRowCellValue(satir, k)).ToArray())
            Next
            Return tablo
        End Function
    End Class
End Namespace

Namespace Obredex.Yetki
    ''' <summary>The user's authority checks; the screens only create it.</summary>
    Public Class Controls
        Private ReadOnly yetkiKod As String
        Private ReadOnly komut As SqlClient.SqlCommand

        Public Sub New(ByVal authorityCode As String, ByVal command As SqlClient.SqlCommand)
            yetkiKod = authorityCode
            komut = command
        End Sub
    End Class
End Namespace

Namespace Obredex.Enums.Design
    Public Enum Moduller
        ÇekSenetFişi = 5000
        ÇekSenetKartı = 5001
    End Enum
End Namespace
