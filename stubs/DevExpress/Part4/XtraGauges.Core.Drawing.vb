' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Core.Drawing: only the types and members that LineWin uses, on Windows Forms.
Imports System.Globalization

Namespace DevExpress.XtraGauges.Core.Drawing

    ''' <summary>A solid colour given as "Color:#RRGGBB" or "Color:#AARRGGBB".</summary>
    Public Class SolidBrushObject
        Public Sub New(description As String)
            Dim hex As String = description.Substring(description.IndexOf("#"c) + 1)
            Dim argb As Integer = Integer.Parse(hex, NumberStyles.HexNumber, CultureInfo.InvariantCulture)
            Color = If(hex.Length <= 6, Color.FromArgb(255, Color.FromArgb(argb)), Color.FromArgb(argb))
        End Sub

        Friend ReadOnly Color As Color
    End Class

End Namespace
