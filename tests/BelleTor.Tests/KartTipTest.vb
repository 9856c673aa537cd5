Imports BelleTor

''' <summary>FrmListCsnKartTip: each button begins a card of its kind.</summary>
Public Class KartTipTest
    <Test>
    Public Sub HerDugmeKendiTurundeYeniKartAcar_VerilenFormuHazirlar()
        ' The i-th caption must yield EVRSIRANO i, so these captions fix the kind numbers 1 to 4.
        Dim basliklar = {"Müşteri Çek Kartı", "Firma Çek Kartı", "Müşteri Senet Kartı", "Firma Senet Kartı"}
        For i = 1 To 4
            Dim secici As New FrmListCsnKartTip
            secici.Show()
            Ortam.Bekle(50)
            ' Open card forms are noted first, so the single new form the button opens can be
            ' found.
            Dim onceki = Application.OpenForms.OfType(Of FrmCsnKart)().ToList()
            Ortam.Dugmeler(secici).First(Function(b) b.Text = basliklar(i - 1)).PerformClick()
            Dim kart = Application.OpenForms.OfType(Of FrmCsnKart)().Except(onceki).Single()
            Assert.AreEqual(basliklar(i - 1), kart.Text)
            Assert.AreEqual(i.ToString(), kart.EVRSIRANO.Text)
            Assert.AreEqual("yeni", kart.CSKDURUM.Text)
            Assert.IsTrue(secici.IsDisposed)
            kart.Close()
        Next

        ' When given an existing card form, the picker only retitles it. The number and status
        ' stay, and no new card form opens.
        Using eldeki As New FrmCsnKart
            eldeki.EVRSIRANO.Text = "7"
            eldeki.CSKDURUM.Text = "eski"
            Dim secici As New FrmListCsnKartTip(eldeki)
            secici.Show()
            Ortam.Dugmeler(secici).First(Function(b) b.Text = "Firma Senet Kartı").PerformClick()
            Assert.AreEqual("Firma Senet Kartı", eldeki.Text)
            Assert.AreEqual("7", eldeki.EVRSIRANO.Text)
            Assert.AreEqual("eski", eldeki.CSKDURUM.Text)
            Assert.IsFalse(Application.OpenForms.OfType(Of FrmCsnKart)().Any())
        End Using
    End Sub
End Class
