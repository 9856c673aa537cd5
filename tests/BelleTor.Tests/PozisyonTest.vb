Imports BelleTor

''' <summary>FrmListCsnPozisyon: positions narrowed by the given types, picking and cancelling.</summary>
Public Class PozisyonTest
    <SetUp>
    Public Sub Hazirla()
        Ortam.Bosalt()
        ' In (cs, mf, gc) order the positions are P01 (1,1,1), P02 (1,2,2) and P03 (2,1,1).
        Ortam.Sql("INSERT INTO CSNPOZTIP (CSNPOZKOD, CSNPOZACIKLAMA, CSNPOZMUHKODU, CSNPOZCSTIP, CSNPOZMFTIP, CSNPOZGCTIP) VALUES ('P01', 'Portföyde', '101', 1, 1, 1), ('P02', 'Tahsilde', '102', 1, 2, 2), ('P03', 'İade', '103', 2, 1, 1)")
    End Sub

    ''' <summary>
    ''' Returns the codes listed under the three type filters, in shown order. The form is disposed
    ''' before the next call.
    ''' </summary>
    Private Shared Function Kodlar(ByVal cs As String, ByVal mf As String, ByVal gc As String) As String()
        Using frm As New FrmListCsnPozisyon(cs, mf, gc)
            frm.Show()
            Ortam.Bekle()
            Return Ortam.Kolon(frm.GridView1, "CSNPOZKOD")
        End Using
    End Function

    <Test>
    Public Sub VerilenTiplerListeyiDaraltir_BosTiplerTumunuListeler()
        ' Nothing and empty mean no filter, and " 1 " is trimmed. mf 1 therefore leaves P01 and
        ' P03.
        Assert.AreEqual({"P01", "P03"}, Kodlar(Nothing, " 1 ", ""))
        Assert.AreEqual({"P01"}, Kodlar("1", "1", "1"))
        Assert.AreEqual({"P02"}, Kodlar("", "", "2"))
        Assert.AreEqual({"P01", "P02", "P03"}, Kodlar("", "", ""))
    End Sub

    <Test>
    Public Sub CiftTiklamaSecer_SatirYoksaUyarir_EscapeIptalEder()
        Dim hedef As New DevExpress.XtraEditors.ButtonEdit
        ' Once the dialog shows, the watcher double-clicks row 1 (P02). This closes the dialog
        ' with OK and writes the code into the target edit.
        Dim frm As New FrmListCsnPozisyon("", "", "", hedef)
        Ortam.Cevapla(frm.Text, Nothing,
                      Sub(f)
                          frm.GridView1.FocusedRowHandle = 1
                          Ortam.CiftTikla(frm.GridControl1)
                      End Sub)
        Assert.AreEqual(DialogResult.OK, frm.ShowDialog())
        Assert.AreEqual("P02", frm.SelectedPositionCode)
        Assert.AreEqual("Tahsilde", frm.SelectedPositionDescription)
        Assert.AreEqual("P02", hedef.Text)

        ' With no positions left, the double-click raises a box, which a nested watcher armed
        ' first answers. Escape then cancels the dialog, and the selected code stays empty.
        Ortam.Bosalt()
        Dim bos As New FrmListCsnPozisyon("", "", "")
        Dim mesaj As List(Of String) = Nothing
        Ortam.Cevapla(bos.Text, Nothing,
                      Sub(f)
                          mesaj = Ortam.Cevapla("Pozisyon Seçimi", "OK")
                          Ortam.CiftTikla(bos.GridControl1)
                          Ortam.TusBas(bos.GridControl1, Keys.Escape)
                      End Sub)
        Assert.AreEqual(DialogResult.Cancel, bos.ShowDialog())
        Assert.AreEqual({"Pozisyon Seçimi"}, mesaj)
        Assert.AreEqual("", bos.SelectedPositionCode)
    End Sub
End Class
