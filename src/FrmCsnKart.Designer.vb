<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCsnKart
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.EVRSIRANO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CSKDURUM = New DevExpress.XtraEditors.TextEdit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Evrak Sıra No"
        '
        'EVRSIRANO
        '
        Me.EVRSIRANO.Location = New System.Drawing.Point(110, 12)
        Me.EVRSIRANO.Name = "EVRSIRANO"
        Me.EVRSIRANO.Size = New System.Drawing.Size(150, 20)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Durum"
        '
        'CSKDURUM
        '
        Me.CSKDURUM.Location = New System.Drawing.Point(110, 38)
        Me.CSKDURUM.Name = "CSKDURUM"
        Me.CSKDURUM.Size = New System.Drawing.Size(150, 20)
        '
        'FrmCsnKart
        '
        Me.ClientSize = New System.Drawing.Size(284, 72)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.EVRSIRANO)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.CSKDURUM)
        Me.Name = "FrmCsnKart"
        Me.Text = "Çek/Senet Kartı"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EVRSIRANO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CSKDURUM As DevExpress.XtraEditors.TextEdit
End Class
