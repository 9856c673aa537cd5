' Stand-in for DevExpress: shared enums, appearance, format and shortcut settings (DevExpress.Utils, DevExpress.Data).
Namespace DevExpress.Utils
    Public Enum HorzAlignment : [Default] : Near : Center : Far : End Enum
    Public Enum VertAlignment : [Default] : Top : Center : Bottom : End Enum
    Public Enum FormatType : None : Numeric : DateTime : Custom : End Enum
    Public Enum DefaultBoolean : [True] : [False] : [Default] : End Enum
    Public Enum ToolTipAnchor : [Default] : [Object] : Cursor : End Enum
    Public Enum GroupStyle : [Default] : Light : Inherited : Card : Title : End Enum

    ''' <summary>A collection with AddRange that tells its owner when it changes.</summary>
    Public Class NotifyCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Friend Changed As Action

        Public Sub AddRange(values As IEnumerable(Of T))
            For Each v In values
                Items.Add(v)
            Next
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed?.Invoke()
        End Sub
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class AppearanceObject
        ''' <summary>
        ''' Assigning Font, ForeColor, BackColor or BorderColor in this stub leaves the matching Use
        ''' option in Options unchanged, unlike DevExpress, where assigning an appearance setting
        ''' turns its Use option on.
        ''' </summary>
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>How a value is turned into the text shown for it.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Dim fmt = FormatString
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(fmt) Then
                If TypeOf value Is Date Then fmt = "d" Else Return Convert.ToString(value)
            End If
            Try
                If fmt.Contains("{0") Then Return String.Format(fmt, value)
                Return String.Format("{0:" & fmt & "}", value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class ImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class

    Public Class FormIconOptions
        Private ReadOnly _form As Form
        Private _icon As Icon
        Friend Sub New(form As Form)
            _form = form
        End Sub
        Public Property Image As Image
        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                If value IsNot Nothing Then _form.Icon = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum SummaryItemType : Sum : Min : Max : Count : Average : Custom : None : End Enum
End Namespace
