' Stand-in for the DevExpress namespace DevExpress.XtraPrinting.BarCode: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrinting.BarCode

    Public Class CodabarGenerator
    End Class

    Public Class Code128Generator
    End Class

    Public Class EAN13Generator
    End Class

    Public Enum QRCodeCompactionMode
        [Byte]
    End Enum

    Public Enum QRCodeErrorCorrectionLevel
        [M]
    End Enum

    Public Class QRCodeGenerator
    End Class

    Public Enum QRCodeVersion
        [Version06]
        [Version6]
        [Version05]
        [Version07]
        [Version08]
        [Version09]
        [Version10]
    End Enum

End Namespace
