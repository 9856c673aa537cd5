''' <summary>
''' The program's shared settings. The start fills them from the program's .config; the screens
''' open their own connections with Command.Connection.ConnectionString and name the company
''' database as SirketName..TABLE.
''' </summary>
Public Module Islemler
    Public ApplicationName As String = String.Empty
    Public Command As New SqlClient.SqlCommand With {.Connection = New SqlClient.SqlConnection()}
    Public SirketName As String = String.Empty
    Public LayoutPath As String = String.Empty
    Public KulKod As String = String.Empty
    Public KulInfo As New KullaniciBilgisi

    Public Class KullaniciBilgisi
        Public KULYETKIKOD As String = String.Empty
    End Class
End Module
