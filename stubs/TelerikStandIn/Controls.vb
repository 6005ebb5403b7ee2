' Stand-in for Telerik's WinForms controls (forms, inputs, buttons, panels): written for this project
' from the callers in src/, on Windows Forms; not the maker's code. Each control inherits the Windows
' Forms control it replaces, so code that walks controls by those types (Clear_All) sees them.

Namespace Telerik.WinControls
    ''' <summary>
    ''' Telerik's TextChangingEventArgs also carries the old value. This one carries only NewValue,
    ''' and during the event the old text is read from the box's Text.
    ''' </summary>
    Public Class TextChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property NewValue As String
        Public Sub New(newValue As String)
            Me.NewValue = newValue
        End Sub
    End Class
End Namespace

Namespace Telerik.WinControls.Enumerations
    Public Enum ToggleState
        Off
        [On]
        Indeterminate
    End Enum
End Namespace

Namespace Telerik.WinControls.Themes
    ''' <summary>
    ''' This is an empty component in this stub. Telerik's theme component loads its theme when it
    ''' is created, and nothing is loaded here.
    ''' </summary>
    Public Class Office2010BlueTheme
        Inherits Component
    End Class
End Namespace

Namespace Telerik.WinControls.UI.Data
    ''' <summary>
    ''' This carries no position in this stub, unlike Telerik's, whose Position gives the new index;
    ''' read SelectedIndex off the sender instead.
    ''' </summary>
    Public Class PositionChangedEventArgs
        Inherits EventArgs
    End Class
End Namespace

Namespace Telerik.WinControls.UI

    ' The settings the designers put on a control's root element; layout here is Windows Forms'.
    Public Class RadRootElement
        Public Property MinSize As Size
        Public Property StretchVertically As Boolean
    End Class

    Public Class RadForm
        Inherits Form
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadButton
        Inherits Button
        Implements ISupportInitialize
        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property
        Public Property ImageAlignment As ContentAlignment
            Get
                Return ImageAlign
            End Get
            Set(value As ContentAlignment)
                ImageAlign = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadLabel
        Inherits Label
        Implements ISupportInitialize
        Public Sub New()
            AutoSize = True
        End Sub
        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum HeaderAlignment
        Near
        Center
        Far
    End Enum

    Public Class RadGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        ''' <summary>
        ''' HeaderAlignment, HeaderMargin and ThemeName are only stored here, and the header is
        ''' drawn where GroupBox draws it. Telerik's group box places and styles its header by these
        ''' properties.
        ''' </summary>
        Public Property HeaderAlignment As HeaderAlignment
        Public Property HeaderMargin As Padding
        Public Property ThemeName As String
        Public Property HeaderText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPictureBox
        Inherits PictureBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A user's edit (typing, paste) raises TextChanging with the proposed text in NewValue while Text
    ' still reads the previous text; Cancel puts the previous text back and no TextChanged follows. Text
    ' set from code always takes effect and raises only TextChanged.
    Public Class RadTextBox
        Inherits TextBox
        Implements ISupportInitialize
        Private _accepted As String = "", _fromCode As Integer, _restoring As Boolean, _changing As Boolean
        Public Event TextChanging(sender As Object, e As TextChangingEventArgs)
        Public ReadOnly Property RootElement As New RadRootElement
        Public Property NullText As String

        Public Overrides Property Text As String
            Get
                Return If(_changing, _accepted, MyBase.Text)
            End Get
            Set(value As String)
                _fromCode += 1
                Try
                    MyBase.Text = value
                Finally
                    _fromCode -= 1
                End Try
                _accepted = MyBase.Text
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If _restoring Then Return
            If _fromCode = 0 AndAlso MyBase.Text <> _accepted Then
                Dim args As New TextChangingEventArgs(MyBase.Text)
                _changing = True
                RaiseEvent TextChanging(Me, args)
                _changing = False
                If args.Cancel Then
                    Dim caret As Integer = Math.Max(0, SelectionStart - (MyBase.Text.Length - _accepted.Length))
                    _restoring = True
                    MyBase.Text = _accepted
                    _restoring = False
                    SelectionStart = Math.Min(caret, _accepted.Length)
                    Return
                End If
                _accepted = MyBase.Text
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ' NullText shows greyed in an empty box that does not have the focus.
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub
        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso Not String.IsNullOrEmpty(NullText) AndAlso TextLength = 0 AndAlso Not Focused Then
                Using g As Graphics = CreateGraphics()
                    TextRenderer.DrawText(g, NullText, Font, ClientRectangle, SystemColors.GrayText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Only None and EMail exist in this stub. Telerik's MaskType also has other kinds of mask,
    ''' such as numeric and date masks.
    ''' </summary>
    Public Enum MaskType
        None
        EMail
    End Enum

    ' With MaskType.EMail, text that is not an e-mail address shows red when the box is left.
    Public Class RadMaskedEditBox
        Inherits TextBox
        Implements ISupportInitialize
        Public Property MaskType As MaskType
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            If MaskType = MaskType.EMail AndAlso TextLength > 0 AndAlso Not Text Like "?*@?*.?*" Then
                ForeColor = Color.Red
            Else
                ResetForeColor()
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' This carries no state in this stub, unlike Telerik's, which gives the new ToggleState; read
    ''' ToggleState off the sender instead.
    ''' </summary>
    Public Class StateChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RadCheckBox
        Inherits CheckBox
        Implements ISupportInitialize
        Public Event ToggleStateChanged(sender As Object, args As StateChangedEventArgs)
        Public Property ToggleState As Enumerations.ToggleState
            Get
                Return CType(CheckState, Enumerations.ToggleState)
            End Get
            Set(value As Enumerations.ToggleState)
                CheckState = CType(value, CheckState)
            End Set
        End Property
        ' Mono calls one or both of these for a change, depending on how it was made.
        Private _raised As CheckState
        Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
            MyBase.OnCheckStateChanged(e)
            RaiseToggleStateChanged()
        End Sub
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseToggleStateChanged()
        End Sub
        Private Sub RaiseToggleStateChanged()
            If CheckState = _raised Then Return
            _raised = CheckState
            RaiseEvent ToggleStateChanged(Me, New StateChangedEventArgs)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Text set from code is read as a date in the current culture, whatever the display format.
    Public Class RadDateTimePicker
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Me.Value = If(String.IsNullOrEmpty(value), Date.Now, CDate(value))
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadListDataItem
        Public Property Text As String
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Enum SuggestMode
        StartsWith
        Contains
    End Enum

    Public Class AutoCompleteSuggestHelper
        Public Property SuggestMode As SuggestMode
    End Class

    Public Class RadDropDownListElement
        Public ReadOnly Property AutoCompleteSuggest As New AutoCompleteSuggestHelper
    End Class

    ' An editable ComboBox (ReadOnly: pick only). SelectedIndexChanged has the signature the callers
    ' handle; Text set to Nothing or "" clears the selection. With SuggestMode.Contains, text typed
    ' that names no item selects the first item containing it when the box is left.
    Public Class RadDropDownList
        Inherits ComboBox
        Implements ISupportInitialize
        Public Shadows Event SelectedIndexChanged(sender As Object, e As Data.PositionChangedEventArgs)
        Public ReadOnly Property DropDownListElement As New RadDropDownListElement
        ''' <summary>
        ''' This is only stored. The drop-down opens the way the ComboBox's does, without the
        ''' animation that Telerik's switches on or off by this property.
        ''' </summary>
        Public Property DropDownAnimationEnabled As Boolean

        Public Sub New()
            AutoCompleteSource = AutoCompleteSource.ListItems
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return DropDownStyle = ComboBoxStyle.DropDownList
            End Get
            Set(value As Boolean)
                DropDownStyle = If(value, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then SelectedIndex = -1
                MyBase.Text = value
            End Set
        End Property

        ' An index past the items (SelectedIndex = 0 on an empty list) selects nothing. A bound ComboBox
        ' under Mono can pass through the first row when -1 is set; the selection is set again and
        ' SelectedIndexChanged is raised once, for the end state.
        Private _quiet As Boolean
        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                If value >= Items.Count Then value = -1
                If value <> -1 OrElse MyBase.SelectedIndex = -1 Then
                    MyBase.SelectedIndex = value
                    Return
                End If
                _quiet = True
                Try
                    MyBase.SelectedIndex = -1
                    If MyBase.SelectedIndex <> -1 Then MyBase.SelectedIndex = -1
                Finally
                    _quiet = False
                End Try
                RaiseEvent SelectedIndexChanged(Me, New Data.PositionChangedEventArgs)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _quiet Then RaiseEvent SelectedIndexChanged(Me, New Data.PositionChangedEventArgs)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains AndAlso Text <> "" AndAlso FindStringExact(Text) = -1 Then
                For i As Integer = 0 To Items.Count - 1
                    If GetItemText(Items(i)).IndexOf(Text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                        SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
            MyBase.OnLeave(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
