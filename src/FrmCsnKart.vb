Public Class FrmCsnKart
    Private cstip As Integer
    Private mftip As Integer

    ''' <summary>
    ''' Readies the form for a new card of a kind: cs 1 çek, 2 senet; mf 1 müşteri, 2 firma, as on
    ''' the card-type chooser's buttons. EVRSIRANO and CSKDURUM are left to the caller.
    ''' </summary>
    Public Sub yeni_kart(ByVal cstip As Integer, ByVal mftip As Integer)
        Me.cstip = cstip
        Me.mftip = mftip
        Text = If(mftip = 1, "Müşteri ", "Firma ") & If(cstip = 1, "Çek", "Senet") & " Kartı"
    End Sub
End Class
