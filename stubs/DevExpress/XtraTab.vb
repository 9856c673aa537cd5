' Stand-in for DevExpress: XtraTabControl and XtraTabPage are a WinForms TabControl and TabPages (XtraTab).
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Class XtraTabPage
        Inherits TabPage
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _pending As XtraTabPage
        Private _showHeader As DefaultBoolean = DefaultBoolean.Default

        Public Property MaxTabPageWidth As Integer
        Public Property TabPageWidth As Integer
        Public Property PaintStyleName As String = ""

        ''' <summary>A page set before it is added is selected once it is added.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then
                    _pending = value
                Else
                    SelectedTab = value
                End If
            End Set
        End Property

        ''' <summary>False hides the row of tab headers.</summary>
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                ' Setting True or Default after False leaves the headers hidden in this stub,
                ' since the appearance and item size are never restored; DevExpress shows them
                ' again.
                If value = DefaultBoolean.False Then
                    Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _pending Then
                _pending = Nothing
                SelectedTab = DirectCast(e.Control, TabPage)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
