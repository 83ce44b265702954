' Stand-in for the DevExpress namespace DevExpress.XtraBars.Docking: only the types and members that LineWin uses, on Windows Forms.
' Dock panels are panels docked to an edge of the form, with a caption bar and a close button.
Namespace DevExpress.XtraBars.Docking

    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    Public Class DockPanelCancelEventArgs
        Inherits CancelEventArgs

        Public Sub New(panel As DockPanel)
            Me.Panel = panel
        End Sub

        Friend ReadOnly Panel As DockPanel
    End Class

    Public Delegate Sub DockPanelCancelEventHandler(sender As Object, e As DockPanelCancelEventArgs)

    Public Enum DockVisibility
        [Visible]
        [Hidden]
        [AutoHide]
    End Enum

    Public Enum DockingStyle
        [Right]
        [Bottom]
        [Left]
        [Top]
    End Enum

    ''' <summary>
    ''' Of these options the stub reads only ShowCloseButton: panels here never float, tab or change
    ''' their dock side, all of which these options govern in DevExpress.
    ''' </summary>
    Public Class DockPanelOptions
        Public Property AllowDockFill As Boolean = True
        Public Property AllowFloating As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property AllowDockTop As Boolean = True
        Public Property AllowDockBottom As Boolean = True
        Public Property AllowDockLeft As Boolean = True
        Public Property AllowDockRight As Boolean = True
        Public Property AllowDockAsTabbedDocument As Boolean = True
        Public Property ShowAutoHideButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
    End Class

    Public Class DockPanelImageOptions
        Public Property Image As Image
    End Class

    Public Class DockPanel
        Inherits Panel

        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Private ReadOnly _close As New Button With {.Text = "×", .Dock = DockStyle.Right, .Width = 20, .FlatStyle = FlatStyle.Flat, .TabStop = False}
        Private _dock As DockingStyle
        Private _visibility As DockVisibility = DockVisibility.Visible

        Public Event ClosingPanel As DockPanelCancelEventHandler

        Public Sub New()
            _caption.Controls.Add(_close)
            Controls.Add(_caption)
            AddHandler _close.Click, Sub(s, e) ClosePanel()
        End Sub

        Public ReadOnly Property Options As New DockPanelOptions
        Public ReadOnly Property ImageOptions As New DockPanelImageOptions
        Public Property ID As Guid
        ''' <summary>
        ''' OriginalSize, FloatSize and FloatVertical are kept but never used, since panels in this
        ''' stub cannot float.
        ''' </summary>
        Public Property OriginalSize As Size
        Public Property FloatSize As Size
        Public Property FloatVertical As Boolean

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                _caption.Text = value
            End Set
        End Property

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                Select Case value
                    Case DockingStyle.Left : MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = DockStyle.Right
                    Case DockingStyle.Top : MyBase.Dock = DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = DockStyle.Bottom
                End Select
            End Set
        End Property

        ''' <summary>
        ''' AutoHide leaves the panel fully shown in this stub, where DevExpress collapses it to a
        ''' tab at the form's edge. ShowSliding and HideImmediately only show or hide the panel
        ''' here, with no sliding.
        ''' </summary>
        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                Visible = value <> DockVisibility.Hidden
            End Set
        End Property

        Public Sub ShowSliding()
            Visible = True
            BringToFront()
        End Sub

        Public Sub HideImmediately()
            If _visibility = DockVisibility.AutoHide Then Visible = False
        End Sub

        Private Sub ClosePanel()
            Dim a As New DockPanelCancelEventArgs(Me)
            RaiseEvent ClosingPanel(Me, a)
            If Not a.Cancel Then Visibility = DockVisibility.Hidden
        End Sub

        ' The caption bar stays on top of the panel's container.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _caption Then _caption.SendToBack()
            _close.Visible = Options.ShowCloseButton
        End Sub
    End Class

    Public Class DockPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of DockPanel)

        Public Sub AddRange(panels As DockPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
    End Class

    Public Class DockingOptions
        Public Property HidePanelsImmediately As DevExpress.XtraBars.Docking.Helpers.HidePanelsImmediatelyMode
    End Class

    ' Puts its root panels on the form at EndInit.
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property RootPanels As New DockPanelCollection
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public ReadOnly Property DockingOptions As New DockingOptions
        Public Property Controller As BarAndDockingController
        Public Property Form As Control
        Public Property MenuManager As Object

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            If Form Is Nothing Then Return
            For Each p In RootPanels
                If p.Parent Is Nothing Then Form.Controls.Add(p)
            Next
        End Sub
    End Class

End Namespace
