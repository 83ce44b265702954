''' <summary>
''' Slika za artikal (FUCjenovnikForm): uzima se iz datoteke, iz clipboarda ili kao snimak ekrana
''' (prozor se skloni dok se ekran snima), pregleda se i Prenesi je vraca pozivaocu kroz
''' SetCaptureCallBack.
''' </summary>
Public Class CaptureForm

    Private _SetCaptureCallBack As SetCaptureDelegat
    Public WriteOnly Property SetCaptureCallBack As SetCaptureDelegat
        Set(value As SetCaptureDelegat)
            _SetCaptureCallBack = value
        End Set
    End Property

    Friend Property Slika As Image
        Get
            Return peSlika.Image
        End Get
        Set(value As Image)
            peSlika.Image = value
            btnPrenesi.Enabled = (value IsNot Nothing)
        End Set
    End Property

    Private Sub CaptureForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        btnPrenesi.Enabled = (Slika IsNot Nothing)
    End Sub

    Private Sub btnDatoteka_Click(sender As Object, e As EventArgs) Handles btnDatoteka.Click
        Using dlg As New OpenFileDialog
            dlg.Filter = "Slike (*.png;*.jpg;*.jpeg;*.bmp;*.gif)|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
            If dlg.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ' The bitmap is copied so that the file is not kept open.
            Using img As Image = Image.FromFile(dlg.FileName)
                Slika = New Bitmap(img)
            End Using
        End Using
    End Sub

    Private Sub btnClipboard_Click(sender As Object, e As EventArgs) Handles btnClipboard.Click
        If Clipboard.ContainsImage Then
            Slika = Clipboard.GetImage
        Else
            WarningMessage("Clipboard nema sliku.")
        End If
    End Sub

    ''' <summary>Takes a picture of the screen the form is on, with the form out of the way.</summary>
    Friend Function SnimiEkran() As Image
        Dim ekran As Rectangle = Screen.FromControl(Me).Bounds
        Dim stara As Double = Me.Opacity
        Me.Opacity = 0
        Application.DoEvents()
        Dim bmp As New Bitmap(ekran.Width, ekran.Height)
        Try
            Using g As Graphics = Graphics.FromImage(bmp)
                g.CopyFromScreen(ekran.Location, Point.Empty, ekran.Size)
            End Using
        Finally
            Me.Opacity = stara
        End Try
        Return bmp
    End Function

    Private Sub btnEkran_Click(sender As Object, e As EventArgs) Handles btnEkran.Click
        Slika = SnimiEkran()
    End Sub

    ''' <summary>Hands the picture to the caller.</summary>
    Friend Sub Prenesi()
        If Slika Is Nothing OrElse _SetCaptureCallBack Is Nothing Then Exit Sub
        _SetCaptureCallBack.Invoke(Slika)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        Prenesi()
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
