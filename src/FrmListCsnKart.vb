' Lists cheque/note card records from the CSNKART table in GridControl1 and shows the movement
' rows from CSNHAR for the focused card in GridControl2. The card list can be filtered by a kind
' selector, an optional maturity date range and an optional position code. Every filter change
' goes through listele, which rebuilds the query and replaces the card grid's data. Focusing a
' card then runs a second query for its movements. Both queries share the form-level connection
' Baglan, opening it and closing it around their own work. The chosen position code is held in
' seciliPozisyonKodu, set from the picker dialog and cleared by PozisyonuTemizle.
Imports DevExpress.XtraEditors
Imports ObredexCommon.Islemler
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms
Public Class FrmListCsnKart
    Dim portfoyno As String
    Dim cstip As Integer
    Dim mftip As Integer
    Dim frmcsnfis As FrmCsnFis
    ''' <summary>
    ''' One connection is shared by listele and the row-focus handler. Each closes it first if it is
    ''' still open, so a connection left open by an earlier step is reset before reuse.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Command.Connection.ConnectionString)
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages(Islemler.ApplicationName)
    Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(KulInfo.KULYETKIKOD, Islemler.Command)
    ''' <summary>
    ''' Empty or whitespace means no position filter, because listele adds the position clause only
    ''' when IsNullOrWhiteSpace is false.
    ''' </summary>
    Private seciliPozisyonKodu As String = String.Empty
    Public Sub New()

        ' bu çağrı tasarımcı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra herhangi bir başlatma kodu ekleyin.

    End Sub

    Private Sub FrmListCsnKart_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Try

            ' With nothing selected, index 0 is forced. Index 0 matches none of the kind branches
            ' in listele, so the first load lists cards of every kind.
            If cskkartgroup.SelectedIndex < 0 Then
                cskkartgroup.SelectedIndex = 0
            End If

            listele()

        Catch ex As Exception
            XtraMessageBox.Show("Çek/senet kartları yüklenemedi." & Environment.NewLine & ex.Message, "Listeleme Hatası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cskkartgroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cskkartgroup.SelectedIndexChanged
        Try
            ' The position picker is scoped by the selected kind through PozisyonKapsaminiGetir,
            ' so a position chosen under the previous kind is dropped before the reload.
            If Not pozisyonEdit Is Nothing AndAlso seciliPozisyonKodu <> String.Empty Then
                PozisyonuTemizle()
            End If
            listele()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDisaVer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDisaVer.ItemClick
        Try
            ' The export form receives GridView1 itself, so it works on the rows as currently
            ' shown in that view.
            Dim frm As New FrmExport(GridView1, "Çek/Senet Kart Listesi")
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnYenile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYenile.ItemClick
        Try
            listele()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FiltreleButton_Click(sender As Object, e As EventArgs) Handles filtreleButton.Click
        listele()
    End Sub

    Private Sub TemizleButton_Click(sender As Object, e As EventArgs) Handles temizleButton.Click
        vadeBaslangicEdit.EditValue = Nothing
        vadeBitisEdit.EditValue = Nothing
        PozisyonuTemizle()
        listele()
    End Sub

    ''' <summary>
    ''' Enter in any filter editor runs the listing. SuppressKeyPress keeps the key from also being
    ''' handled by the editor.
    ''' </summary>
    Private Sub FiltreEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles vadeBaslangicEdit.KeyDown, vadeBitisEdit.KeyDown, pozisyonEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            listele()
        End If
    End Sub

    Private Sub PozisyonEdit_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles pozisyonEdit.ButtonClick
        ' The editor's clear button only resets the position state and does not reload, so the
        ' grid keeps its rows until the next listing.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Clear Then
            PozisyonuTemizle()
            Return
        End If

        Dim cstipFiltre As String = String.Empty
        Dim mftipFiltre As String = String.Empty
        ' For kind index 0 both filters stay empty strings, so the picker is opened without a kind
        ' scope.
        PozisyonKapsaminiGetir(cstipFiltre, mftipFiltre)

        Using frm As New FrmListCsnPozisyon(cstipFiltre, mftipFiltre, String.Empty)
            If frm.ShowDialog(Me) = DialogResult.OK Then
                seciliPozisyonKodu = frm.SelectedPositionCode
                ' Shows "code - description", or just the code when the description is blank.
                pozisyonEdit.Text = If(String.IsNullOrWhiteSpace(frm.SelectedPositionDescription), seciliPozisyonKodu, seciliPozisyonKodu & " - " & frm.SelectedPositionDescription)
                pozisyonEdit.ToolTip = frm.SelectedPositionDescription
                listele()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Maps the kind index to the CSKCSTIP/CSKMFTIP pair used by listele: 1 gives 1/1, 2 gives 1/2,
    ''' 3 gives 2/1 and 4 gives 2/2. Any other index leaves both ByRef arguments unchanged.
    ''' </summary>
    Private Sub PozisyonKapsaminiGetir(ByRef cstipFiltre As String, ByRef mftipFiltre As String)
        Select Case cskkartgroup.SelectedIndex
            Case 1
                cstipFiltre = "1"
                mftipFiltre = "1"
            Case 2
                cstipFiltre = "1"
                mftipFiltre = "2"
            Case 3
                cstipFiltre = "2"
                mftipFiltre = "1"
            Case 4
                cstipFiltre = "2"
                mftipFiltre = "2"
        End Select
    End Sub

    Private Sub PozisyonuTemizle()
        seciliPozisyonKodu = String.Empty
        If Not pozisyonEdit Is Nothing Then
            pozisyonEdit.EditValue = Nothing
            pozisyonEdit.ToolTip = String.Empty
        End If
    End Sub

    Public Sub listele()
        ' Only the date parts are compared. A start of day 10 with an end of day 9 of the same
        ' month is refused, while equal days pass. The check runs before the cursor or connection
        ' are touched, so the early return needs no cleanup.
        If Not vadeBaslangicEdit Is Nothing AndAlso Not vadeBaslangicEdit.EditValue Is Nothing AndAlso
           Not vadeBitisEdit.EditValue Is Nothing AndAlso
           CDate(vadeBaslangicEdit.EditValue).Date > CDate(vadeBitisEdit.EditValue).Date Then
            XtraMessageBox.Show("Vade başlangıç tarihi, vade bitiş tarihinden sonra olamaz.", "Geçersiz Tarih Aralığı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            vadeBaslangicEdit.Focus()
            Return
        End If

        ' Finally restores the cursor and the button whether the query succeeds or fails.
        Cursor = Cursors.WaitCursor
        If Not filtreleButton Is Nothing Then filtreleButton.Enabled = False

        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim SQL As String

            ' The company database name is prefixed to the table name. WHERE 1=1 lets each
            ' optional filter be appended with AND.
            SQL = "SELECT CSKPORTFOYNO,CSKTANZIMTAR,CSKVADETAR,CSKTUTAR,CSKDOVTIP,CSKDOVKOD,CSKDOVTUR,CSKDOVTUTAR,CSKILKVERKODU,CSKILKVERADI,CSKASILBORCLU,CSKSONVERTIP,CSKSONVERKODU,CSKSONVERADI,CSKBANHESKOD,CSKBANHESBANKOD,CSKBANHESSUBKOD,CSKBANCEKHESNO,CSKBANCEKNO,CSKSONHARPOZKOD,CSKOZKOD1,CSKOZKOD2,CSKOZKOD3,CSKOZKOD4,CSKOZKOD5,CSKSONHARGCFLAG,CSKSONHARKARTTIP,CSKSONHARKARTKOD,CSKDEVIRFLAG FROM " & SirketName & "..CSNKART WITH(NOLOCK) WHERE 1=1 "

            If cskkartgroup.SelectedIndex = 1 Then
                SQL = SQL & " AND CSKCSTIP=1 AND CSKMFTIP=1"
            ElseIf cskkartgroup.SelectedIndex = 2 Then
                SQL = SQL & " AND CSKCSTIP=1 AND CSKMFTIP=2"
            ElseIf cskkartgroup.SelectedIndex = 3 Then
                SQL = SQL & " AND CSKCSTIP=2 AND CSKMFTIP=1"
            ElseIf cskkartgroup.SelectedIndex = 4 Then
                SQL = SQL & " AND CSKCSTIP=2 AND CSKMFTIP=2"
            End If

            If Not vadeBaslangicEdit Is Nothing AndAlso Not vadeBaslangicEdit.EditValue Is Nothing Then
                SQL &= " AND CSKVADETAR >= @VadeBaslangic"
            End If
            If Not vadeBitisEdit Is Nothing AndAlso Not vadeBitisEdit.EditValue Is Nothing Then
                ' Adding one day and using < makes the end date inclusive even if CSKVADETAR
                ' carries a time. For example, an end of day 9 becomes "before day 10 at
                ' midnight".
                SQL &= " AND CSKVADETAR < DATEADD(DAY, 1, @VadeBitis)"
            End If
            If Not String.IsNullOrWhiteSpace(seciliPozisyonKodu) Then
                SQL &= " AND CSKSONHARPOZKOD = @PozisyonKodu"
            End If
            ' Orders cards by CSKILKHARTAR and then portfolio number, both descending.
            SQL &= " ORDER BY CSNKART.CSKILKHARTAR DESC, CSNKART.CSKPORTFOYNO DESC"


            Using Cmd As New System.Data.SqlClient.SqlCommand(SQL, Baglan)
                ' Parameters are added under exactly the same conditions as their SQL clauses, so
                ' every placeholder in the text has a value.
                If Not vadeBaslangicEdit Is Nothing AndAlso Not vadeBaslangicEdit.EditValue Is Nothing Then
                    Cmd.Parameters.Add("@VadeBaslangic", SqlDbType.Date).Value = CDate(vadeBaslangicEdit.EditValue).Date
                End If
                If Not vadeBitisEdit Is Nothing AndAlso Not vadeBitisEdit.EditValue Is Nothing Then
                    Cmd.Parameters.Add("@VadeBitis", SqlDbType.Date).Value = CDate(vadeBitisEdit.EditValue).Date
                End If
                If Not String.IsNullOrWhiteSpace(seciliPozisyonKodu) Then
                    Cmd.Parameters.Add("@PozisyonKodu", SqlDbType.VarChar, 50).Value = seciliPozisyonKodu
                End If

                Using Da As New SqlClient.SqlDataAdapter(Cmd)
                    Dim Table As New DataTable
                    Da.Fill(Table)
                    GridControl1.DataSource = Table
                    ' An empty result clears the movement grid so it does not keep showing rows of
                    ' a card that is no longer listed.
                    If Table.Rows.Count = 0 Then
                        GridControl2.DataSource = Nothing
                    End If
                End Using
            End Using
            If Baglan.State = ConnectionState.Open Then Baglan.Close()

        Catch ex As Exception
            ' On failure the connection is closed and the movement grid emptied before the error
            ' is shown. Finally still re-enables the filter button.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            GridControl2.DataSource = Nothing
            XtraMessageBox.Show("Filtrelenmiş kart listesi alınamadı." & Environment.NewLine & ex.Message, "Listeleme Hatası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not filtreleButton Is Nothing Then filtreleButton.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Loads movements for the focused card. It trims that row's CSKPORTFOYNO and selects the
    ''' CSNHAR rows whose CSNHARCSKOD equals it. Any exception, such as an empty cell value, closes
    ''' the connection and resets the movement grid's data source.
    ''' </summary>
    Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridView1.FocusedRowObjectChanged
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Cmd As New SqlClient.SqlCommand
            Dim No As String
            No = GridView1.GetFocusedRowCellValue("CSKPORTFOYNO").ToString.Trim
            Cmd.Connection = Baglan

            Cmd.CommandText = "SELECT CSNHARTAR,CSNHARREFNO,CSNHARTIPI,CSNHARCSFLAG,CSNHARMFTIP,CSNHARGCFLAG,CSNHARKARTTIP,CSNHARKARTKOD,CSNHARKARTUNVAN,CSNHARCSKOD,CSNHARPOZKOD,CSNHARVADETAR,CSNHARTUTAR,CSNHARDOVTIP,CSNHARDOVKOD,CSNHARDOVTUR,CSNHARDOVTUTAR,CSNHARMASMER,CSNHARVIRMANTIP,CSNHARVIRMANKOD,CSNHARVIRMANADI FROM " & SirketName & "..CSNHAR WITH(NOLOCK) WHERE 1=1 AND CSNHARCSKOD=@PortfoyNo  "
            Cmd.Parameters.AddWithValue("@PortfoyNo", No)

            Dim Da As New SqlClient.SqlDataAdapter(Cmd)
            Dim Data As New DataTable

            Da.Fill(Data)
            GridControl2.DataSource = Data
            If Baglan.State = ConnectionState.Open Then Baglan.Close()

        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            GridControl2.DataSource = ""
        End Try
    End Sub

    Private Sub btnYazdir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYazdir.ItemClick
        Try
            If GridView1.FocusedRowHandle >= 0 Then
                ' A print design form is opened only when a data row is focused (handle >= 0),
                ' passing the trimmed portfolio number of that card.
                Dim frm As FrmListDizaynTip = New FrmListDizaynTip(ObredexCommon.Obredex.Enums.Design.Moduller.ÇekSenetKartı, GridView1.GetFocusedRowCellValue("CSKPORTFOYNO").ToString.Trim, "", "")
                frm.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
