' Stand-in for DevExpress: XtraForm is a plain WinForms Form.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form

        Public Sub New()
            IconOptions = New Utils.FormIconOptions(Me)
        End Sub

        Public ReadOnly Property IconOptions As Utils.FormIconOptions
    End Class
End Namespace
