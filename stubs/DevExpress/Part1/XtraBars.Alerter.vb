' Stand-in for the DevExpress namespace DevExpress.XtraBars.Alerter: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Alerter

    ' Shows a short message in a small window at the bottom right of the screen, which closes by itself.
    Public Class AlertControl
        Inherits Component

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property AppearanceText As New AppearanceObject
        ''' <summary>
        ''' AllowHotTrack, AutoHeight, FormDisplaySpeed, ShowPinButton, ShowToolTips and
        ''' AppearanceCaption are stored but never read in this stub, while in DevExpress they
        ''' change the alert window.
        ''' </summary>
        Public Property AllowHotTrack As Boolean = True
        Public Property AutoHeight As Boolean
        Public Property FormDisplaySpeed As AlertFormDisplaySpeed
        Public Property ShowPinButton As Boolean = True
        Public Property ShowToolTips As Boolean = True

        Public Sub Show(owner As Form, info As AlertInfo)
            Dim f As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .TopMost = True,
                                    .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 110), .Text = info.Caption}
            Dim text As New Label With {.Dock = DockStyle.Fill, .Text = info.Text, .Padding = New Windows.Forms.Padding(6)}
            If AppearanceText.Font IsNot Nothing Then text.Font = AppearanceText.Font
            f.Controls.Add(text)
            If info.Image IsNot Nothing Then f.Controls.Add(New PictureBox With {.Dock = DockStyle.Left, .Image = info.Image, .SizeMode = PictureBoxSizeMode.CenterImage, .Width = info.Image.Width + 12})
            Dim area = Screen.FromControl(If(CType(owner, Control), f)).WorkingArea
            f.Location = New Point(area.Right - f.Width - 8, area.Bottom - f.Height - 8)
            ' The alert here always closes after 7 seconds, whereas DevExpress takes the delay
            ' from the control's AutoFormDelay.
            Dim t As New Timer With {.Interval = 7000}
            AddHandler t.Tick, Sub(s, e)
                                   t.Dispose()
                                   f.Close()
                               End Sub
            AddHandler text.Click, Sub(s, e) f.Close()
            f.Show(owner)
            t.Start()
        End Sub
    End Class

    Public Enum AlertFormDisplaySpeed
        [Fast]
    End Enum

    Public Class AlertInfo
        Public Sub New(caption As String, text As String, image As Image)
            Me.Caption = caption
            Me.Text = text
            Me.Image = image
        End Sub

        Friend ReadOnly Caption As String
        Friend ReadOnly Text As String
        Friend ReadOnly Image As Image
    End Class

End Namespace
