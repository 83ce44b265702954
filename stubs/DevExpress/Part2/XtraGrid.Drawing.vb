' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Drawing: only the types and members that LineWin uses, on Windows Forms.
' It also holds the appearance and painting helpers that the grid, tree list and pivot stand-ins share.
Namespace DevExpress.XtraGrid.Drawing

    Public Class GridColumnInfoArgs
        Public Property Bounds As Rectangle
    End Class

    Public Class GridGroupRowPainter
        Inherits ObjectPainter
        Public ReadOnly Property ElementsPainter As New GroupElementsPainter
    End Class

    Public Class GroupElementsPainter
        Public ReadOnly Property GroupRow As New ObjectPainter
    End Class

    ' Draws the look of a row indicator or group row: background and the info's text.
    Public Class ObjectPainter
        ''' <summary>
        ''' Only IndicatorObjectInfoArgs and GridGroupRowInfo are drawn in this stub, as a plain
        ''' button or a filled band in system colours with the info's text. Any other info draws
        ''' nothing, whereas a DevExpress painter draws its own element in the current skin.
        ''' </summary>
        Public Sub DrawObject(info As Object)
            Dim ind = TryCast(info, IndicatorObjectInfoArgs)
            If ind IsNot Nothing AndAlso ind.Graphics IsNot Nothing Then
                ControlPaint.DrawButton(ind.Graphics, ind.Bounds, ButtonState.Normal)
                If Not String.IsNullOrEmpty(ind.DisplayText) Then
                    TextRenderer.DrawText(ind.Graphics, ind.DisplayText, Control.DefaultFont, ind.Bounds, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                End If
            End If
            Dim grp = TryCast(info, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridGroupRowInfo)
            If grp IsNot Nothing AndAlso grp.Graphics IsNot Nothing Then
                grp.Graphics.FillRectangle(SystemBrushes.Control, grp.Bounds)
                TextRenderer.DrawText(grp.Graphics, grp.GroupText, Control.DefaultFont, grp.Bounds, SystemColors.ControlText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    Public Class IndicatorObjectInfoArgs
        Public Property DisplayText As String
        Public Property Bounds As Rectangle
        Friend Property Graphics As Graphics
    End Class

    Public Class AppearanceOptionsEx
        Public Property UseTextOptions As Boolean
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptionsEx
        Public Property HAlignment As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Default
        ''' <summary>
        ''' Word wrap starts as NoWrap in this stub, while DevExpress text options start at Default.
        ''' </summary>
        Public Property WordWrap As DevExpress.Utils.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    End Class

    ' The colours, font and text options of one painted element.
    Public Class AppearanceObjectEx
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptionsEx
        Public ReadOnly Property TextOptions As New TextOptionsEx

        Public Function GetStringFormat() As StringFormat
            ' The text is always centred vertically in this stub, whereas DevExpress takes the
            ' vertical alignment from TextOptions.VAlignment.
            Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center}
            Select Case TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Far : sf.Alignment = StringAlignment.Far
                Case DevExpress.Utils.HorzAlignment.Center : sf.Alignment = StringAlignment.Center
                Case Else : sf.Alignment = StringAlignment.Near
            End Select
            If TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            Return sf
        End Function

        ''' <summary>
        ''' The fill is always solid and BackColor2 is ignored in this stub, whereas DevExpress
        ''' draws a gradient from BackColor to BackColor2 when the second colour is set.
        ''' </summary>
        Public Sub DrawBackground(cache As GraphicsCache, bounds As Rectangle)
            Using b As New SolidBrush(If(BackColor.IsEmpty, SystemColors.Control, BackColor))
                cache.FillRectangle(b, bounds)
            End Using
        End Sub

        Public Sub DrawString(cache As GraphicsCache, text As String, bounds As Rectangle)
            Using b As New SolidBrush(If(ForeColor.IsEmpty, SystemColors.ControlText, ForeColor))
                cache.DrawString(text, If(Font, Control.DefaultFont), b, bounds, GetStringFormat())
            End Using
        End Sub

        Friend Function Alignment() As DataGridViewContentAlignment
            Select Case TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case DevExpress.Utils.HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Near : Return DataGridViewContentAlignment.MiddleLeft
            End Select
            Return DataGridViewContentAlignment.NotSet
        End Function

        ' Copies what is set here onto a cell style.
        Friend Sub ApplyTo(style As DataGridViewCellStyle)
            If Not BackColor.IsEmpty Then style.BackColor = BackColor
            If Not ForeColor.IsEmpty Then style.ForeColor = ForeColor
            If Font IsNot Nothing Then style.Font = Font
            Dim a = Alignment()
            If a <> DataGridViewContentAlignment.NotSet Then style.Alignment = a
            If TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap Then style.WrapMode = DataGridViewTriState.True
        End Sub
    End Class

    ' Drawing calls on the Graphics of a custom-draw event.
    Public Class GraphicsCache
        Public ReadOnly Property Graphics As Graphics
        Public Sub New(g As Graphics)
            Graphics = g
        End Sub
        Public Sub DrawRectangle(pen As Pen, r As Rectangle)
            Graphics.DrawRectangle(pen, r)
        End Sub
        Public Sub FillRectangle(brush As Brush, r As Rectangle)
            Graphics.FillRectangle(brush, r)
        End Sub
        Public Sub DrawString(s As String, font As Font, brush As Brush, r As Rectangle)
            Graphics.DrawString(s, font, brush, r)
        End Sub
        Public Sub DrawString(s As String, font As Font, brush As Brush, r As RectangleF)
            Graphics.DrawString(s, font, brush, r)
        End Sub
        Public Sub DrawString(s As String, font As Font, brush As Brush, r As Rectangle, format As StringFormat)
            Graphics.DrawString(s, font, brush, r, format)
        End Sub
    End Class

End Namespace
