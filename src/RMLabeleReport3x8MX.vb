' Builds the data and page header for a label report. Label rows come from a cloud service: either
' by document (RMZ_ID, with an encrypted sort string) when DT is absent, or by sending a copy of
' DT with Sklad and VS. The first table is then reworked in order: entered barcodes are copied
' from DT, the VPC and MPC columns are swapped unless VS is 2 or KaoMPC is set, DT codes missing
' from the result are added from the price cache, rows are repeated once per package or unit, and
' empty barcodes are filled. Finally "RobnoTablica" is copied into RmIzvjestaji1 and the header
' labels are filled from the firm or the warehouse.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport3x8MX

  Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean,
                 Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False,
                 Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
    MyBase.New()

    'Ovaj poziv je potreban za Windows Form dizajnera.
    InitializeComponent()

    'Dodajte sve osnovne rutine početne inicijalizacije ispod ovog poziva.

    Dim d As New DataSet("Izvjestaji1")
    ' t and x are reused as loop counters by every pass below.
    Dim t As Integer
    Dim x As Integer

    If (DT Is Nothing) Then
      Dim da As CloudRMServisi.CloudRMServisiClient = Nothing
      Try
        da = New CloudRMServisi.CloudRMServisiClient
        Dim err As String = String.Empty
        da.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        da.ClientCredentials.UserName.Password = gAutoLoginPassword
        da.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim sIV As String = ""
        Dim sIVOut As String = ""
        sIV = EncryptString(Sort, sIVOut)
        ' Whatever EncryptString leaves in sIVOut is put in front of the encrypted sort string
        ' before it is sent.
        sIV = sIVOut & sIV
        d = da.PrintLabele(gFirmaGUID, RMZ_ID, sIV, err)
        da.Close()
        ' The service reports failures through err. Returning here leaves RmIzvjestaji1 and the
        ' header labels unfilled.
        If Not String.IsNullOrEmpty(err) Then
          WarningMessage(err)
          Return
        End If
      Catch ex As Exception
        ' da is still Nothing if creating the client threw. Abort is used instead of Close because
        ' the channel may be faulted.
        If da IsNot Nothing Then da.Abort()
        GlobalServiceMessage("RMLabeleReport", ex.ToString)
        Return
      End Try
    Else
      Dim da As New CloudRM.CloudRMClient
      Dim err As String = String.Empty
      da.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      da.ClientCredentials.UserName.Password = gAutoLoginPassword
      da.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
      Try
        Dim ds As DataSet = New DataSet("DS")
        Dim dt1 As DataTable = New DataTable
        ' DT is copied so that renaming the table and adding it to ds leave the caller's table
        ' untouched.
        dt1 = DT.Copy
        dt1.TableName = "DT"
        ds.Tables.Add(dt1)

        d = da.PrintReports_Labele(gFirmaGUID, ds, Sklad, VS, err)
        da.Close()
        ds.Dispose()
        If Not String.IsNullOrEmpty(err) Then
          WarningMessage(err)
          Return
        End If
      Catch ex As Exception
        da.Abort()
        GlobalServiceMessage("RMLabeleReport3x8DC", ex.ToString)
        Return
      End Try
    End If
    ' DT must be non-null when PozivIzPomDok is True, because its rows are read here. Exit For
    ' means the first DT row with a matching code supplies the barcode.
    If PozivIzPomDok Then
      For t = 0 To d.Tables(0).Rows.Count - 1
        For x = 0 To DT.Rows.Count - 1
          If d.Tables(0).Rows(t)("RMS_SIFRA") = DT.Rows(x)("SKC_SIFRA") Then
            d.Tables(0).Rows(t)("RMS_UNESENIBARKOD") = DT.Rows(x)("UNESENIBARKOD")
            Exit For
          End If
        Next
      Next
    End If
    d.AcceptChanges()

    'ovako treba u pravom radu
    If VS <> 2 AndAlso KaoMPC = False Then
      For t = 0 To d.Tables(0).Rows.Count - 1
        Dim decVPC As Decimal = d.Tables(0).Rows(t)("RMS_VPC")
        d.Tables(0).Rows(t)("RMS_VPC") = d.Tables(0).Rows(t)("RMS_MPC")
        d.Tables(0).Rows(t)("RMS_MPC") = decVPC
      Next
      d.AcceptChanges()
      CType(Me.fldMPC, XRLabel).DataBindings(0).FormatString = "{0:n" & gZ & "}"
    End If

    If Not isnothing(DT) Then
      Dim RowNotExists As Boolean = False
      ' Key(1) declares two elements, matching the cache's composite key of warehouse and article
      ' code.
      Dim Key(1) As Object
      Dim newRow As DataRow
      Dim foundRow As DataRow

      For t = 0 To DT.Rows.Count - 1
        RowNotExists = False
        For x = 0 To d.Tables(0).Rows.Count - 1
          If DT.Rows(t)("SKC_SIFRA") = d.Tables(0).Rows(x)("RMS_SIFRA") Then
            RowNotExists = True
            Exit For
          End If
        Next
        ' RowNotExists is True when the code was found, so only DT rows missing from the service
        ' result are added. They are added from the price cache keyed on Sklad and SKC_SIFRA, and
        ' rows not in the cache are dropped.
        If Not RowNotExists Then
          Key(0) = Sklad
          Key(1) = DT.Rows(t)("SKC_SIFRA")
          foundRow = classCjenovnik.cacheSkladCijene.Rows.Find(Key)
          If foundRow IsNot Nothing Then
            newRow = d.Tables(0).NewRow
            newRow("RMS_SIFRA") = foundRow("SKC_SIFRA")
            newRow("RMZ_DOK") = " "
            newRow("ART_NAZIV") = foundRow("ART_NAZIV")
            newRow("RMZ_TKM") = " "
            newRow("RMS_UNESENIBARKOD") = ""
            newRow("ART_PAKOVANJE") = 1
            newRow("ART_JM") = foundRow("ART_JM")
            ' The same condition as the swap above decides which cache price goes into each
            ' column, so added rows line up with the swapped service rows.
            newRow("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, foundRow("SKC_CIJENASA"), foundRow("SKC_CIJENABEZ"))
            newRow("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, foundRow("SKC_CIJENABEZ"), foundRow("SKC_CIJENASA"))
            d.Tables(0).Rows.Add(newRow)
          End If
        End If
      Next
    End If

    ' Because the For bound is read once, copies appended by ImportRow are not revisited. A zero
    ' ART_PAKOVANJE is set to 1 to avoid dividing by zero. For example, ULAZ 10, IZLAZ 0 and
    ' ART_PAKOVANJE 4 give Ceiling(2.5) = 3 labels, which is the row plus 2 copies.
    If isPaketi Then
      For t = 0 To d.Tables(0).Rows.Count - 1
        If NullToNula(d.Tables(0).Rows(t)("RMS_ULAZ")) + NullToNula(d.Tables(0).Rows(t)("RMS_IZLAZ")) <> 0D Then
          If d.Tables(0).Rows(t)("ART_PAKOVANJE") = 0D Then d.Tables(0).Rows(t)("ART_PAKOVANJE") = 1
          For x = 2 To CInt(Math.Ceiling(CInt(d.Tables(0).Rows(t)("RMS_ULAZ") + d.Tables(0).Rows(t)("RMS_IZLAZ")) / d.Tables(0).Rows(t)("ART_PAKOVANJE")))
            d.Tables(0).ImportRow(d.Tables(0).Rows(t))
          Next
        End If
      Next
    End If

    ' Package mode without DT has already repeated the rows, so quantity copies are skipped in
    ' that case.
    If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
      If (DT Is Nothing) Then
        For t = 0 To d.Tables(0).Rows.Count - 1

          ' When VD is 72, RMS_ZAVISNI_NIV gives the total label count. Otherwise ULAZ + IZLAZ
          ' does, rounded by CInt. A total of 3 adds 2 copies, and a total of zero or less adds
          ' none.
          If VD = 72 Then
            If CInt(d.Tables(0).Rows(t)("RMS_ZAVISNI_NIV")) > 0 Then
              For x = 2 To d.Tables(0).Rows(t)("RMS_ZAVISNI_NIV")
                d.Tables(0).ImportRow(d.Tables(0).Rows(t))
              Next
            End If
          Else
            If d.Tables(0).Rows(t)("RMS_ULAZ") + d.Tables(0).Rows(t)("RMS_IZLAZ") <> 0D Then
              For x = 2 To CInt(d.Tables(0).Rows(t)("RMS_ULAZ") + d.Tables(0).Rows(t)("RMS_IZLAZ"))
                d.Tables(0).ImportRow(d.Tables(0).Rows(t))
              Next
            End If
          End If

        Next
      Else
        ' Every DT row with a matching code adds KOL - 1 copies, so a code repeated in DT adds
        ' copies more than once.
        For t = 0 To d.Tables(0).Rows.Count - 1
          For x = 0 To DT.Rows.Count - 1
            If d.Tables(0).Rows(t)("RMS_SIFRA") = DT.Rows(x)("SKC_SIFRA") Then
              For y As Object = 2 To DT.Rows(x)("KOL")
                d.Tables(0).ImportRow(d.Tables(0).Rows(t))
              Next
            End If
          Next
        Next

      End If

    End If
    d.AcceptChanges()

    Dim sg As String
    Dim ArtikalBarkodovi As classArtikalBarkodovi

    ' Copies made above are included, so the barcode lookup runs once per label row. A new
    ' classArtikalBarkodovi is created and disposed each time.
    For t = 0 To d.Tables(0).Rows.Count - 1
      sg = NullToPrazno(d.Tables(0).Rows(t)("RMS_UNESENIBARKOD"))
      If (sg = "") Then
        ArtikalBarkodovi = New classArtikalBarkodovi(d.Tables(0).Rows(t)("RMS_SIFRA"))
        d.Tables(0).Rows(t)("RMS_UNESENIBARKOD") = ArtikalBarkodovi.DajPrviBarKod_LINQ
        ArtikalBarkodovi.Dispose()
      End If
    Next
    d.AcceptChanges()

    ' Only the "RobnoTablica" table reaches the report. Earlier tables are cleared first, and d is
    ' disposed once the copy is made.
    Me.RmIzvjestaji1.Tables.Clear()
    Me.RmIzvjestaji1.Tables.Add(d.Tables("RobnoTablica").Copy)
    d.Dispose()

    Me.lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
    Me.lblMojaFirma2.Text = "Tel " & GetFirma.Tel & ", ID:" & GetFirma.JIB & ", " & GetFirma.Email
    Me.lblKM.Text = GetFirma.DomVal

    ' If the warehouse is found in the cache, its details replace the firm's in both header lines.
    If Sklad > 0 Then
      Dim oSklad As DataRow = classSklad.cacheSklad.Rows.Find(Sklad)
      If oSklad IsNot Nothing Then
        Me.lblMojaFirma.Text = String.Format("{0}, {1} {2} {3}", oSklad("SKH_NAZIV"), oSklad("SKH_ADRESA"), oSklad("SKH_ZIP"), oSklad("G_GRADIME"))
        Me.lblMojaFirma2.Text = String.Format("Tel {0}, ID:""{1}"", {2}", oSklad("SKH_TEL"), oSklad("SKH_JIB"), oSklad("SKH_EMAIL"))
      End If
    End If

    Me.lblKM.Text = GetFirma.DomVal

    ' BezCrta removes borders from the listed labels only.
    If BezCrta Then
      Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
    End If
  End Sub

End Class
