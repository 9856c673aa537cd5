' Stand-in for DevExpress: editor settings (repository items), editor buttons and masks (XtraEditors.Repository/Controls/Mask).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType : None : DateTime : DateTimeAdvancingCaret : Numeric : RegEx : Regular : Simple : Custom : End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines : Glyph : Close : Ellipsis : Combo : DropDown : Search : Clear : Delete : OK : Plus : Minus : End Enum
    Public Enum BorderStyles : NoBorder : Simple : Flat : HotFlat : UltraFlat : Style3D : Office2003 : [Default] : End Enum
    Public Enum TextEditStyles : Standard : DisableTextEditor : HideTextEditor : End Enum
    Public Enum StyleIndeterminate : Unchecked : Grayed : Inactive : End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
    End Class

    ''' <summary>A button shown at the side of a ButtonEdit; Kind says what it is for.</summary>
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' In this stub the appearance arguments, superTip and toolTipAnchor are ignored.
        ''' DevExpress applies them to the button.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As AppearanceObject, appearanceHovered As AppearanceObject, appearancePressed As AppearanceObject,
                       appearanceDisabled As AppearanceObject, toolTip As String, tag As Object, superTip As Object,
                       toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut
            Me.ToolTip = toolTip
            Me.Tag = tag
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageOptions As New EditorButtonImageOptions
        Public Property Shortcut As KeyShortcut
        Public Property ToolTip As String = ""
        Public Property Tag As Object
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>Settings of an editor; Changed tells the editor to show them again.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend Changed As Action
        Private _readOnly As Boolean

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property Appearance As New AppearanceObject
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                Notify()
            End Set
        End Property

        Protected Sub Notify()
            Changed?.Invoke()
        End Sub

        ''' <summary>
        ''' This stub leaves the body empty, so each setting changed before EndInit notifies the
        ''' editor at once. DevExpress holds such updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Notify()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer

        Public Property Mask As New Mask.MaskProperties
        Public Property DisplayFormat As New FormatInfo
        Public Property EditFormat As New FormatInfo
        Public Property HideSelection As Boolean = True
        Public Property NullText As String = ""
        Public Property NullValuePrompt As String = ""
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                Notify()
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles

        Public Sub New()
            Buttons.Changed = AddressOf Notify
        End Sub

        Public ReadOnly Property Buttons As New NotifyCollection(Of EditorButton)
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value
                Notify()
            End Set
        End Property
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemBreadCrumbEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Nodes As New NotifyCollection(Of BreadCrumbNode)
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Private _glyph As HorzAlignment

        Public Property NullStyle As StyleIndeterminate
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Notify()
            End Set
        End Property
        Public Property GlyphAlignment As HorzAlignment
            Get
                Return _glyph
            End Get
            Set(value As HorzAlignment)
                _glyph = value
                Notify()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Private _columns As Integer

        Public Sub New()
            Items.Changed = AddressOf Notify
        End Sub

        Public ReadOnly Property Items As New NotifyCollection(Of RadioGroupItem)
        Public Property ItemsLayout As RadioGroupItemsLayout
        Public Property Columns As Integer
            Get
                Return _columns
            End Get
            Set(value As Integer)
                _columns = value
                Notify()
            End Set
        End Property
    End Class
End Namespace
