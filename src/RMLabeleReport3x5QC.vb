' Builds a label report from article rows fetched from the CloudRM service, either for one
' document (RMZ_ID) or for a caller's list of codes, and reshapes the rows before binding. The
' constructor runs in a fixed order: fetch, optional price swap, fill-in of listed codes the
' service missed, repetition of rows so each row prints once per label, discount text, barcode
' fill, then copying into the report's data set. Each step works on the rows the earlier ones
' produced, so package or quantity copies also get the discount and barcode handling.
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports LineWin.CloudRM

Public Class RMLabeleReport3x5QC

    ''' <summary>
    ''' All work happens here. A service error or exception shows a message and ends the constructor
    ''' early, so no rows are copied into the report.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal bezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal Popust As Decimal = 0, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
      Dim i As Integer
      Dim br As classArtikalBarkodovi
      InitializeComponent()
      Dim DS As New DataSet("Izvjestaji1")
      ' Credentials and endpoint are set before any call. The client is closed after a successful
      ' call or aborted on an exception, so the channel is not left open.
      Dim CRM As New CloudRMClient()
      Dim strError As String = String.Empty
      CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
      CRM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
      ' Without a list, the document is requested by id with Sort sent encrypted. With a list, a
      ' copy of it is wrapped in a data set as table "DT", so the caller's table is not attached
      ' to another data set.
      If DT Is Nothing Then
        Try
          Dim LK As String
          Dim Password As String
          LK = ""
          Password = ""
          LK = EncryptString(Sort, Password)
          LK = Password + LK
          DS = CRM.PrintReports(gFirmaGUID, RMZ_ID, LK, strError)
          CRM.Close()
          If Not String.IsNullOrEmpty(strError) Then
            Call modPomocneFunkcije.WarningMessage(strError)
            Exit Sub
          End If
        Catch ex As System.Exception
          CRM.Abort()
          Call GlobalServiceMessage("RMLabeleReport3x8QC", ex.ToString)
          Exit Sub
        End Try
      Else
        Try
          Dim DSPosebno As New DataSet("DS")
          Dim DTPosebno As DataTable = New DataTable
          DTPosebno = DT.Copy()
          DTPosebno.TableName = "DT"
          DSPosebno.Tables.Add(DTPosebno)
          DS = CRM.PrintReports_Labele(gFirmaGUID, DSPosebno, Sklad, VS, strError)
          CRM.Close()
          DSPosebno.Dispose()
          If Not String.IsNullOrEmpty(strError) Then
            Call modPomocneFunkcije.WarningMessage(strError)
            Exit Sub
          End If
        Catch ex As System.Exception
          CRM.Abort()
          Call GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
          Exit Sub
        End Try
      End If

      ' VS 2 keeps prices as returned. For any other VS, unless KaoMPC is set, each row's RMS_VPC
      ' and RMS_MPC are exchanged, and fldMPC's first binding gets gZ decimals; for example, gZ 3
      ' gives "{0:n3}".
      Select Case VS
        Case 2 'VP Cjene
        Case Else
          If Not KaoMPC Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
              Dim Svrch As Decimal = ds.Tables(0).Rows(i).Item("RMS_VPC")
              ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
              ds.Tables(0).Rows(i).Item("RMS_MPC") = Svrch
            Next
            DS.AcceptChanges()
            fldMPC.DataBindings(0).FormatString = "{0:n" & CInt(gZ) & "}"
          End If

      End Select

      Dim dr As DataRow
      Dim rw1 As classArtikal
      ' Runs after the price swap, so rows added here are entered already swapped. Listed items
      ' the service did not return, matched by code, are filled from the price cache. Items missing
      ' there too get no label.
      If DT IsNot Nothing Then
        Dim ima As Boolean = False
        Dim pom() As Object
        ReDim pom(1)
        For i = 0 To DT.Rows.Count - 1
          ima = False
          For y As Integer = 0 To ds.Tables(0).Rows.Count - 1
            If DT.Rows(i).Item("SKC_SIFRA") = ds.Tables(0).Rows(y).Item("RMS_SIFRA") Then
              ima = True
              Exit For
            End If
          Next
          If ima = False Then
            pom(0) = Sklad
            pom(1) = DT.Rows(i).Item("SKC_SIFRA")
            ' Find matches on the cache's primary key, so pom must hold the warehouse first and
            ' the code second.
            Dim SklCij As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(pom)
            ' rw1 is created for every missing code and disposed whether or not a cache row was
            ' found.
            rw1 = New classArtikal(DT.Rows(i).Item("SKC_SIFRA"))
            If SklCij IsNot Nothing Then
              dr = DS.Tables(0).NewRow()
              dr("RMS_SIFRA") = SklCij.Item("SKC_SIFRA")
              dr("RMZ_DOK") = " "
              dr("ART_NAZIV") = SklCij.Item("ART_NAZIV")
              dr("RMZ_TKM") = " "
              dr("ART_JM") = SklCij.Item("ART_JM")
              dr("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, SklCij.Item("SKC_CIJENASA"), SklCij.Item("SKC_CIJENABEZ"))
              dr("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, SklCij.Item("SKC_CIJENABEZ"), SklCij.Item("SKC_CIJENASA"))
              dr("ART_PAKOVANJE") = rw1.Pakovanje
              dr("RMS_UNESENIBARKOD") = ""
              dr("ART_NAZIV2") = rw1.Naziv2
              DS.Tables(0).Rows.Add(dr)
            End If
            rw1.Dispose()
          End If
        Next
      End If


      If isPaketi Then
        ' The loop bound is read once, so copies appended here are not expanded again in this
        ' loop. With both flags set for a document the quantity pass below does not run. Example:
        ' ULAZ+IZLAZ 24 and ART_PAKOVANJE 6 give 4 labels, the original row plus 3 copies. The
        ' quotient is rounded up, so 10/4 gives 3 labels.
        For i = 0 To ds.Tables(0).Rows.Count - 1
          If NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
            ' A zero package size becomes 1, so the division below is never by zero and the row
            ' gets one label per unit.
            If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
              ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
            End If
            For y = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
              ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
            Next
          End If
        Next
      End If

      ' With a list, both passes can run, and the list branch also expands package copies, since
      ' its loop bound is read after that pass.
      If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
        If DT Is Nothing Then
          For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Document type 72 repeats a row by RMS_ZAVISNI_NIV and other types repeat it by
            ' ULAZ+IZLAZ. A value of 3 gives the row plus 2 copies, while 1 or less leaves a
            ' single label.
            If VD = 72 Then
              If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                For y = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                  ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                Next
              End If
            Else
              If ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                For y = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                  ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                Next
              End If
            End If


          Next
        Else
          For i = 0 To ds.Tables(0).Rows.Count - 1
            For y = 0 To DT.Rows.Count - 1
              If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(y).Item("SKC_SIFRA") Then
                ' Each list row with the same code adds KOL-1 copies, so duplicate codes in the
                ' list add up. A KOL of 1 or less adds none.
                For yy = 2 To DT.Rows(y).Item("KOL")
                  ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                Next yy
              End If
            Next y
          Next i
        End If
      End If
      For i = 0 To ds.Tables(0).Rows.Count - 1
        ' Label texts are set once per row with the same values, so with no rows they keep their
        ' designer values. With a discount, OJ_NAZIV keeps the old price as text and RMS_MPC is
        ' reduced; for example, 100 at Popust 10 gives "100.00" and 90.00.
        If Popust = 0 Then
          ds.Tables(0).Rows(i).Item("OJ_NAZIV") = ""

          lblPopust.Visible = True
          lblPopust.Text = GetFirma.DomVal
          lblPopust2.Text = ""
          lblKM.Text = ""
        Else
          ds.Tables(0).Rows(i).Item("OJ_NAZIV") = FormatNumber(ds.Tables(0).Rows(i).Item("RMS_MPC"), 2)
          ds.Tables(0).Rows(i).Item("RMS_MPC") = FormatNumber(ds.Tables(0).Rows(i).Item("RMS_MPC") - (ds.Tables(0).Rows(i).Item("RMS_MPC") * Popust / 100), 2)
          lblPopust.Visible = True
          lblPopust2.Visible = True
          lblPopust.Text = "Cijena za gotovinsko plaćanje:"
          lblPopust2.Text = "Popust za gotovinu se obračunava na kasi."
          lblKM.Text = "Cijena (JM/" & GetFirma.DomVal & ")"
        End If
      Next
      'Popuna barkoda ukoliko je prazno
      For i = 0 To ds.Tables(0).Rows.Count - 1
        ' This runs after all copying, so each copy with an empty barcode does its own lookup of
        ' the article's first barcode.
        If NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
          br = New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
          ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = br.DajPrviBarKod_LINQ()
          br.Dispose()
        End If
      Next
      DS.AcceptChanges()
      RmIzvjestaji1.Tables.Clear()
      ' Only the RobnoTablica table is bound. A copy is added because a DataTable can belong to
      ' only one DataSet, and DS is disposed right after.
      RmIzvjestaji1.Tables().Add(DS.Tables("RobnoTablica").Copy)
      ds.Dispose()

      ' bezCrta removes the borders from these labels and barcode pictures.
      If bezCrta Then
        XrLabel1.Borders = BorderSide.None
        XrLabel2.Borders = BorderSide.None
        XrLabel3.Borders = BorderSide.None
        XrLabel4.Borders = BorderSide.None
        XrLabel6.Borders = BorderSide.None
        lblTKM.Borders = BorderSide.None
        lblKM.Borders = BorderSide.None
        fldMPC.Borders = BorderSide.None
        lblBarCode.Borders = BorderSide.None
        picBarCode.Borders = BorderSide.None
        picCode128.Borders = BorderSide.None
      End If
    End Sub

  End Class
