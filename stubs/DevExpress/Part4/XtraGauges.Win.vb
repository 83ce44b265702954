' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Win: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Win.Gauges.Digital

Namespace DevExpress.XtraGauges.Win

    ''' <summary>Draws its gauges; a digital gauge shows its Text.</summary>
    Public Class GaugeControl
        Inherits Control

        Public Sub New()
            DoubleBuffered = True
            Gauges = New GaugeCollection(Me)
        End Sub

        Public Property AutoLayout As Boolean = True
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property Gauges As GaugeCollection

        Public Class GaugeCollection
            Inherits List(Of IGauge)

            Private ReadOnly owner As GaugeControl

            Friend Sub New(owner As GaugeControl)
                Me.owner = owner
            End Sub

            Public Shadows Sub AddRange(gauges As IGauge())
                MyBase.AddRange(gauges)
                For Each g In gauges.OfType(Of DigitalGauge)()
                    g.Owner = owner
                Next
                owner.Invalidate()
            End Sub
        End Class

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each g In Gauges.OfType(Of DigitalGauge)()
                ' With AutoLayout each gauge here takes the whole client area, so several overlap,
                ' whereas DevExpress lays them out to share it.
                If AutoLayout OrElse g.Bounds.IsEmpty Then g.Bounds = ClientRectangle
                g.Paint(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
