Imports BelleTor
Imports DevExpress.XtraEditors.Controls

''' <summary>FrmListCsnKart: cards by kind, by due date and by position, and a card's history.</summary>
Public Class KartListesiTest
    Friend Shared Sub Kart(ByVal no As String, ByVal cs As Integer, ByVal mf As Integer, ByVal vade As Date, ByVal poz As String)
        Ortam.Sql("INSERT INTO CSNKART (CSKPORTFOYNO, CSKCSTIP, CSKMFTIP, CSKVADETAR, CSKSONHARPOZKOD, CSKILKHARTAR, CSKTUTAR, CSKASILBORCLU) VALUES (@P0, @P1, @P2, @P3, @P4, @P3, 1250.5, 'Çağlar Işık')",
                  no, cs, mf, vade, poz)
    End Sub

    ''' <summary>
    ''' Each test starts from emptied tables and four cards, K1 to K4, whose due dates rise a day
    ''' apart. The (cs, mf) kinds run (1,1), (1,2), (2,1), (2,2), so each pair occurs once.
    ''' Positions P01 and P02 alternate, and P03 is defined but held by no card.
    ''' </summary>
    <SetUp>
    Public Sub Hazirla()
        Ortam.Bosalt()
        Kart("K1", 1, 1, #3/14/2026 11:00:00 PM#, "P01")
        ' K2 falls due in the evening of its day. This time of day lets the range test check that
        ' the end day counts in full.
        Kart("K2", 1, 2, #3/15/2026 5:45:00 PM#, "P02")
        Kart("K3", 2, 1, #3/16/2026#, "P01")
        Kart("K4", 2, 2, #3/17/2026#, "P02")
        Ortam.Sql("INSERT INTO CSNPOZTIP (CSNPOZKOD, CSNPOZACIKLAMA, CSNPOZCSTIP, CSNPOZMFTIP, CSNPOZGCTIP) VALUES ('P01', 'Portföyde', 1, 1, 1), ('P02', 'Tahsilde', 1, 2, 2), ('P03', '', 2, 1, 1)")
    End Sub

    <Test>
    Public Sub KartlarTurlerineGoreListelenir()
        Using frm As New FrmListCsnKart
            frm.Show()
            Ortam.Bekle()
            ' With no kind chosen, every card is listed, latest due date first.
            Assert.AreEqual({"K4", "K3", "K2", "K1"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
            For i = 1 To 4
                ' Finding only Ki at index i means indexes 1 to 4 match the (cs, mf) pairs in K1
                ' to K4's order.
                frm.cskkartgroup.SelectedIndex = i
                Assert.AreEqual({"K" & i}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"), "tür " & i)
            Next
            ' Index 4 is still selected. K5 has kinds (2, 2), so the refresh must re-query under
            ' the current kind and list K5 beside K4.
            Kart("K5", 2, 2, #3/18/2026#, "P02")
            frm.btnYenile.PerformClick()
            Assert.AreEqual({"K5", "K4"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
        End Using
    End Sub

    <Test>
    Public Sub VadeAraligiSonGunuKapsar_TersAralikReddedilir()
        Using frm As New FrmListCsnKart
            frm.Show()
            Ortam.Bekle()
            frm.vadeBaslangicEdit.EditValue = #3/14/2026#
            ' K1 falls late on the first day and K2 in the evening of the end day. Both are
            ' listed, so the end bound covers the whole end day.
            frm.vadeBitisEdit.EditValue = #3/15/2026#
            frm.filtreleButton.PerformClick()
            Assert.AreEqual({"K2", "K1"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
            frm.vadeBitisEdit.EditValue = #3/16/2026#
            ' Enter in the end editor's text box applies the filter just as the button does, and
            ' K3 now joins.
            Ortam.TusBas(frm.vadeBitisEdit, Keys.Enter)
            Assert.AreEqual({"K3", "K2", "K1"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
            frm.vadeBaslangicEdit.EditValue = #3/20/2026#
            ' The watcher is armed before the click because the warning box is modal and would
            ' hold PerformClick until answered. The list must keep the previous filter's rows.
            Dim uyari = Ortam.Cevapla("Geçersiz Tarih Aralığı", "OK")
            frm.filtreleButton.PerformClick()
            Assert.AreEqual({"Geçersiz Tarih Aralığı"}, uyari)
            Assert.AreEqual({"K3", "K2", "K1"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
        End Using
    End Sub

    <Test>
    Public Sub SecilenPozisyonSuzer_TemizleVeTurDegisimiBirakir()
        Using frm As New FrmListCsnKart
            frm.Show()
            Ortam.Bekle()
            ' sec opens the picker with the edit's first button. The watcher, armed first, focuses
            ' the picker grid's row coded kod and double-clicks it.
            Dim sec = Sub(kod As String)
                          Ortam.Cevapla("Çek / Senet Pozisyonu Seç", Nothing,
                                        Sub(f)
                                            Dim view = Ortam.Tumu(f).OfType(Of DevExpress.XtraGrid.GridControl)().First().MainView
                                            view.FocusedRowHandle = Array.IndexOf(Ortam.Kolon(view, "CSNPOZKOD"), kod)
                                            Ortam.CiftTikla(view.GridControl)
                                        End Sub)
                          frm.pozisyonEdit.PerformClick(frm.pozisyonEdit.Properties.Buttons(0))
                      End Sub
            sec("P02")
            ' The pick shows as code and description joined by " - ", and only cards last at P02
            ' remain.
            Assert.AreEqual("P02 - Tahsilde", frm.pozisyonEdit.Text)
            Assert.AreEqual({"K4", "K2"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
            ' The second button clears the text, and after the refresh all four cards return.
            frm.pozisyonEdit.PerformClick(frm.pozisyonEdit.Properties.Buttons(1))
            Assert.AreEqual("", frm.pozisyonEdit.Text)
            frm.btnYenile.PerformClick()
            Assert.AreEqual(4, frm.GridView1.RowCount)
            sec("P01")
            Assert.AreEqual({"K3", "K1"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
            ' The clear button also drops the position filter.
            frm.temizleButton.PerformClick()
            Assert.AreEqual(4, frm.GridView1.RowCount)
            frm.cskkartgroup.SelectedIndex = 1
            sec("P01")
            ' Kind (1, 1) together with P01 leaves only K1.
            Assert.AreEqual({"K1"}, Ortam.Kolon(frm.GridView1, "CSKPORTFOYNO"))
            frm.cskkartgroup.SelectedIndex = 0
            ' Going back to all kinds clears the chosen position as well.
            Assert.AreEqual("", frm.pozisyonEdit.Text)
            Assert.AreEqual(4, frm.GridView1.RowCount)
        End Using
    End Sub

    <Test>
    Public Sub OdaklananKartinHareketleriListelenir()
        Ortam.Sql("INSERT INTO CSNHAR (CSNHARREFNO, CSNHARSIRANO, CSNHARCSKOD, CSNHARTAR) VALUES ('F1', 1, 'K2', '2026-03-01'), ('F2', 1, 'K2', '2026-03-02'), ('F3', 1, 'K1', '2026-03-03')")
        Using frm As New FrmListCsnKart
            frm.Show()
            Ortam.Bekle()
            ' In the newest-first order K4, K3, K2, K1, row 2 is K2, so only K2's two movements
            ' must show.
            frm.GridView1.FocusedRowHandle = 2
            Ortam.Bekle()
            CollectionAssert.AreEquivalent({"F1", "F2"}, Ortam.Kolon(frm.GridView2, "CSNHARREFNO"))
            ' A start date beyond every due date empties the card list, and the movement grid must
            ' empty with it.
            frm.vadeBaslangicEdit.EditValue = #1/1/2030#
            frm.filtreleButton.PerformClick()
            Ortam.Bekle()
            Assert.AreEqual(0, frm.GridView1.RowCount)
            Assert.AreEqual(0, frm.GridView2.RowCount)
        End Using
    End Sub
    <Test>
    Public Sub SorguHatasiBildirilir_ListelerAcikKalir()
        ' Renaming the tables makes both lists' queries fail. The Finally block restores them,
        ' because every test shares the one server.
        Ortam.Sql("ALTER TABLE CSNKART RENAME TO CSNKART_YOK; ALTER TABLE CSNFIS RENAME TO CSNFIS_YOK")
        Try
            Using kart As New FrmListCsnKart, fis As New FrmListCsnFis
                ' Both watchers are armed before Show, because the error boxes come up while the
                ' forms load.
                Dim hatalar = {Ortam.Cevapla("Listeleme Hatası", "OK"), Ortam.Cevapla(ObredexCommon.Islemler.ApplicationName, "OK")}
                kart.Show()
                fis.Show()
                Ortam.Bekle(500)
                Assert.AreEqual({"Listeleme Hatası"}, hatalar(0))
                Assert.AreEqual({ObredexCommon.Islemler.ApplicationName}, hatalar(1))
                ' After the failure the filter button stays usable and the movement grid stays
                ' empty.
                Assert.IsTrue(kart.filtreleButton.Enabled)
                Assert.AreEqual(0, kart.GridView2.RowCount)
            End Using
        Finally
            Ortam.Sql("ALTER TABLE CSNKART_YOK RENAME TO CSNKART; ALTER TABLE CSNFIS_YOK RENAME TO CSNFIS")
        End Try
    End Sub
End Class
