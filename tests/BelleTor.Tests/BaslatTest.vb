Imports BelleTor

''' <summary>The start opens the screen its first argument names, with the .config's settings.</summary>
Public Class BaslatTest
    <Test>
    Public Sub HerEkranAdiKendiEkraniniAcar()
        ' Nothing runs Main with no argument at all; the check below then expects FrmListCsnFis,
        ' which makes it the default screen.
        For Each ad In {"FrmListCsnFis", "FrmListCsnKart", "FrmListCsnKartTip", "FrmCsnFis", Nothing}
            ' The chooser begins a card and closes; the program goes on with the card form.
            Dim acilanlar As New List(Of Form)
            ' The timer is started before Main so that its ticks, every 300 ms, can record
            ' whichever form is open and close it, which lets Main return to the loop.
            Dim zamanlayici As New Timer With {.Interval = 300}
            AddHandler zamanlayici.Tick,
                Sub()
                    ' Only the first open form is looked at each tick; for the card-type chooser
                    ' the timer keeps running, so a later tick records the card form as the second
                    ' entry and closes it.
                    Dim acik = Application.OpenForms(0)
                    acilanlar.Add(acik)
                    If TypeOf acik Is FrmListCsnKartTip Then
                        Ortam.Dugmeler(acik).First(Function(b) b.Text = "Müşteri Çek Kartı").PerformClick()
                    Else
                        zamanlayici.Stop()
                        acik.Close()
                    End If
                End Sub
            zamanlayici.Start()
            Program.Main(If(ad Is Nothing, {}, {ad}))
            ' A fresh timer is made and disposed on each pass, so no tick from one start reaches
            ' the next.
            zamanlayici.Dispose()
            Assert.AreEqual(If(ad, "FrmListCsnFis"), acilanlar(0).GetType().Name)
            If ad = "FrmListCsnKartTip" Then Assert.IsInstanceOf(Of FrmCsnKart)(acilanlar(1))
        Next
        ' The settings are checked once, after the last start, so they are the values the
        ' configuration left in place.
        Assert.AreEqual("BELLETOR", ObredexCommon.Islemler.SirketName)
        Assert.AreEqual("TEST", ObredexCommon.Islemler.KulKod)
        StringAssert.Contains("14331", ObredexCommon.Islemler.Command.Connection.ConnectionString)
    End Sub

    <Test>
    Public Sub FisFormuAlanlariBarlariVeSekmeleriyleAcilir()
        Using frm As New FrmCsnFis
            frm.Show()
            Ortam.Bekle()
            Dim kontroller = Ortam.Tumu(frm)
            ' Only names, tab captions and whether toolbar items exist are checked; the form may
            ' have more tabs than these, since IsSubsetOf is used.
            For Each alan In {"CSNFISREFNO", "CSNFISKARTKOD", "CSNFISPOZKOD", "CSNFISDOVKOD", "CSNFISACIKLAMA1"}
                Assert.IsTrue(kontroller.Any(Function(c) c.Name = alan), alan)
            Next
            Dim sekmeler = kontroller.OfType(Of DevExpress.XtraTab.XtraTabControl)().First(Function(t) t.Name = "XtraTabControl1")
            CollectionAssert.IsSubsetOf({"Fiş Bilgileri", "Ek Bilgiler", "Diğer Bilgiler", "Düzenleme", "Peşinat/Döviz Bilgileri", "Bağlantılar", "Döküman"},
                                        sekmeler.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToList())
            ' Items of every ToolStrip anywhere on the form are pooled, and the test asks only
            ' that there are some.
            Dim barlar = kontroller.OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)()).Select(Function(i) i.Text).ToList()
            Assert.IsNotEmpty(barlar)
        End Using
    End Sub
End Class
