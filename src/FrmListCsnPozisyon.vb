' Lists rows from the company database's CSNPOZTIP table, filtered by up to three type codes, and
' lets the user pick one. The constructors trim and store the filters, plus an optional ButtonEdit
' target. The Load handler builds a parameterized query from the non-empty filters and binds the
' result to the grid. Double-clicking a row stores its code and description in the public
' properties, copies the code into the target editor and closes with DialogResult.OK. Escape
' closes with Cancel.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Editors
Imports DevExpress.XtraEditors

Public Class FrmListCsnPozisyon

    ''' <summary>
    ''' An empty value means no filter. A Nothing from the caller becomes an empty string before
    ''' trimming, so it also disables that filter.
    ''' </summary>
    Private ReadOnly cstip As String
    Private ReadOnly fmtip As String
    Private ReadOnly gctip As String
    ''' <summary>
    ''' Nothing when the three-argument constructor is used, or when cbtn is not a ButtonEdit,
    ''' because TryCast returns Nothing.
    ''' </summary>
    Private hedefEditor As ButtonEdit

    ''' <summary>
    ''' These stay empty unless a row is picked, so a caller reading them after Cancel gets empty
    ''' strings.
    ''' </summary>
    Public Property SelectedPositionCode As String = String.Empty
    Public Property SelectedPositionDescription As String = String.Empty

    Private Msg As New Messages(ObredexCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' Opened only while the Load query runs and closed again in Finally.
    ''' </summary>
    Private Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)

    Public Sub New(ByVal ccstip As String, ByVal cfmtip As String, ByVal cgctip As String, ByVal cbtn As Object)
        Me.New(ccstip, cfmtip, cgctip)
        hedefEditor = TryCast(cbtn, ButtonEdit)
    End Sub

    Public Sub New(ByVal ccstip As String, ByVal cfmtip As String, ByVal cgctip As String)
        InitializeComponent()
        cstip = If(ccstip, String.Empty).Trim()
        fmtip = If(cfmtip, String.Empty).Trim()
        gctip = If(cgctip, String.Empty).Trim()
    End Sub

    Private Sub FrmListCsnPozisyon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Try
            ' Closing first keeps Open from failing if the connection was left open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            ' WHERE 1=1 lets each filter be appended as " AND ...". For example, gctip "A", empty
            ' cstip and fmtip "B" give "WHERE 1=1 AND CSNPOZGCTIP=@GCTIP AND CSNPOZMFTIP=@MFTIP
            ' ORDER BY CSNPOZKOD".
            Dim lswhere As String = "SELECT DISTINCT CSNPOZKOD, CSNPOZACIKLAMA, CSNPOZMUHKODU " & _
                                   "FROM " & ObredexCommon.Islemler.SirketName & "..CSNPOZTIP WITH(NOLOCK) " & _
                                   "WHERE 1=1"
            If gctip <> String.Empty Then lswhere += " AND CSNPOZGCTIP=@GCTIP"
            If cstip <> String.Empty Then lswhere += " AND CSNPOZCSTIP=@CSTIP"
            If fmtip <> String.Empty Then lswhere += " AND CSNPOZMFTIP=@MFTIP"
            lswhere += " ORDER BY CSNPOZKOD"

            Using Cmd As New SqlCommand(lswhere, Baglan)
                ' Parameters are added under the same conditions as the clauses, so each
                ' placeholder in the text has a value. Each is sent as VarChar of length 20.
                If gctip <> String.Empty Then Cmd.Parameters.Add("@GCTIP", SqlDbType.VarChar, 20).Value = gctip
                If cstip <> String.Empty Then Cmd.Parameters.Add("@CSTIP", SqlDbType.VarChar, 20).Value = cstip
                If fmtip <> String.Empty Then Cmd.Parameters.Add("@MFTIP", SqlDbType.VarChar, 20).Value = fmtip

                Using da As New SqlDataAdapter(Cmd)
                    Dim table As New DataTable
                    da.Fill(table)
                    GridControl1.DataSource = table
                End Using
            End Using

            GridView1.BestFitColumns()
            GridView1.Focus()


        Catch ex As Exception
            ' On failure the message is shown and the form stays open with no data bound.
            XtraMessageBox.Show("Pozisyon listesi alınamadı." & Environment.NewLine & ex.Message, _
                                "Listeleme Hatası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridControl1.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        PozisyonuSec()
    End Sub

    Private Sub PozisyonuSec()
        Try
            ' A negative handle means no data row is focused, for example when the list is empty.
            If GridView1.FocusedRowHandle < 0 Then
                XtraMessageBox.Show("Lütfen listeden bir pozisyon seçin.", "Pozisyon Seçimi", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim readedPozisyon = GridView1.GetFocusedRowCellValue("CSNPOZKOD")
            ' A missing code leaves the form open and the properties unchanged.
            If readedPozisyon Is Nothing OrElse readedPozisyon Is DBNull.Value Then Exit Sub

            SelectedPositionCode = readedPozisyon.ToString().Trim()

            Dim readedAciklama = GridView1.GetFocusedRowCellValue("CSNPOZACIKLAMA")
            SelectedPositionDescription = If(readedAciklama IsNot Nothing AndAlso readedAciklama IsNot DBNull.Value, _
                                             readedAciklama.ToString().Trim(), String.Empty)

            ' Only the code is written to the target editor, not the description.
            If hedefEditor IsNot Nothing Then
                hedefEditor.Text = SelectedPositionCode
            End If

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub
End Class
