' Lists the fiş rows of the CSNFIS table in the company database named by Islemler.SirketName and
' shows the CSNHAR rows of whichever fiş is focused in a second grid. The load event sets up both
' grid views and calls liste. Changing RadioGroup1 or pressing the refresh button runs liste
' again. Focusing a master row loads its detail rows by CSNFISREFNO. Both queries share the single
' Baglan connection and close it before reopening it, while the export and print buttons hand
' GridViewCekList to other forms.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms
Public Class FrmListCsnFis
    ''' <summary>
    ''' Shared by liste and the focus handler; each closes it if it is still open before calling
    ''' Open, because a connection left open by an earlier failed fill would make Open throw.
    ''' </summary>
    Dim Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)

    Private Sub FrmListCsnFis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both grid views and the splitter are registered with SaveRestore under this form's
            ' Name, and each grid gets ListeAyar(50, True) before the first load.
            Dim sv As New Obredex.Editors.SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
            sv.EventObject(GridViewCekList, Name)
            sv.EventObject(GridViewCekHarList, Name)
            sv.EventObject(SplitContainerControl1, Name)
            Dim tp As New ObredexCommon.Obredex.Views.Grid(GridViewCekList, BarManager1)
            tp.ListeAyar(50, True)
            Dim tp2 As New ObredexCommon.Obredex.Views.Grid(GridViewCekHarList, BarManager1)
            tp2.ListeAyar(50, True)
            Call liste()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the master list from scratch and replaces GridControl1's data source with a new
    ''' table on every call.
    ''' </summary>
    Sub liste()
        Try
            Dim Sorgu As String
            ' Index 0 and any unexpected index give an empty filter, so "Where 1=1" returns every
            ' row; index 3, for example, appends "AND CSNFISCSFLAG=2 AND CSNFISMFTIP=1". The 1=1
            ' lets every fragment begin with AND.
            Select Case RadioGroup1.SelectedIndex
                Case 0
                    Sorgu = "" 'tüm fişler
                Case 1
                    Sorgu = "AND CSNFISCSFLAG=1 AND CSNFISMFTIP=1"
                Case 2
                    Sorgu = "AND CSNFISCSFLAG=1 AND CSNFISMFTIP=2"
                Case 3
                    Sorgu = "AND CSNFISCSFLAG=2 AND CSNFISMFTIP=1"
                Case 4
                    Sorgu = "AND CSNFISCSFLAG=2 AND CSNFISMFTIP=2"
                Case Else
                    Sorgu = "" 'tüm fişler
            End Select
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim komut As New SqlCommand
            komut.Connection = Baglan
            ' FISTIP is looked up in CSNFISTIP with CSNFTMODUL=5 and CSNFTNO matching CSNFISTIPI;
            ' the CASE columns map codes 1 and 2 (and 5 for the virman type) to labels and
            ' anything else to '-Boş-'. Rows sort by date, then CSNFISKAYONC, then reference
            ' number, all descending.
            komut.CommandText = "Select CSNFISTAR,CSNFISKARTKOD,CSNFISKARTUNVAN,CSNFISEVRAKNO1,CSNFISREFNO,CSNFISTOP,CSNFISDOVTOP,CSNFISPOZKOD,CSNFISORTVADE,
    (select CSNFTKOD FROM " & Islemler.SirketName & "..CSNFISTIP WITH(NOLOCK) WHERE CSNFTMODUL=5 AND CSNFTNO=CSNFISTIPI) AS FISTIP,CSNFISTIPI,
    CSNFISDOVKOD,case CSNFISKARTTIP WHEN 1 THEN 'Cari' when 2 THEN 'Banka' else '-Boş-' end as CSNFISKARTTIP,
    CASE CSNFISVIRMANTIP WHEN 1 THEN 'Cari' when 2 then 'Banka' when 5 then 'Pozisyon' else '-Boş-' end CSNFISVIRMANTIP,CSNFISVIRMANKOD,CSNFISVIRMANADI

    FROM " & Islemler.SirketName & "..CSNFIS WITH (NOLOCK)  Where  1=1 " & Sorgu & " Order by CSNFIS.CSNFISTAR Desc,CSNFIS.CSNFISKAYONC Desc,CSNFIS.CSNFISREFNO Desc "
            Dim da As New SqlDataAdapter(komut)
            Dim tablo As New DataTable
            da.Fill(tablo)
            GridControl1.DataSource = tablo
            ' Reached only on success; after an exception the connection stays open until the next
            ' query closes it.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        Try
            Call liste()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridViewCekList_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridViewCekList.FocusedRowObjectChanged
        Try
            ' A negative handle means no data row is focused, so the detail grid is cleared
            ' instead of queried.
            If GridViewCekList.FocusedRowHandle >= 0 Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim komut As New SqlCommand
                komut.Connection = Baglan
                komut.CommandText = "SELECT
*,
    'BIRIM' = CASE   WHEN CSNHARDOVTIP=1 THEN 'TL'  ELSE 'Döviz' END,
    CSKASILBORCLU,CSKASILKODU,CSKILKVERADI,CSKILKVERKODU,CSKSONHARPOZKOD
    FROM " & Islemler.SirketName & "..CSNHAR WITH(NOLOCK)
    left JOIN " & Islemler.SirketName & "..CSNKART WITH(NOLOCK) ON CSKPORTFOYNO=CSNHARCSKOD
    WHERE CSNHARREFNO=@REFNO ORDER BY CSNHARSIRANO ASC"
                ' The focused row's reference number is trimmed and passed as a parameter, which
                ' ties every detail row to that fiş.
                komut.Parameters.AddWithValue("@REFNO", GridViewCekList.GetFocusedRowCellValue("CSNFISREFNO").ToString.Trim)
                Dim dp As New SqlDataAdapter(komut)
                Dim tablo As New DataTable
                dp.Fill(tablo)
                GridControl2.DataSource = tablo
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Else
                ' Assigning an empty string empties the detail grid.
                GridControl2.DataSource = ""
            End If
        Catch ex As Exception
            GridControl2.DataSource = ""
            Msg.Hata(ex)
        End Try

    End Sub

    Public Sub indicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridViewCekHarList.CustomDrawRowIndicator
        Try
            ' Row numbers are one-based, so handle 0 shows "1"; negative handles keep their
            ' default text.
            If e.Info.IsRowIndicator And e.RowHandle >= 0 Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString()
                e.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub

    Private Sub btnYenile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYenile.ItemClick
        Try
            Call liste()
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
            ' Only the master view is exported, not the detail lines.
            Dim frm As New FrmExport(GridViewCekList, "Çek/Senet Fiş Listesi")
            frm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnYazdir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYazdir.ItemClick
        ' Printing needs a focused data row; the selected columns and the key column name
        ' CSNFISREFNO go to the design form, and with no Try here any exception reaches the
        ' caller.
        If GridViewCekList.FocusedRowHandle >= 0 Then
            Dim SeciliSutunlarTablo As DataTable
            Dim TpView As New Obredex.Views.Grid(GridViewCekList)

            SeciliSutunlarTablo = TpView.SeciliSutunlariGetir(True)

            Dim frm As New FrmListDizaynTip(Obredex.Enums.Design.Moduller.ÇekSenetFişi, "", "", "", SeciliSutunlarTablo, "CSNFISREFNO")
            frm.Show()
        End If
    End Sub
End Class
