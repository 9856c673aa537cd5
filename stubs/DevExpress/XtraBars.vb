' Stand-in for DevExpress: bars and bar items shown as WinForms ToolStrips on the BarManager's form (XtraBars).
Imports DevExpress.Utils

Namespace DevExpress.XtraBars
    Public Enum BarDockStyle : None : Left : Top : Right : Bottom : Standalone : End Enum
    <Flags> Public Enum BarLinkUserDefines : None = 0 : PaintStyle = 1 : Caption = 2 : Glyph = 4 : Width = 8 : End Enum
    Public Enum BarItemPaintStyle : Standard : Caption : CaptionInMenu : CaptionGlyph : End Enum
    Public Enum BarItemCaptionAlignment : Left : Top : Right : Bottom : End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class OptionsBar
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawBorder As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property DrawSizeGrip As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    ''' <summary>One item placed on a bar or sub-menu; BeginGroup puts a separator before it.</summary>
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.PaintStyle = paintStyle
        End Sub
        ''' <summary>
        ''' In this stub keyTip, beginGroup, mostRecentlyUsed, visible, width and glyph are dropped.
        ''' A link built with beginGroup True therefore gets no separator, whereas DevExpress starts
        ''' a new group before it.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean, mostRecentlyUsed As Boolean,
                       visible As Boolean, width As Integer, glyph As Image, paintStyle As BarItemPaintStyle)
            ' Only the settings named in userDefine are in force; the designers name PaintStyle alone.
            Me.Item = item
            Me.PaintStyle = paintStyle
            If (userDefine And BarLinkUserDefines.PaintStyle) = 0 Then Me.PaintStyle = BarItemPaintStyle.Standard
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Public ReadOnly Property PaintStyle As BarItemPaintStyle
    End Class

    ''' <summary>A command; each place it is shown is a ToolStrip item whose click raises ItemClick.</summary>
    Public MustInherit Class BarItem
        Inherits Component
        Friend ReadOnly Links As New List(Of ToolStripItem)
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property ImageOptions As New ImageOptions
        Public Property ItemShortcut As BarShortcut

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                For Each l In Links
                    l.Text = _caption
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each l In Links
                    l.Enabled = value
                Next
            End Set
        End Property

        ''' <summary>Acts as a user's click: raises ItemClick when the item is enabled.</summary>
        Public Sub PerformClick()
            If _enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs())
        End Sub

        Friend Overridable Function CreateLink(inMenu As Boolean, style As BarItemPaintStyle) As ToolStripItem
            Dim img = If(ImageOptions.Image, ImageOptions.LargeImage)
            Dim t As ToolStripItem = If(inMenu, New ToolStripMenuItem(Caption, img), New ToolStripButton(Caption, img))
            ' On a bar, CaptionInMenu shows both the image and the caption in this stub.
            ' DevExpress shows only the image on a bar and keeps the caption for menus.
            If Not inMenu Then t.DisplayStyle = If(img Is Nothing OrElse style = BarItemPaintStyle.Caption, ToolStripItemDisplayStyle.Text,
                If(style = BarItemPaintStyle.Standard, ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText))
            AddHandler t.Click, Sub(s, e) PerformClick()
            Return Track(t)
        End Function

        Protected Function Track(t As ToolStripItem) As ToolStripItem
            t.Enabled = _enabled
            t.Name = Name
            t.Tag = Me
            Links.Add(t)
            Return t
        End Function

        Friend Shared Sub AddLinks(target As ToolStripItemCollection, infos As IEnumerable(Of LinkPersistInfo), inMenu As Boolean)
            For Each info In infos
                If info.Item Is Nothing Then Continue For
                If info.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                target.Add(info.Item.CreateLink(inMenu, info.PaintStyle))
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
        Public Property CaptionAlignment As BarItemCaptionAlignment = BarItemCaptionAlignment.Bottom

        Friend Overrides Function CreateLink(inMenu As Boolean, style As BarItemPaintStyle) As ToolStripItem
            Dim t = MyBase.CreateLink(inMenu, style)
            ' A CaptionAlignment of Left or Right still puts the caption under the image in this
            ' stub. DevExpress places the caption beside the glyph on that side.
            t.TextImageRelation = If(CaptionAlignment = BarItemCaptionAlignment.Top, TextImageRelation.TextAboveImage, TextImageRelation.ImageAboveText)
            Return t
        End Function
    End Class

    ''' <summary>A drop-down holding its own links.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Friend Overrides Function CreateLink(inMenu As Boolean, style As BarItemPaintStyle) As ToolStripItem
            Dim img = If(ImageOptions.Image, ImageOptions.LargeImage)
            Dim t As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(Caption, img), New ToolStripDropDownButton(Caption, img))
            AddLinks(t.DropDownItems, LinksPersistInfo, True)
            Return Track(t)
        End Function
    End Class

    Public Class Bar
        Inherits Component
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public Property OptionsBar As New OptionsBar
        Public Property StandaloneBarDockControl As StandaloneBarDockControl
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
    End Class

    ''' <summary>The strip of form edge where bars docked on that side are shown.</summary>
    Public Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager
    End Class

    Public Class StandaloneBarDockControl
        Inherits BarDockControl
        Public Property IsVertical As Boolean
    End Class

    ''' <summary>
    ''' Shows each bar as a ToolStrip: in the dock control on the bar's side (or straight on Form), or in
    ''' its StandaloneBarDockControl.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly _strips As New List(Of ToolStrip)
        Private _form As Control
        Private _built As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer
        Public Property DockManager As Docking.DockManager

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If value Is Nothing Then Return
                AddHandler value.HandleCreated, Sub(s, e)
                                                    If Not _built Then Build()
                                                End Sub
            End Set
        End Property

        ''' <summary>(Re)creates the ToolStrips for all bars.</summary>
        Private Sub Build()
            _built = True
            For Each s In _strips
                s.Parent?.Controls.Remove(s)
                s.Dispose()
            Next
            _strips.Clear()
            For Each item In Items
                item.Links.Clear()
            Next
            ' Bars become plain ToolStrips here, so DockRow, DockCol, FloatLocation, FloatSize and
            ' OptionsBar have no effect. DevExpress uses these settings to order bars within a
            ' dock and to float them.
            For Each bar In Bars
                Dim strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Text = bar.Text, .Name = bar.BarName}
                BarItem.AddLinks(strip.Items, bar.LinksPersistInfo, False)
                Dim host As Control
                If bar.DockStyle = BarDockStyle.Standalone AndAlso bar.StandaloneBarDockControl IsNot Nothing Then
                    host = bar.StandaloneBarDockControl
                    If bar.StandaloneBarDockControl.IsVertical Then strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                    strip.Dock = System.Windows.Forms.DockStyle.Fill
                Else
                    Dim side = System.Windows.Forms.DockStyle.Top
                    Select Case bar.DockStyle
                        Case BarDockStyle.Bottom : side = System.Windows.Forms.DockStyle.Bottom
                        Case BarDockStyle.Left : side = System.Windows.Forms.DockStyle.Left
                        Case BarDockStyle.Right : side = System.Windows.Forms.DockStyle.Right
                    End Select
                    If side = System.Windows.Forms.DockStyle.Left OrElse side = System.Windows.Forms.DockStyle.Right Then strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                    strip.Dock = side
                    host = DockControls.FirstOrDefault(Function(d) d.Dock = side AndAlso Not TypeOf d Is StandaloneBarDockControl)
                    If host Is Nothing Then host = _form
                End If
                If host Is Nothing Then Continue For
                host.Controls.Add(strip)
                _strips.Add(strip)
                If TypeOf host Is BarDockControl AndAlso Not TypeOf host Is StandaloneBarDockControl Then
                    Dim total = host.Controls.OfType(Of ToolStrip).Sum(Function(t) If(t.Dock = System.Windows.Forms.DockStyle.Top OrElse t.Dock = System.Windows.Forms.DockStyle.Bottom, t.Height, t.Width))
                    If strip.Dock = System.Windows.Forms.DockStyle.Top OrElse strip.Dock = System.Windows.Forms.DockStyle.Bottom Then host.Height = total Else host.Width = total
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking
    ''' <summary>Dock panels are not used by these screens; the manager only keeps its settings.</summary>
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Form As Control
        Public Property MenuManager As Object
        Public ReadOnly Property TopZIndexControls As New List(Of String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
