' Stand-in for DevExpress: the XtraEditors controls, each a plain WinForms control underneath.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode : [Default] : None : Horizontal : Vertical : End Enum
    Public Enum RadioGroupItemsLayout : [Default] : Column : Flow : End Enum

    ''' <summary>A panel that draws its Text as a caption band above its content when ShowCaption is on.</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize
        Private _showCaption As Boolean = True
        Private Const CaptionHeight As Integer = 24

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property CaptionImageOptions As New ImageOptions
        Public Property GroupStyle As GroupStyle
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim top = If(_showCaption, CaptionHeight, 2)
                Dim side = If(_showCaption AndAlso GroupStyle = GroupStyle.Title, 0, 2)
                Return New Rectangle(r.X + side, r.Y + top, Math.Max(0, r.Width - 2 * side), Math.Max(0, r.Height - top - side))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If Not _showCaption Then Return
            Dim band As New Rectangle(1, 1, Width - 2, CaptionHeight - 2)
            Using b As New SolidBrush(Color.FromArgb(225, 232, 243))
                e.Graphics.FillRectangle(b, band)
            End Using
            Dim x = 6
            Dim img = CaptionImageOptions.Image
            If img IsNot Nothing Then
                e.Graphics.DrawImage(img, x, (CaptionHeight - 16) \ 2, 16, 16)
                x += 20
            End If
            Using f As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, f, New Rectangle(x, 1, Width - x - 4, CaptionHeight - 2), ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels with a real SplitContainer between them; SplitterPosition is the splitter's distance.</summary>
    Public Class SplitContainerControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill, .FixedPanel = FixedPanel.Panel1}
        Private _pending As Integer = -1

        Public Sub New()
            Panel1.Dock = DockStyle.Fill
            Panel2.Dock = DockStyle.Fill
            _split.Panel1.Controls.Add(Panel1)
            _split.Panel2.Controls.Add(Panel2)
            Controls.Add(_split)
            AddHandler _split.SizeChanged, Sub(s, e) ApplyPosition()
        End Sub

        Public ReadOnly Property Panel1 As New SplitGroupPanel
        Public ReadOnly Property Panel2 As New SplitGroupPanel

        ''' <summary>True puts the panels side by side, False one above the other.</summary>
        Public Property Horizontal As Boolean
            Get
                Return _split.Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(_pending >= 0, _pending, _split.SplitterDistance)
            End Get
            Set(value As Integer)
                _pending = value
                ApplyPosition()
            End Set
        End Property

        ' The real splitter refuses distances that do not fit its current size, so a position set
        ' before the control is laid out waits until it fits.
        Private Sub ApplyPosition()
            If _pending < 0 Then Return
            Dim room = If(_split.Orientation = Orientation.Vertical, _split.Width, _split.Height) - _split.SplitterWidth - _split.Panel2MinSize
            If _pending < _split.Panel1MinSize OrElse _pending > room Then Return
            Try
                _split.SplitterDistance = _pending
                _pending = -1
            Catch ex As Exception
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Private _mode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        ''' <summary>
        ''' Appearance is never applied to the label in this stub, whereas the DevExpress
        ''' LabelControl paints its text with the appearance's font, colors and alignment.
        ''' </summary>
        Public Property Appearance As New AppearanceObject
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Of Appearance, only a font with Options.UseFont set is used, and only once, when the handle
    ''' is created. DevExpress also paints the appearance's colors and follows later changes to it.
    ''' </summary>
    Public Class SimpleButton
        Inherits Button
        Public Property Appearance As New AppearanceObject

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties.Changed = Sub()
                                     Text = Properties.Caption
                                     AutoCheck = Not Properties.ReadOnly
                                     CheckAlign = If(Properties.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
                                 End Sub
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A text box with optional side buttons. EditValue is the value, Text what the box shows; typing
    ''' sets EditValue to the text. The box's KeyDown is raised as this control's KeyDown with the same
    ''' KeyEventArgs, so a handler's SuppressKeyPress reaches the box.
    ''' </summary>
    Public Class TextEdit
        Inherits Control
        Private Shared ReadOnly Tips As New ToolTip
        Friend ReadOnly Box As New TextBox With {.BorderStyle = BorderStyle.FixedSingle}
        Friend ReadOnly SideButtons As New List(Of Button)
        Private ReadOnly _props As RepositoryItemTextEdit
        Protected Value As Object
        Private _showing As Boolean
        Private _tip As String = ""

        Public Sub New()
            _props = CreateProperties()
            _props.Changed = AddressOf ApplyProperties
            Controls.Add(Box)
            AddHandler Box.TextChanged, Sub(s, e)
                                            If Not _showing Then OnUserText()
                                            OnTextChanged(e)
                                        End Sub
            AddHandler Box.KeyDown, AddressOf BoxKeyDown
            AddHandler Box.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler Box.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler Box.Leave, Sub(s, e) OnBoxLeave()
            SetBounds(0, 0, 100, 20)
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _props
            End Get
        End Property

        ''' <summary>
        ''' StyleController and MenuManager are only stored here, whereas DevExpress takes the
        ''' editor's appearance from a StyleController and its context menus from a MenuManager.
        ''' </summary>
        Public Property StyleController As Object
        Public Property MenuManager As Object
        ''' <summary>
        ''' EnterMoveNextControl is only stored in this stub, whereas in DevExpress True makes the
        ''' Enter key move focus to the next control.
        ''' </summary>
        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return _tip
            End Get
            Set(value As String)
                _tip = If(value, "")
                Tips.SetToolTip(Box, _tip)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = value
            End Set
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                Value = v
                ShowValue()
            End Set
        End Property

        ''' <summary>Puts the text for the current value into the box without treating it as typing.</summary>
        Protected Sub ShowValue()
            _showing = True
            Try
                Box.Text = FormatValue(Value)
            Finally
                _showing = False
            End Try
        End Sub

        Protected Overridable Function FormatValue(v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            If _props.DisplayFormat.FormatType <> FormatType.None Then Return _props.DisplayFormat.GetDisplayText(v)
            Return Convert.ToString(v)
        End Function

        Protected Overridable Sub OnUserText()
            Value = Box.Text
        End Sub

        Protected Overridable Sub OnBoxLeave()
        End Sub

        Private Sub BoxKeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Protected Overridable Sub ApplyProperties()
            Box.ReadOnly = _props.ReadOnly
            If _props.MaxLength > 0 Then Box.MaxLength = _props.MaxLength
            Box.HideSelection = _props.HideSelection
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Box.Focus()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim right = Width
            For Each b In SideButtons
                Dim w = Math.Max(20, Math.Min(Height, 26))
                right -= w
                b.SetBounds(right, 0, w, Math.Max(Height, Box.Height))
            Next
            Box.SetBounds(0, Math.Max(0, (Height - Box.Height) \ 2), Math.Max(0, right), Box.Height)
        End Sub
    End Class

    ''' <summary>A TextEdit whose Properties.Buttons show as small real buttons raising ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick(sender As Object, e As ButtonPressedEventArgs)

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        ''' <summary>Acts as if the user clicked the given button.</summary>
        Public Sub PerformClick(button As EditorButton)
            OnButtonClick(button)
        End Sub

        Protected Overridable Sub OnButtonClick(button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Properties.TextEditStyle <> TextEditStyles.Standard Then Box.ReadOnly = True
            For Each b In SideButtons
                Controls.Remove(b)
                b.Dispose()
            Next
            SideButtons.Clear()
            For i = Properties.Buttons.Count - 1 To 0 Step -1
                Dim eb = Properties.Buttons(i)
                If Not eb.Visible Then Continue For
                Dim b As New Button With {.Tag = eb, .Enabled = eb.Enabled, .TabStop = False, .FlatStyle = FlatStyle.System,
                    .Text = If(eb.Caption <> "", eb.Caption, Glyph(eb.Kind)), .Padding = Padding.Empty, .Margin = Padding.Empty}
                If eb.ImageOptions.Image IsNot Nothing AndAlso eb.Caption = "" Then
                    b.FlatStyle = FlatStyle.Standard
                    b.Image = eb.ImageOptions.Image
                    b.Text = ""
                End If
                AddHandler b.Click, Sub(s, e) OnButtonClick(eb)
                SideButtons.Add(b)
                Controls.Add(b)
            Next
            PerformLayout()
        End Sub

        Private Shared Function Glyph(kind As ButtonPredefines) As String
            Select Case kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown : Return "▼"
                Case ButtonPredefines.Clear, ButtonPredefines.Close, ButtonPredefines.Delete : Return "×"
                Case ButtonPredefines.OK : Return "✓"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case Else : Return "…"
            End Select
        End Function
    End Class

    ''' <summary>
    ''' EditValue is a Date or Nothing. The drop-down button opens a calendar; typed text is read as a
    ''' date (in the display or mask format, or any form the culture reads) when EditValue is next asked
    ''' for or the editor is left. Empty text gives Nothing.
    ''' </summary>
    Public Class DateEdit
        Inherits ButtonEdit
        Private _typed As Boolean

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                If _typed Then ReadTypedText()
                Return Value
            End Get
            Set(v As Object)
                _typed = False
                If v Is Nothing OrElse v Is DBNull.Value Then
                    Value = Nothing
                ElseIf TypeOf v Is Date Then
                    Value = v
                Else
                    Value = ParseDate(Convert.ToString(v))
                End If
                ShowValue()
            End Set
        End Property

        Private ReadOnly Property DateFormat As String
            Get
                If Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.FormatString
                If Properties.Mask.EditMask <> "" Then Return Properties.Mask.EditMask
                Return "d"
            End Get
        End Property

        Protected Overrides Function FormatValue(v As Object) As String
            If TypeOf v Is Date Then Return CDate(v).ToString(DateFormat)
            Return ""
        End Function

        Protected Overrides Sub OnUserText()
            _typed = True
        End Sub

        Protected Overrides Sub OnBoxLeave()
            If _typed Then
                ReadTypedText()
                ShowValue()
            End If
        End Sub

        Private Sub ReadTypedText()
            _typed = False
            If Box.Text.Trim() = "" Then
                Value = Nothing
            Else
                Dim d = ParseDate(Box.Text)
                If d IsNot Nothing Then Value = d
            End If
        End Sub

        Private Function ParseDate(s As String) As Object
            Dim d As Date
            Dim formats = {DateFormat, Properties.Mask.EditMask, "dd.MM.yyyy", "d"}.Where(Function(f) f <> "").ToArray()
            If Date.TryParseExact(s.Trim(), formats, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) Then Return d
            If Date.TryParse(s, d) Then Return d
            Return Nothing
        End Function

        Protected Overrides Sub OnButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Combo OrElse button.Kind = ButtonPredefines.DropDown Then ShowCalendar()
            MyBase.OnButtonClick(button)
        End Sub

        Private Sub ShowCalendar()
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            Dim current = EditValue
            If TypeOf current Is Date Then cal.SetDate(CDate(current))
            Dim drop As New ToolStripDropDown With {.Padding = Padding.Empty}
            drop.Items.Add(New ToolStripControlHost(cal) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
            AddHandler cal.DateSelected, Sub(s, e)
                                             EditValue = e.Start.Date
                                             drop.Close()
                                         End Sub
            drop.Show(Me, New Point(0, Height))
        End Sub
    End Class

    ''' <summary>
    ''' Here this is only a ButtonEdit: its drop-down button raises ButtonClick but opens no list.
    ''' The DevExpress ComboBoxEdit drops down Properties.Items for the user to pick from.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemComboBox
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' There is no lookup popup in this stub: the drop-down button only raises ButtonClick, and
    ''' EditValue becomes the typed text. DevExpress shows the rows of Properties.DataSource and
    ''' sets EditValue to the chosen row's ValueMember.
    ''' </summary>
    Public Class LookUpEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemLookUpEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Here this shows as a plain text box with side buttons, whereas the DevExpress BreadCrumbEdit
    ''' draws its path as clickable node segments.
    ''' </summary>
    Public Class BreadCrumbEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemBreadCrumbEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemBreadCrumbEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemBreadCrumbEdit)
            End Get
        End Property
    End Class

    Public Class BreadCrumbNode
        Public Property Caption As String = ""
        Public Property Value As Object
    End Class

    ''' <summary>Properties.Items shown as radio buttons. SelectedIndex is -1 until one is chosen.</summary>
    Public Class RadioGroup
        Inherits Control
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _index As Integer = -1
        Private _showing As Boolean
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Properties.Changed = AddressOf Rebuild
            SetBounds(0, 0, 100, 96)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemRadioGroup

        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then value = -1
                If value = _index Then Return
                _index = value
                ShowSelection()
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowSelection()
            _showing = True
            For i = 0 To _buttons.Count - 1
                _buttons(i).Checked = (i = _index)
            Next
            _showing = False
        End Sub

        Private Sub Rebuild()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For i = 0 To Properties.Items.Count - 1
                Dim idx = i
                Dim rb As New RadioButton With {.Text = Properties.Items(i).Description, .AutoSize = False}
                AddHandler rb.CheckedChanged, Sub(s, e)
                                                  If Not _showing AndAlso rb.Checked Then SelectedIndex = idx
                                              End Sub
                _buttons.Add(rb)
                Controls.Add(rb)
            Next
            If _index >= _buttons.Count Then _index = -1
            ShowSelection()
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim n = _buttons.Count
            If n = 0 Then Return
            Dim cols = If(Properties.Columns > 0, Properties.Columns, n)
            Dim rows = (n + cols - 1) \ cols
            Dim w = Math.Max(1, ClientSize.Width \ cols)
            Dim h = Math.Max(1, ClientSize.Height \ rows)
            For i = 0 To n - 1
                Dim bh = Math.Min(h, 22)
                _buttons(i).SetBounds((i Mod cols) * w + 4, (i \ cols) * h + (h - bh) \ 2, w - 6, bh)
            Next
        End Sub
    End Class

    ''' <summary>Shows a real WinForms message box and returns the user's answer.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The call goes straight to the system MessageBox.Show, whereas DevExpress shows its own
        ''' skinned dialog form.
        ''' </summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class
End Namespace
