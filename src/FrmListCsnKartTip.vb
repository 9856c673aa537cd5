''' <summary>
''' Offers four buttons that each start a new card on a FrmCsnKart form, each with a different pair
''' of arguments, and then closes this picker. If the picker was built with an existing FrmCsnKart,
''' the chosen pair goes to that form's yeni_kart. Otherwise a new FrmCsnKart is created and given
''' the same pair. Its EVRSIRANO and CSKDURUM boxes are then filled, and it is shown non-modally.
''' </summary>
Public Class FrmListCsnKartTip
    ''' <summary>
    ''' Stays Nothing when the parameterless constructor is used, so every button then takes the
    ''' new-form branch.
    ''' </summary>
    Private csnKartForm As FrmCsnKart
    Private Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Keeps the given form so the buttons call yeni_kart on it instead of opening another
    ''' FrmCsnKart.
    ''' </summary>
    Public Sub New(ByVal ffrmcsnkart As FrmCsnKart)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.csnKartForm = ffrmcsnkart
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try


            If Not Me.csnKartForm Is Nothing Then
                Me.csnKartForm.yeni_kart(1, 1)
            Else

                ' Only the new form gets EVRSIRANO set to the button's number (button 2 gives "2")
                ' and CSKDURUM set to "yeni". The existing-form branch leaves those boxes as they
                ' are.
                Dim frm As New FrmCsnKart
                frm.yeni_kart(1, 1)
                frm.EVRSIRANO.Text = "1"
                frm.CSKDURUM.Text = "yeni"
                frm.Show()

            End If

            ' Closes only when the call succeeds. On an exception, Msg.Hata reports it and the
            ' picker stays open.
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as button 1 with second argument 2, so button 2 passes (1, 2).
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try


            If Not Me.csnKartForm Is Nothing Then
                Me.csnKartForm.yeni_kart(1, 2)
            Else

                Dim frm As New FrmCsnKart
                frm.yeni_kart(1, 2)
                frm.EVRSIRANO.Text = "2"
                frm.CSKDURUM.Text = "yeni"
                frm.Show()

            End If

            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try


    End Sub
    ''' <summary>
    ''' Buttons 3 and 4 switch the first argument to 2: button 3 passes (2, 1) and button 4 passes
    ''' (2, 2).
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Try


            If Not Me.csnKartForm Is Nothing Then
                Me.csnKartForm.yeni_kart(2, 1)
            Else

                Dim frm As New FrmCsnKart
                frm.yeni_kart(2, 1)
                frm.EVRSIRANO.Text = "3"
                frm.CSKDURUM.Text = "yeni"
                frm.Show()

            End If

            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Try


            If Not Me.csnKartForm Is Nothing Then
                Me.csnKartForm.yeni_kart(2, 2)
            Else

                Dim frm As New FrmCsnKart
                frm.yeni_kart(2, 2)
                frm.EVRSIRANO.Text = "4"
                frm.CSKDURUM.Text = "yeni"
                frm.Show()

            End If

            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try


    End Sub
End Class
