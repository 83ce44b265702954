' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Core.Model: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Core.Model

    ''' <summary>The look of a digital gauge's background; the program only casts numbers to it.</summary>
    Public Enum DigitalBackgroundShapeSetType
        [Default] = 0
    End Enum

End Namespace
