' Stand-in for the DevExpress namespace DevExpress.XtraEditors.Mask: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        [None]
        [Numeric]
    End Enum

    ' The input mask of a text editor: Numeric lets only a number be typed.
    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property ShowPlaceHolders As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
    End Class

    Public Class MaskSettings
        Private ReadOnly _mask As MaskProperties

        Friend Sub New(mask As MaskProperties)
            _mask = mask
        End Sub

        ' Sets one setting by name: "mask" is the edit mask; "MaskManagerType" NumericMaskManager makes the mask numeric.
        Public Sub [Set](name As String, value As Object)
            If String.Equals(name, "mask", StringComparison.OrdinalIgnoreCase) Then
                _mask.EditMask = CStr(value)
            ElseIf String.Equals(name, "MaskManagerType", StringComparison.OrdinalIgnoreCase) AndAlso value Is GetType(DevExpress.Data.Mask.NumericMaskManager) Then
                _mask.MaskType = MaskType.Numeric
            End If
        End Sub
    End Class

End Namespace
