Imports DevExpress.XtraReports.UI

Public Class ZingPOSQRReport

    ''' <summary>
    ''' The text is encoded as given. The designer fixes byte mode and QR version 6.
    ''' </summary>
    Public Sub New(ByVal generisaniPOSQRCode As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.QRPosCode.Text = generisaniPOSQRCode
    End Sub

End Class
