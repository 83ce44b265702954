' Shows an error report that the user can send. On load, it builds a text report from company,
' database, user, source and detail values and puts it in the memo. Clicking the report label
' sends the memo text to the CloudCommon service under the auto-login credentials. Callers must
' set myIzvor and myDetalji before the form loads, because Load reads them.
Imports System.ServiceModel

Public Class PrijavaGreskeForm

  Private bFormaOtvorena As Boolean = False
  ''' <summary>
  ''' Adding and subtracting the same offset makes two toggles restore the original height.
  ''' bFormaOtvorena records which way the next click goes.
  ''' </summary>
  Private iOffset As Integer = 244

  Friend myIzvor As String
  Friend myDetalji As String

  Private Sub btnZatvori_Click(sender As Object, e As EventArgs) Handles btnZatvori.Click
    Me.Close()
  End Sub

  Private Sub btnDetalji_Click(sender As Object, e As EventArgs) Handles btnDetalji.Click
    If bFormaOtvorena Then
      Me.Height -= iOffset
    Else
      Me.Height += iOffset
    End If
    bFormaOtvorena = Not bFormaOtvorena
  End Sub

  Private Sub PrijavaGreskeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Call Resursi()

    Dim sbPrijava As New System.Text.StringBuilder

    sbPrijava.AppendLine("Prijava greške!")

    ' If the company lookup fails, the report says "Nepoznata" instead of stopping.
    Try
      sbPrijava.AppendLine("Firma:" & GetFirma.FirmaIme)
    Catch ex As Exception
      sbPrijava.AppendLine("Firma: Nepoznata")
    End Try
    sbPrijava.AppendLine("Šifra baze:" & gFirmaGUID.Substring(0, 10))
    sbPrijava.AppendLine("Korisnik:" & gAutoLoginKorisnik & " (" & GetUser.Ime & " " & GetUser.Prezime & ")")
    sbPrijava.AppendLine($"Izvor:{myIzvor} ({GL_URI}){vbCrLf}")

    sbPrijava.Append(myDetalji & vbCrLf)

    MemoEdit1.Text = sbPrijava.ToString

  End Sub

  Private Sub Resursi()


    'Forma
    Me.Text = String.Format("lorneTra EDI - {0}", LR(19, -1))

    btnZatvori.Text = LR(244, 0)
    btnDetalji.Text = LR(567, 0)
    lblPrijaviGresku.Text = LR(2781, -1)
    lblTip.Text = LR(2740, -1)

  End Sub

  Private Sub lblPrijaviGresku_Click(sender As Object, e As EventArgs) Handles lblPrijaviGresku.Click
    Dim oGLBL As New CloudCommon.CloudCommonClient

    oGLBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    oGLBL.ClientCredentials.UserName.Password = gAutoLoginPassword

    oGLBL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))

    Try
      Call SetHourGlass(True)
      System.Threading.Thread.Sleep(1500)
      ' Sends the memo's current text, so any user edits are included.
      oGLBL.PrijavaGreske(MemoEdit1.Text)
      oGLBL.Close()
      SetHourGlass(False)
      OKMessage("Hvala! Podaci koji sadrže grešku su poslani u lorneTra." & vbCrLf & "Thank you! Error data sent to lorneTra.")

    Catch ex As Exception
      ' Abort rather than Close, since a faulted WCF channel cannot close cleanly.
      oGLBL.Abort()
      SetHourGlass(False)
      WarningMessage(ex.Message)
    End Try

  End Sub

End Class
