' Stand-in for Telerik's WinForms docking (RadDock and its panes): written for this project from the
' callers in src/, on Windows Forms; not the maker's code. The tool strip docks at the left beside a
' splitter, the document container fills the rest; with AutoDetectMdiChildren the MDI children of
' the dock's form show in the document container, filling it.

Namespace Telerik.WinControls.UI.Docking

    Public Enum DockState
        Docked
    End Enum

    <Flags>
    Public Enum SplitPanelSizeMode
        Fill = 1
        Absolute = 2
    End Enum

    Public Class SplitPanelSizeInfo
        Public Property SizeMode As SplitPanelSizeMode
    End Class

    Public Class ToolWindow
        Inherits Panel
        Public Property Caption As String
        Public Property PreviousDockState As DockState
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    ' Shows the tool window at SelectedIndex.
    Public Class ToolTabStrip
        Inherits Panel
        Implements ISupportInitialize
        Private _selected As Integer
        Public ReadOnly Property RootElement As New RadRootElement
        Public Property SelectedIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                _selected = value
                For i As Integer = 0 To Controls.Count - 1
                    Controls(i).Visible = (i = value)
                Next
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DocumentContainer
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property RootElement As New RadRootElement
        Public ReadOnly Property SizeInfo As New SplitPanelSizeInfo
        Public Property SplitterWidth As Integer
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadDock
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly _splitter As New Splitter With {.Dock = DockStyle.Left}
        Private _autoDetect As Boolean
        Public ReadOnly Property RootElement As New RadRootElement
        Public Property IsCleanUpTarget As Boolean
        Public Property MainDocumentContainer As DocumentContainer

        Public Property SplitterWidth As Integer
            Get
                Return _splitter.Width
            End Get
            Set(value As Integer)
                _splitter.Width = value
            End Set
        End Property

        Public Property ActiveWindow As ToolWindow

        Public Property AutoDetectMdiChildren As Boolean
            Get
                Return _autoDetect
            End Get
            Set(value As Boolean)
                _autoDetect = value
                AttachMdi()
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is ToolTabStrip Then
                e.Control.Dock = DockStyle.Left
                If _splitter.Parent Is Nothing Then Controls.Add(_splitter)
                _splitter.SendToBack()
                e.Control.SendToBack()
            ElseIf TypeOf e.Control Is DocumentContainer Then
                e.Control.Dock = DockStyle.Fill
                e.Control.BringToFront()
            End If
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            AttachMdi()
        End Sub

        ' The form becomes an MDI container; its MdiClient stays the form's child (Windows Forms wants
        ' that) and is kept over the document container, in front, at the same place and size.
        Private _client As MdiClient
        Private _refitting, _refitPending As Boolean
        Private Sub AttachMdi()
            Dim f As Form = TryCast(Parent, Form)
            If Not _autoDetect OrElse f Is Nothing Then Return
            f.IsMdiContainer = True
            For Each c As Control In f.Controls
                If TypeOf c Is MdiClient AndAlso c IsNot _client Then
                    _client = c
                    _client.Dock = DockStyle.None
                    AddHandler _client.ControlAdded, AddressOf ChildAdded
                End If
            Next
            PlaceClient()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            PlaceClient()
        End Sub

        Protected Overrides Sub OnLocationChanged(e As EventArgs)
            MyBase.OnLocationChanged(e)
            PlaceClient()
        End Sub

        Private Sub PlaceClient()
            Dim docs As DocumentContainer = MainDocumentContainer
            If _client Is Nothing OrElse docs Is Nothing OrElse _client.Parent IsNot Parent Then Return
            _client.Bounds = New Rectangle(Left + docs.Left, Top + docs.Top, docs.Width, docs.Height)
            _client.BringToFront()
        End Sub

        ' Mono's MdiClient sizes its scroll bars while a child still has its designed size or is being
        ' activated; once the children fill it, a resize makes it size them again (away).
        Private Sub ChildAdded(sender As Object, e As ControlEventArgs)
            AddHandler e.Control.SizeChanged, AddressOf Refit
            AddHandler e.Control.VisibleChanged, AddressOf Refit
            AddHandler CType(e.Control, Form).Activated, AddressOf Refit
        End Sub

        Private Sub Refit(sender As Object, e As EventArgs)
            If _refitting OrElse _refitPending OrElse Not _client.IsHandleCreated Then Return
            _refitPending = True
            _client.BeginInvoke(New MethodInvoker(
                Sub()
                    _refitPending = False
                    _refitting = True
                    _client.Width += 1
                    PlaceClient()
                    _refitting = False
                End Sub))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
