' Stand-in for the DevExpress namespace DevExpress.XtraPrinting.BarCode: only the types and members that LineWin uses, on Windows Forms.
' The symbology names the code that ZXing.Net draws (ReportLayout.BarCodeItems).
Namespace DevExpress.XtraPrinting.BarCode

    Public MustInherit Class BarCodeGeneratorBase
    End Class

    Public Class CodabarGenerator
        Inherits BarCodeGeneratorBase
        Public Property WideNarrowRatio As Single = 2
    End Class

    Public Class Code128Generator
        Inherits BarCodeGeneratorBase
    End Class

    Public Class EAN13Generator
        Inherits BarCodeGeneratorBase
    End Class

    Public Enum QRCodeCompactionMode
        [AlphaNumeric]
        [Numeric]
        [Byte]
    End Enum

    Public Enum QRCodeErrorCorrectionLevel
        [L]
        [M]
        [Q]
        [H]
    End Enum

    Public Class QRCodeGenerator
        Inherits BarCodeGeneratorBase
        Public Property Version As QRCodeVersion
        Public Property CompactionMode As QRCodeCompactionMode
        Public Property ErrorCorrectionLevel As QRCodeErrorCorrectionLevel
    End Class

    Public Enum QRCodeVersion
        [AutoVersion] = 0
        [Version05] = 5
        [Version06] = 6
        [Version6] = 6
        [Version07] = 7
        [Version08] = 8
        [Version09] = 9
        [Version10] = 10
    End Enum

End Namespace
