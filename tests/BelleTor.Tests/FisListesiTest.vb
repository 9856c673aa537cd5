Imports BelleTor

''' <summary>FrmListCsnFis: the slip list, its kinds, its detail lines, its layouts and Kapat.</summary>
Public Class FisListesiTest
    Friend Shared Sub Fis(ByVal refNo As String, ByVal tarih As Date, ByVal kayOnc As Integer, ByVal csFlag As Integer, ByVal mfTip As Integer)
        Ortam.Sql("INSERT INTO CSNFIS (CSNFISREFNO, CSNFISTAR, CSNFISKAYONC, CSNFISCSFLAG, CSNFISMFTIP, CSNFISTIPI) VALUES (@P0, @P1, @P2, @P3, @P4, 1)",
                  refNo, tarih, kayOnc, csFlag, mfTip)
    End Sub

    <SetUp>
    Public Sub Hazirla()
        Ortam.Bosalt()
        ' Both type rows have number 1, but only the module-5 name is expected in FISTIP, so the
        ' list must match on module as well as number.
        Ortam.Sql("INSERT INTO CSNFISTIP (CSNFTMODUL, CSNFTNO, CSNFTKOD) VALUES (5, 1, 'ÇEK GİRİŞ'), (4, 1, 'BAŞKA MODÜL')")
        Fis("F1", #1/5/2026#, 1, 1, 1)
        Fis("F2", #3/1/2026#, 1, 1, 2)
        Fis("F3", #3/1/2026#, 2, 2, 1)
        Fis("F4", #3/1/2026#, 2, 2, 2)
    End Sub

    <Test>
    Public Sub FislerYenidenEskiyeFisTipiyleListelenirVeYenilenir()
        Using frm As New FrmListCsnFis
            frm.Show()
            Ortam.Bekle()
            Assert.AreEqual({"F4", "F3", "F2", "F1"}, Ortam.Kolon(frm.GridViewCekList, "CSNFISREFNO"))
            Assert.AreEqual("ÇEK GİRİŞ", frm.GridViewCekList.GetRowCellValue(0, "FISTIP"))
            Fis("F5", #4/1/2026#, 1, 1, 1)
            frm.btnYenile.PerformClick()
            Assert.AreEqual("F5", frm.GridViewCekList.GetRowCellValue(0, "CSNFISREFNO"))
            ' Grid columns that are visible and carry a Tag are sorted by DisplayIndex, and their
            ' headers must equal the view's visible captions in the same order.
            Dim gosterilen = Ortam.Izgara(frm.GridControl1).Columns.Cast(Of DataGridViewColumn)().
                Where(Function(c) c.Visible AndAlso c.Tag IsNot Nothing).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText)
            Assert.AreEqual(frm.GridViewCekList.VisibleColumns.Select(Function(c) c.GetCaption()), gosterilen, "kolon sırası")
        End Using
    End Sub

    <Test>
    Public Sub HerTurYalnizcaKendiFislerini_SecimYokkenTumunuListeler()
        Using frm As New FrmListCsnFis
            frm.Show()
            Ortam.Bekle()
            ' Index 0 lists every slip; indexes 1 to 4 each pick one, as the four slips cover the
            ' four pairs of flag values set in Hazirla (F1 1,1,1; F2 1,1,2; F3 2,2,1; F4 2,2,2).
            Dim beklenen = {({"F4", "F3", "F2", "F1"}), ({"F1"}), ({"F2"}), ({"F3"}), ({"F4"})}
            For i = 0 To 4
                frm.RadioGroup1.SelectedIndex = i
                Assert.AreEqual(beklenen(i), Ortam.Kolon(frm.GridViewCekList, "CSNFISREFNO"), "tür " & i)
            Next
            ' Clearing the choice with -1 must fall back to all slips, as index 0 does.
            frm.RadioGroup1.SelectedIndex = -1
            Assert.AreEqual(beklenen(0), Ortam.Kolon(frm.GridViewCekList, "CSNFISREFNO"))
        End Using
    End Sub

    <Test>
    Public Sub OdaklananFisinSatirlariSiraNoSirasiylaVeSatirNumaralariyla()
        Ortam.Sql("INSERT INTO CSNKART (CSKPORTFOYNO, CSKASILBORCLU) VALUES ('K1', 'Şahin Ağaç')")
        ' F2's lines are inserted out of order and K2 has no card row, so the lines must sort by
        ' CSNHARSIRANO and show an empty debtor for K2.
        Ortam.Sql("INSERT INTO CSNHAR (CSNHARREFNO, CSNHARSIRANO, CSNHARCSKOD, CSNHARDOVTIP) VALUES ('F2', 2, 'K2', 2), ('F2', 1, 'K1', 1), ('F3', 1, 'K3', 1)")
        ' On a connection whose own database is another, the list and its lines still come from
        ' the company database.
        Dim baglanti = ObredexCommon.Islemler.Command.Connection.ConnectionString
        ObredexCommon.Islemler.Command.Connection.ConnectionString = New SqlClient.SqlConnectionStringBuilder(baglanti) With {.InitialCatalog = "master"}.ToString()
        Try
            Using frm As New FrmListCsnFis
                ' The returned list gathers any application-titled message raised while this form
                ' is open; it must stay empty.
                Dim hata = Ortam.Cevapla(ObredexCommon.Islemler.ApplicationName, "OK", sahip:=frm)
                frm.Show()
                Ortam.Bekle()
                ' Handle 2 is F2 in the F4, F3, F2, F1 order.
                frm.GridViewCekList.FocusedRowHandle = 2
                Ortam.Bekle()
                Assert.IsEmpty(hata)
                Assert.AreEqual("ÇEK GİRİŞ", frm.GridViewCekList.GetRowCellValue(0, "FISTIP"))
                Assert.AreEqual({"Şahin Ağaç", ""}, Ortam.Kolon(frm.GridViewCekHarList, "CSKASILBORCLU"))
            End Using
        Finally
            ' The original connection string is restored even if an assertion fails, so later
            ' tests use the company database again.
            ObredexCommon.Islemler.Command.Connection.ConnectionString = baglanti
        End Try
        Using frm As New FrmListCsnFis
            frm.Show()
            Ortam.Bekle()
            frm.GridViewCekList.FocusedRowHandle = 2
            Ortam.Bekle()
            Assert.AreEqual({"K1", "K2"}, Ortam.Kolon(frm.GridViewCekHarList, "CSNHARCSKOD"))
            ' A CSNHARDOVTIP of 1 is shown as TL, and 2 as Döviz.
            Assert.AreEqual({"TL", "Döviz"}, Ortam.Kolon(frm.GridViewCekHarList, "BIRIM"))
            Assert.AreEqual({"Şahin Ağaç", ""}, Ortam.Kolon(frm.GridViewCekHarList, "CSKASILBORCLU"))
            ' The row indicators number the lines from 1.
            Assert.AreEqual({"1", "2"}, Ortam.Gostergeler(frm.GridControl2))
            ' Kind 1 lists only F1, which has no lines, so the line grid must be empty.
            frm.RadioGroup1.SelectedIndex = 1
            frm.GridViewCekList.FocusedRowHandle = 0
            Ortam.Bekle()
            Assert.AreEqual(0, frm.GridViewCekHarList.RowCount)
            ' Once every slip is deleted and the list refreshed, nothing is focused and the line
            ' grid must stay empty.
            Ortam.Sql("DELETE FROM CSNFIS")
            frm.btnYenile.PerformClick()
            Ortam.Bekle()
            Assert.AreEqual(0, frm.GridViewCekHarList.RowCount)
        End Using
    End Sub

    <Test>
    Public Sub YerlesimKullaniciVeFormBasinaSaklanir()
        Dim kulKod = ObredexCommon.Islemler.KulKod
        ' Removing saved layouts first makes the width and splitter read below the form's
        ' defaults.
        If Directory.Exists(ObredexCommon.Islemler.LayoutPath) Then Directory.Delete(ObredexCommon.Islemler.LayoutPath, True)
        Dim frm As New FrmListCsnFis
        frm.Show()
        Ortam.Bekle()
        Dim genislik = frm.GridColumn3.Width
        Dim bolucu = frm.SplitContainerControl1.SplitterPosition
        frm.GridColumn3.Width = genislik + 77
        frm.SplitContainerControl1.SplitterPosition = bolucu + 33
        ' Kapat saves the layout; reopened under the same user the form must show the changed
        ' sizes, and under BASKA the defaults.
        frm.btnKapat.PerformClick()
        Try
            For Each kul In {kulKod, "BASKA"}
                ObredexCommon.Islemler.KulKod = kul
                Using frm2 As New FrmListCsnFis
                    frm2.Show()
                    Ortam.Bekle()
                    Dim ayni = kul = kulKod
                    Assert.AreEqual(If(ayni, genislik + 77, genislik), frm2.GridColumn3.Width, kul)
                    Assert.AreEqual(If(ayni, bolucu + 33, bolucu), frm2.SplitContainerControl1.SplitterPosition, kul)
                End Using
            Next
        Finally
            ' The user code is restored even if an assertion fails, so later tests run as the
            ' configured user.
            ObredexCommon.Islemler.KulKod = kulKod
        End Try
    End Sub

    <Test>
    Public Sub KapatListeleriKapatir()
        Dim fis As New FrmListCsnFis
        Dim kart As New FrmListCsnKart
        fis.Show()
        kart.Show()
        Ortam.Bekle()
        fis.btnKapat.PerformClick()
        kart.btnKapat.PerformClick()
        ' Kapat must dispose each form, not only hide it.
        Assert.IsTrue(fis.IsDisposed)
        Assert.IsTrue(kart.IsDisposed)
    End Sub
End Class
