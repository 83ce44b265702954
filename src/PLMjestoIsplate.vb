''' <summary>
''' Builds one of three payroll report layouts in the constructor, chosen by ReportName:
''' "MjestoIsplate", "Dodaci" or "Obustave". Each branch calls its own SolreRel service method with
''' the global login and firm GUID. If the call fails or returns message text, the branch shows a
''' message and stops. Otherwise it sets captions, hides or moves columns, fills the footer through
''' FixedResursi and copies the first returned table into PlateDataSet1. Any other ReportName
''' changes only the RBr label.
''' </summary>
Public Class PLMjestoIsplate

  Public Sub New(ByVal ReportName As String, ByVal PLZID As Integer, ByVal MJESEC As Int16, ByVal GODINA As Int16, ByVal ENTITET As Int16, ByVal DIO As Integer, ByVal ObrJed As String, ByVal isZbirno As Int16)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()


    ' Every service call fills this; a non-empty value makes the constructor exit before any
    ' caption or data is set.
    Dim msgText As String = String.Empty
    ' Add any initialization after the InitializeComponent() call.
    lblRBR.Text = "RBr"

    If ReportName = "MjestoIsplate" Then

      Dim lPlate As New DataSet("PlateDataSet1")
      Dim objService As New SolreRel.SolreRelClient

      objService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      objService.ClientCredentials.UserName.Password = gAutoLoginPassword
      objService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

      Try
        ' ObrJed and isZbirno are passed only in this branch; ENTITET goes to the service and is
        ' not used locally.
        lPlate = objService.MjestoIsplate_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, ObrJed, isZbirno, msgText)
        objService.Close()

        If Not String.IsNullOrEmpty(msgText) Then
          WarningMessage(msgText)
          Exit Sub
        End If

      Catch ex As System.Net.WebException
        ' Abort is used instead of Close because Close on a faulted channel would throw again;
        ' exiting leaves PlateDataSet1 without data.
        objService.Abort()
        GlobalWebServiceMessage()
        Exit Sub
      Catch ex As Exception
        objService.Abort()
        GlobalServiceMessage("PLMjestoIsplate", ex.ToString)
        Exit Sub
      End Try

      txtTitle.Text = LR(852)
      If PLZID <> -1 Then
        ' The month is shown as MJESEC minus 800, so MJESEC 805 appears as 5; DIO is added in
        ' brackets only when PLZID is not -1.
        txtSubTitle.Text = CStr(GODINA) & " - " & CStr(MJESEC - 800) & " (" & DIO & ")"
      Else
        txtSubTitle.Text = CStr(GODINA) & " - " & CStr(MJESEC - 800)
      End If
      lblIme.Text = LR(359)
      lblJMBG.Text = "JMBG"
      lblNeto.Text = LR(824)
      lblObustave.Text = LR(835)
      lblDodaci.Text = LR(23)
      lblCash.Text = LR(784)

      txtOvlasteniLice.Text = LR(2238) & ":"

      FixedResursi()

      PlateDataSet1.Tables.Clear()
      ' The table is copied because a DataTable already owned by lPlate cannot be added to a
      ' second DataSet; clearing first leaves only this table bound.
      PlateDataSet1.Tables.Add(lPlate.Tables(0).Copy)

      ' An isZbirno of 0 joins both captions and 2 replaces the title; any other value keeps
      ' LR(852).
      If isZbirno = 0 Then
        txtTitle.Text = LR(852) & "/" & LR(320)
      ElseIf isZbirno = 2 Then
        txtTitle.Text = LR(320)
      End If

    ElseIf ReportName = "Dodaci" Then
      Dim lPlate As New DataSet("PlateDataSet1")
      Dim objService As New SolreRel.SolreRelClient
      objService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      objService.ClientCredentials.UserName.Password = gAutoLoginPassword
      objService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

      Try
        lPlate = objService.Dodaci_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, msgText)
        objService.Close()

        If Not String.IsNullOrEmpty(msgText) Then
          WarningMessage(msgText)
          Exit Sub
        End If

      Catch ex As System.Net.WebException
        objService.Abort()
        GlobalWebServiceMessage()
        Exit Sub
      Catch ex As Exception
        objService.Abort()
        GlobalServiceMessage("PLDodaci", ex.ToString)
        Exit Sub
      End Try

      txtTitle.Text = LR(23)
      If PLZID <> -1 Then
        txtSubTitle.Text = CStr(GODINA) & " - " & CStr(MJESEC - 800) & " (" & DIO & ")"
      Else
        txtSubTitle.Text = CStr(GODINA) & " - " & CStr(MJESEC - 800)
      End If
      lblIme.Text = LR(359)
      lblJMBG.Text = "JMBG"
      ' Only the name, JMBG and cash columns stay visible; the label, field and s-control of each
      ' other column are hidden.
      lblNeto.Visible = False
      lblObustave.Visible = False
      lblDodaci.Visible = False
      lblCash.Text = LR(709)

      txtOvlasteniLice.Text = LR(2238) & ":"

      fldNeto.Visible = False
      fldDodaci.Visible = False
      fldObustave.Visible = False

      sNeto.Visible = False
      sDodaci.Visible = False
      sObustave.Visible = False

      ' The cash label, s-control and field get the same x position and width so the widened
      ' column stays aligned.
      lblCash.LocationF = New System.Drawing.PointF(347, 103.08)
      sCash.LocationF = New System.Drawing.PointF(347, 146.79)
      fldCash.LocationF = New System.Drawing.PointF(347, 0)

      lblCash.WidthF = 398
      sCash.WidthF = 398
      fldCash.WidthF = 398

      FixedResursi()

      PlateDataSet1.Tables.Clear()
      PlateDataSet1.Tables.Add(lPlate.Tables(0).Copy)
    ElseIf ReportName = "Obustave" Then
      Dim lPlate As New DataSet("PlateDataSet1")
      Dim objService As New SolreRel.SolreRelClient
      objService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      objService.ClientCredentials.UserName.Password = gAutoLoginPassword
      objService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
      ' Packs year and month into one number, e.g. GODINA 24 and MJESEC 7 give 2407; this branch
      ' uses MJESEC without subtracting 800, including in the subtitle.
      Dim PeriodGod As Integer = GODINA * 100 + MJESEC

      Try
        lPlate = objService.ObustaveGod_Izvjestaj(gFirmaGUID, PeriodGod, DIO, msgText)
        objService.Close()

        If Not String.IsNullOrEmpty(msgText) Then
          WarningMessage(msgText)
          Exit Sub
        End If

      Catch ex As System.Net.WebException
        objService.Abort()
        GlobalWebServiceMessage()
        Exit Sub
      Catch ex As Exception
        objService.Abort()
        GlobalServiceMessage("Obustave", ex.ToString)
        Exit Sub
      End Try

      txtTitle.Text = LR(835)

      txtSubTitle.Text = LR(104) & ": " & MJESEC & "/" & GODINA

      lblIme.Text = LR(359)
      lblJMBG.Text = LR(1951)
      lblObustave.Text = LR(617)
      lblDodaci.Text = LR(1900)
      lblCash.Text = LR(485)

      txtOvlasteniLice.Text = LR(2238) & ":"


      lblNeto.Visible = False
      fldNeto.Visible = False
      sNeto.Visible = False

      ' Widens both the JMBG label and field and keeps their current heights.
      lblJMBG.SizeF = New System.Drawing.SizeF(223.96, lblJMBG.SizeF.Height)
      fldJMBG.SizeF = New System.Drawing.SizeF(223.96, fldJMBG.SizeF.Height)

      FixedResursi()

      PlateDataSet1.Tables.Clear()
      PlateDataSet1.Tables.Add(lPlate.Tables(0).Copy)

    End If

  End Sub

  Private Sub FixedResursi()

    txtMojaFirma.Text = GetFirma.FirmaIme

    txtCopyRight.Text = My.Application.Info.Copyright

    ' When this firm flag is set, the current local date and time is appended through CStr(Now).
    If GetFirma.DatumNaDokumentima = True Then
      ' An empty Prezime gives an empty initial.
      txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". " & CStr(Now)
    Else
      txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". "
    End If
  End Sub


End Class
