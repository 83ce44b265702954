' Stand-in for the DevExpress namespace DevExpress.XtraWaitForm: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.Utils

Namespace DevExpress.XtraWaitForm

    ' A "please wait" panel: its caption and description above a running progress bar.
    Public Class ProgressPanel
        Inherits Control

        Private ReadOnly _bar As New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Bottom, .Height = 12}
        Private _caption As String = ""
        Private _description As String = ""

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
            Controls.Add(_bar)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property AppearanceDescription As New AppearanceObject
        ''' <summary>
        ''' AutoHeight and AutoWidth are kept but never resize the panel, unlike DevExpress, where
        ''' they fit the panel to its text.
        ''' </summary>
        Public Property AutoHeight As Boolean
        Public Property AutoWidth As Boolean

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Invalidate()
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim f1 = If(AppearanceCaption.Font, New Font(Font, FontStyle.Bold))
            Dim f2 = If(AppearanceDescription.Font, Font)
            Dim h1 = TextRenderer.MeasureText(_caption, f1).Height
            TextRenderer.DrawText(e.Graphics, _caption, f1, New Point(4, 2), ForeColor)
            TextRenderer.DrawText(e.Graphics, _description, f2, New Point(4, 4 + h1), ForeColor)
        End Sub
    End Class

End Namespace
