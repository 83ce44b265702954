' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Win.Gauges.Digital: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing

Namespace DevExpress.XtraGauges.Win.Gauges.Digital

    Public Class DigitalBackgroundLayerComponent
        Implements ISupportInitialize

        Public Property Name As String
        Public Property TopLeft As PointF2D
        Public Property BottomRight As PointF2D
        Public Property ShapeType As Core.Model.DigitalBackgroundShapeSetType
        Public Property ZOrder As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A digital display of Text in DigitCount places, drawn by its GaugeControl.</summary>
    Public Class DigitalGauge
        Implements Base.IGauge, ISupportInitialize

        Private myText As String = ""
        Friend Owner As Control

        Public Property Name As String
        Public Property Bounds As Rectangle
        Public Property DigitCount As Integer = 5
        Public Property Padding As TextSpacing
        Public ReadOnly Property AppearanceOn As New DigitalAppearance
        Public ReadOnly Property AppearanceOff As New DigitalAppearance
        ''' <summary>
        ''' Background layers, with their shape, corners and order, are only kept in this stub and
        ''' never drawn, whereas DevExpress draws them behind the digits.
        ''' </summary>
        Public ReadOnly Property BackgroundLayers As New List(Of DigitalBackgroundLayerComponent)

        Public Property Text As String
            Get
                Return myText
            End Get
            Set(value As String)
                myText = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Class DigitalAppearance
            Public Property ContentBrush As SolidBrushObject
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Unlit "8" cells behind the lit text, right-aligned in DigitCount digit places.</summary>
        Friend Sub Paint(g As Graphics)
            Dim area As Rectangle = Bounds
            If Padding IsNot Nothing Then area = New Rectangle(area.X + Padding.Left, area.Y + Padding.Top, area.Width - Padding.Left - Padding.Right, area.Height - Padding.Top - Padding.Bottom)
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            Dim onText As String = If(myText, "")
            Dim digits As Integer = onText.Count(Function(ch) ch <> "."c AndAlso ch <> ","c)
            If digits < DigitCount Then onText = New String(" "c, DigitCount - digits) & onText
            ' This stub paints characters in a bold monospace font with 8 as the unlit cell, where
            ' the DevExpress DigitalGauge draws segment digits.
            Dim offText As New String(onText.Select(Function(ch) If(ch = "."c OrElse ch = ","c, ch, "8"c)).ToArray())
            Dim cellWidth As Single = CSng(area.Width) / Math.Max(onText.Length, 1)
            Using f As New Font(FontFamily.GenericMonospace, Math.Max(Math.Min(area.Height * 0.7F, cellWidth * 1.4F), 6.0F), FontStyle.Bold, GraphicsUnit.Pixel),
                  offBrush As New SolidBrush(If(AppearanceOff.ContentBrush Is Nothing, Color.Transparent, AppearanceOff.ContentBrush.Color)),
                  onBrush As New SolidBrush(If(AppearanceOn.ContentBrush Is Nothing, Color.Black, AppearanceOn.ContentBrush.Color)),
                  format As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For i As Integer = 0 To onText.Length - 1
                    Dim cell As New RectangleF(area.X + i * cellWidth, area.Y, cellWidth, area.Height)
                    g.DrawString(offText(i), f, offBrush, cell, format)
                    g.DrawString(onText(i), f, onBrush, cell, format)
                Next
            End Using
        End Sub
    End Class

End Namespace
