Imports System.Configuration
Imports ObredexCommon

Public Module Program
    ''' <summary>Runs the screen named by the first argument (FrmListCsnFis when none is given).</summary>
    Sub Main(ByVal args As String())
        Ayarla()
        Application.EnableVisualStyles()
        Dim ekran As Form
        Select Case If(args.Length > 0, args(0), "FrmListCsnFis")
            Case "FrmListCsnKart" : ekran = New FrmListCsnKart
            Case "FrmListCsnKartTip" : ekran = New FrmListCsnKartTip
            Case "FrmCsnFis" : ekran = New FrmCsnFis
            Case Else : ekran = New FrmListCsnFis
        End Select
        ' The program ends when its last window closes, so a screen that the first one opens
        ' (the card form from FrmListCsnKartTip) outlives it.
        Dim bitir As EventHandler = Nothing
        bitir = Sub(s, e)
                    If Application.OpenForms.Count > 0 Then Return
                    RemoveHandler Application.Idle, bitir
                    Application.ExitThread()
                End Sub
        AddHandler Application.Idle, bitir
        ekran.Show()
        Application.Run()
    End Sub

    ''' <summary>Fills Islemler from the program's .config.</summary>
    Public Sub Ayarla()
        Dim ayar = ConfigurationManager.AppSettings
        Islemler.Command.Connection.ConnectionString = ayar("ConnectionString")
        Islemler.SirketName = ayar("SirketName")
        Islemler.KulKod = ayar("KulKod")
        Islemler.KulInfo.KULYETKIKOD = ayar("KulYetkiKod")
        Islemler.LayoutPath = ayar("LayoutPath")
        Islemler.ApplicationName = ayar("ApplicationName")
    End Sub
End Module
