' Stand-in for the DevExpress namespace DevExpress.XtraTab: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Enum TabButtonShowMode
        [Always]
    End Enum

    Public Enum TabHeaderLocation
        [Left]
    End Enum

    Public Enum TabOrientation
        [Horizontal]
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As XtraTabPage
        Friend ReadOnly PrevPage As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class PageAppearance
        Public ReadOnly Property HeaderActive As New AppearanceObject
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _prev As XtraTabPage
        Private _headerLocation As TabHeaderLocation

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' HeaderAutoFill, HeaderButtonsShowMode, ShowHeaderFocus, HeaderOrientation and
        ''' TabPageWidth are kept but change nothing here, unlike DevExpress, which lays out and
        ''' draws the tab headers by them.
        ''' </summary>
        Public Property HeaderAutoFill As DefaultBoolean
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property ShowHeaderFocus As DefaultBoolean
        Public Property HeaderOrientation As TabOrientation
        Public Property TabPageWidth As Integer

        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return _headerLocation
            End Get
            Set(value As TabHeaderLocation)
                _headerLocation = value
                Alignment = If(value = TabHeaderLocation.Left, TabAlignment.Left, TabAlignment.Top)
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page = SelectedTabPage
            If page Is _prev Then Return
            Dim prev = _prev
            _prev = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p In TabPages.OfType(Of XtraTabPage)().Where(Function(x) x.HideWhenAdded).ToArray()
                p.PageVisible = False
            Next
            _prev = SelectedTabPage
        End Sub
    End Class

    Public Class TabPageAppearance
        Public ReadOnly Property PageClient As New AppearanceObject
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private _hiddenFrom As TabControl
        Private _hiddenIndex As Integer
        Friend HideWhenAdded As Boolean

        Public Sub New()
            UseVisualStyleBackColor = True
            AddHandler Appearance.PageClient.Changed, Sub(s, e) Appearance.PageClient.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New TabPageAppearance
        Public Property FireScrollEventOnMouseWheel As Boolean

        ' A hidden page leaves its tab control and goes back to its place when shown.
        Public Property PageVisible As Boolean
            Get
                Return _hiddenFrom Is Nothing AndAlso Not HideWhenAdded
            End Get
            Set(value As Boolean)
                ' Hiding takes the page out of TabPages, and showing it puts it back at its old
                ' index (or at the end if fewer pages remain), so counts and indexes shift
                ' meanwhile; in DevExpress a hidden page stays in TabPages and only its header
                ' goes.
                HideWhenAdded = Not value AndAlso Parent Is Nothing
                If Not value AndAlso _hiddenFrom Is Nothing AndAlso Parent IsNot Nothing Then
                    _hiddenFrom = DirectCast(Parent, TabControl)
                    _hiddenIndex = _hiddenFrom.TabPages.IndexOf(Me)
                    _hiddenFrom.TabPages.Remove(Me)
                ElseIf value AndAlso _hiddenFrom IsNot Nothing Then
                    _hiddenFrom.TabPages.Insert(Math.Min(_hiddenIndex, _hiddenFrom.TabPages.Count), Me)
                    _hiddenFrom = Nothing
                End If
            End Set
        End Property
    End Class

End Namespace
