Imports BelleTor
Imports ObredexForms

''' <summary>Dışa Ver and Yazdır on both lists.</summary>
Public Class DisaVerYazdirTest
    <SetUp>
    Public Sub Hazirla()
        ' Each test starts from an emptied database with two cards and three slips; the
        ' later-dated K2 is expected above K1, and the slip list in the order F3, F2, F1.
        Ortam.Bosalt()
        KartListesiTest.Kart("K1", 1, 1, #3/14/2026#, "P01")
        KartListesiTest.Kart("K2", 1, 2, #3/15/2026#, "P02")
        FisListesiTest.Fis("F1", #1/5/2026#, 1, 1, 1)
        FisListesiTest.Fis("F2", #3/1/2026#, 1, 1, 2)
        FisListesiTest.Fis("F3", #4/1/2026#, 1, 2, 2)
    End Sub

    ''' <summary>
    ''' Answers FrmExport with the file name typed, or with the name it offers when none is given. The answer to
    ''' its message also closes it, so a failed export is not pressed again.
    ''' </summary>
    Private Shared Function DosyayaYaz(ByVal baslik As String, Optional ByVal dosya As String = Nothing) As List(Of String)
        ' Both answers are registered before the export button is pressed; the list from the
        ' second, application-titled message box is returned, so callers can check whether that
        ' message appeared.
        Ortam.Cevapla(baslik, "Dışa Ver", Sub(f) If dosya IsNot Nothing Then Ortam.Tumu(f).OfType(Of DevExpress.XtraEditors.ButtonEdit)().Single().Text = dosya)
        Return Ortam.Cevapla(ObredexCommon.Islemler.ApplicationName, "OK",
            Sub(m)
                Dim frm = Application.OpenForms.OfType(Of FrmExport)().Single()
                ' Close is queued with BeginInvoke rather than called at once, so it runs after
                ' the message box handler has returned.
                frm.BeginInvoke(Sub() frm.Close())
            End Sub)
    End Function

    <Test>
    Public Sub DisaVerGorunenKolonVeSatirlariYazar()
        Dim dosya = Path.Combine(Path.GetTempPath(), "belletor-kart.csv")
        File.Delete(dosya)
        ' The debtor is given the separator and double quotes, so the export must quote it: A;"B"
        ' is expected in the file as "A;""B""".
        Ortam.Sql("UPDATE CSNKART SET CSKASILBORCLU = 'A;""B""' WHERE CSKPORTFOYNO = 'K1'")
        Using frm As New FrmListCsnKart
            frm.Show()
            Ortam.Bekle()
            Dim mesaj = DosyayaYaz("Çek/Senet Kart Listesi", dosya)
            frm.btnDisaVer.PerformClick()
            Ortam.Bekle(1500)
            Assert.IsNotEmpty(mesaj)
            Dim satirlar = File.ReadAllLines(dosya, System.Text.Encoding.UTF8)
            ' A header plus one line per card, with K2 before K1.
            Assert.AreEqual(3, satirlar.Length)
            StringAssert.StartsWith("Portföy No;Tanzim Tarihi;Vade Tarihi;Tutar", satirlar(0))
            StringAssert.StartsWith("K2;", satirlar(1))
            StringAssert.Contains("Çağlar Işık", satirlar(1))
            StringAssert.StartsWith("K1;", satirlar(2))
            StringAssert.Contains(";""A;""""B"""""";", satirlar(2))
        End Using
        ' No name is typed for the slip list, so the offered name is expected: the list title with
        ' its slash turned into an underscore, under My Documents.
        dosya = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Çek_Senet Fiş Listesi.csv")
        Using frm As New FrmListCsnFis
            frm.Show()
            Ortam.Bekle()
            DosyayaYaz("Çek/Senet Fiş Listesi")
            frm.btnDisaVer.PerformClick()
            Dim satirlar = File.ReadAllLines(dosya)
            ' The reference column is found by its header, so the check does not depend on column
            ' order.
            Dim refNo = Array.IndexOf(satirlar(0).Split(";"c), "Fiş Ref.No")
            Assert.AreEqual({"F3", "F2", "F1"}, satirlar.Skip(1).Select(Function(s) s.Split(";"c)(refNo)).ToArray())
        End Using
    End Sub

    <Test>
    Public Sub YazdirSecilenKayitlariOnizler()
        Using frm As New FrmListCsnKart
            frm.Show()
            Ortam.Bekle()
            ' Handle 1 is the second row, K1 given the K2-first order; only the focused record is
            ' expected in the preview.
            frm.GridView1.FocusedRowHandle = 1
            frm.btnYazdir.PerformClick()
            Dim baski = Application.OpenForms.OfType(Of FrmListDizaynTip)().Single()
            CollectionAssert.Contains(baski.Satirlar, "CSKPORTFOYNO: K1")
            CollectionAssert.Contains(baski.Satirlar, "CSKASILBORCLU: Çağlar Işık")
            baski.Close()
        End Using
        Using frm As New FrmListCsnFis
            frm.Show()
            Ortam.Bekle()
            frm.GridViewCekList.FocusedRowHandle = 1
            frm.btnYazdir.PerformClick()
            Dim baski = Application.OpenForms.OfType(Of FrmListDizaynTip)().Single()
            ' Substring(13) drops the prefix "CSNFISREFNO: ", twelve characters plus the space.
            Assert.AreEqual({"F2"}, baski.Satirlar.Where(Function(s) s.StartsWith("CSNFISREFNO:")).Select(Function(s) s.Substring(13)).ToArray())
            baski.Close()
            ' With a column hidden and rows 0 and 2 (F3 and F1) ticked, the ticked rows replace
            ' the focused one, and the hidden card-code column must be left out.
            frm.GridColumn2.Visible = False
            Ortam.Isaretle(frm.GridViewCekList, 0)
            Ortam.Isaretle(frm.GridViewCekList, 2)
            frm.btnYazdir.PerformClick()
            baski = Application.OpenForms.OfType(Of FrmListDizaynTip)().Single()
            Assert.AreEqual({"F3", "F1"}, baski.Satirlar.Where(Function(s) s.StartsWith("CSNFISREFNO:")).Select(Function(s) s.Substring(13)).ToArray())
            Assert.IsFalse(baski.Satirlar.Any(Function(s) s.StartsWith("CSNFISKARTKOD:")), "yalnız görünen kolonlar")
            baski.Close()
        End Using
    End Sub
End Class
