' Stand-in for DevExpress: LayoutControl keeps controls where the designer placed them and adds item captions beside them (XtraLayout).
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility : Always : Never : OnlyInCustomization : OnlyInRuntime : End Enum
End Namespace

Namespace DevExpress.XtraLayout
    Public Enum TextAlignModeItem : UseParentOptions : CustomSize : AutoSize : End Enum
    Public Enum SizeConstraintsType : [Default] : SupportHorzAlignment : Custom : End Enum

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Friend CaptionLabel As Label
        Private _text As String = ""
        Private _visibility As LayoutVisibility

        Public Property Name As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property AllowHotTrack As Boolean = True
        ''' <summary>
        ''' MaxSize, MinSize, SizeConstraintsType, TextAlignMode and BestFitWeight are only stored
        ''' in this stub and nothing reads them, whereas the real layout uses the size constraints
        ''' when it sizes items.
        ''' </summary>
        Public Property MaxSize As Size
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property BestFitWeight As Integer = 100
        Public Property AppearanceItemCaption As New AppearanceObject

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If CaptionLabel IsNot Nothing Then CaptionLabel.Text = _text
            End Set
        End Property

        Public Property Visibility As LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As LayoutVisibility)
                _visibility = value
                Dim shown = value <> LayoutVisibility.Never AndAlso value <> LayoutVisibility.OnlyInCustomization
                If CaptionLabel IsNot Nothing Then CaptionLabel.Visible = shown
                Dim item = TryCast(Me, LayoutControlItem)
                If item?.Control IsNot Nothing AndAlso item.Control.Parent IsNot Nothing Then item.Control.Visible = shown
            End Set
        End Property

        Friend ReadOnly Property Shown As Boolean
            Get
                Return _visibility <> LayoutVisibility.Never AndAlso _visibility <> LayoutVisibility.OnlyInCustomization
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property GroupStyle As GroupStyle
    End Class

    ''' <summary>
    ''' The designer has already put each control at its laid-out place, so the controls stay where
    ''' they are; each item's Text becomes a label left of its control, SimpleLabelItems become labels,
    ''' groups with borders get a GroupBox frame (with the group's caption), and hidden items hide their control.
    ''' </summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Private Const ItemPadding As Integer = 2
        Private ReadOnly _added As New List(Of Control)
        Private _arranged As Boolean

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property HiddenItems As New List(Of BaseLayoutItem)
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm

        Private Function TextWidth(item As BaseLayoutItem) As Integer
            If item.TextSize.Width > 0 Then Return item.TextSize.Width
            Return TextRenderer.MeasureText(item.Text, Font).Width
        End Function

        ' Where item coordinates (0,0) of the group fall in this control, read from one of its own
        ' items whose control the designer placed; Nothing when it has none.
        Private Function Measured(g As LayoutControlGroup) As Point?
            For Each item In g.Items.OfType(Of LayoutControlItem)()
                If item.Control Is Nothing OrElse Not item.Shown Then Continue For
                Dim textPart = If(item.TextVisible AndAlso item.Text <> "", TextWidth(item) + item.TextToControlDistance, 0)
                Return New Point(item.Control.Left - textPart - ItemPadding - item.Location.X, item.Control.Top - ItemPadding - item.Location.Y)
            Next
            For Each child In g.Items.OfType(Of LayoutControlGroup)()
                Dim o = Measured(child)
                If o.HasValue Then
                    Dim inset = Indent(child)
                    Return New Point(o.Value.X - child.Location.X - inset.X, o.Value.Y - child.Location.Y - inset.Y)
                End If
            Next
            Return Nothing
        End Function

        Private Shared Function Indent(g As LayoutControlGroup) As Point
            If Not g.GroupBordersVisible Then Return Point.Empty
            ' These frame insets are fixed pixel counts in this stub, and item positions inside a
            ' group are computed from them when no control in that group gives its offset; the
            ' real LayoutControl takes group padding and caption height from its own options and
            ' paint style.
            Return New Point(10, If(g.TextVisible AndAlso g.Text <> "", 31, 10))
        End Function

        Private Sub Place(g As LayoutControlGroup, origin As Point)
            For Each item In g.Items
                Dim child = TryCast(item, LayoutControlGroup)
                If child IsNot Nothing Then
                    If child.GroupBordersVisible AndAlso child.Shown Then
                        ' A GroupBox behind the controls draws the frame, so it scales with them.
                        Dim frame As New GroupBox With {.Text = If(child.TextVisible, child.Text, ""), .Bounds = New Rectangle(origin + CType(child.Location, Size), child.Size)}
                        _added.Add(frame)
                        Controls.Add(frame)
                    End If
                    Dim inset = Indent(child)
                    Place(child, If(Measured(child), New Point(origin.X + child.Location.X + inset.X, origin.Y + child.Location.Y + inset.Y)))
                    Continue For
                End If
                Dim ci = TryCast(item, LayoutControlItem)
                If ci?.Control IsNot Nothing Then
                    If Not ci.Shown OrElse HiddenItems.Contains(ci) Then
                        ci.Control.Visible = False
                    ElseIf ci.TextVisible AndAlso ci.Text <> "" Then
                        Dim c = ci.Control
                        Dim w = TextWidth(ci)
                        AddLabel(ci, New Rectangle(c.Left - w - ci.TextToControlDistance, c.Top, w + 2, Math.Max(c.Height, 20)), ContentAlignment.MiddleLeft)
                    End If
                ElseIf TypeOf item Is SimpleLabelItem AndAlso item.Shown Then
                    Dim align = If(item.AppearanceItemCaption.TextOptions.HAlignment = HorzAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft)
                    Dim lbl = AddLabel(item, New Rectangle(origin + CType(item.Location, Size), item.Size), align)
                    If item.AppearanceItemCaption.Options.UseBackColor Then lbl.BackColor = item.AppearanceItemCaption.BackColor
                End If
            Next
        End Sub

        Private Function AddLabel(item As BaseLayoutItem, bounds As Rectangle, align As ContentAlignment) As Label
            Dim lbl As New Label With {.Text = item.Text, .AutoSize = False, .TextAlign = align, .Bounds = bounds, .BackColor = Color.Transparent}
            item.CaptionLabel = lbl
            _added.Add(lbl)
            Controls.Add(lbl)
            Return lbl
        End Function

        ''' <summary>Adds the captions, labels and frames for the items under Root (again).</summary>
        Private Sub Arrange()
            _arranged = True
            For Each c In _added
                Controls.Remove(c)
                c.Dispose()
            Next
            _added.Clear()
            If Root Is Nothing Then Return
            Place(Root, If(Measured(Root), New Point(ItemPadding, ItemPadding)))
            For Each frame In _added.OfType(Of GroupBox)()
                frame.SendToBack()
            Next
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not _arranged Then Arrange()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Arrange()
        End Sub
    End Class
End Namespace
