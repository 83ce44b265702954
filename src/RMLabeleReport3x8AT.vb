' Builds the data for a label report and binds it to the report's dataset. Rows come from the
' CloudRM service, either for a document with an encrypted sort or for a caller-supplied item
' table with store and VS. The steps then run in a fixed order: adjust prices and captions, add
' missing items from cacheSkladCijene, and duplicate rows so each package or unit gets its own
' label. After that, empty barcodes are filled in and the result is copied into RmIzvjestaji1. Any
' service error or returned message stops the constructor before binding.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting


Public Class RMLabeleReport3x8AT

  ''' <summary>
  ''' DT picks the source. When it is Nothing, the rows are fetched by RMZ_ID and Sort. Otherwise
  ''' the DT rows are sent with Sklad and VS, and their SKC_SIFRA, KOL and UNESENIBARKOD columns are
  ''' read later.
  ''' </summary>
  Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
    InitializeComponent()

    Dim ds As New DataSet("Izvjestaji1")
    Dim CloudRM As New CloudRM.CloudRMClient

    Dim tIDN As String = String.Empty
    CloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    CloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
    CloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
    Dim i, j As Integer
    Dim pom As String
    If DT Is Nothing Then
      Try
        Dim tNewSort As String = ""
        Dim tKP As String = ""
        ' The value EncryptString leaves in tKP is put in front of the cipher text, so the service
        ' gets both in one string.
        tNewSort = EncryptString(Sort, tKP)
        tNewSort = tKP & tNewSort

        ds = CloudRM.PrintReports(gFirmaGUID, RMZ_ID, tNewSort, tIDN)
        CloudRM.Close()
        ' A non-empty tIDN after the call carries the service's message; it is shown, and the
        ' report is left without data.
        If String.IsNullOrEmpty(tIDN) = False Then
          WarningMessage(tIDN)
          Exit Sub
        End If
      Catch ex As Exception
        ' Abort is used instead of Close because Close on a faulted WCF channel throws again.
        CloudRM.Abort()
        GlobalServiceMessage("RMLabeleReport", ex.ToString)
        Exit Sub
      End Try
    Else
      Try
        Dim dts As New DataSet("DS")
        Dim dt1 As New DataTable
        ' The copy is renamed DT inside the DS dataset, so the caller's table is never changed.
        dt1 = DT.Copy
        dt1.TableName = "DT"
        dts.Tables.Add(dt1)
        ds = CloudRM.PrintReports_Labele(gFirmaGUID, dts, Sklad, VS, tIDN)
        CloudRM.Close()
        dts.Dispose()
        If String.IsNullOrEmpty(tIDN) = False Then
          WarningMessage(tIDN)
          Exit Sub
        End If
      Catch ex As Exception
        CloudRM.Abort()
        GlobalServiceMessage("RMLabeleReport3x8AT", ex.ToString)
        Exit Sub
      End Try
    End If

    pom = ""

    ' Barcodes from the calling document are carried over by code, and the first matching DT row
    ' wins.
    If PozivIzPomDok = True Then
      For i = 0 To ds.Tables(0).Rows.Count - 1
        For j = 0 To DT.Rows.Count - 1
          If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
            ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
            Exit For
          End If
        Next j
      Next i
    End If

    ds.AcceptChanges()


    Select Case VS
      Case 2
        fldVPC.TextFormatString = "{0:n" & CInt(gZ) & "}"
      Case Else
        ' Without KaoMPC, the two price columns and their captions are swapped in every row.
        ' fldVPC then shows the former RMS_MPC at two decimals, and fldMPC shows the former
        ' RMS_VPC at gZ decimals.
        If KaoMPC = False Then
          Dim tCIJENA As Decimal
          For i = 0 To ds.Tables(0).Rows.Count - 1
            tCIJENA = ds.Tables(0).Rows(i).Item("RMS_VPC")
            ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
            ds.Tables(0).Rows(i).Item("RMS_MPC") = tCIJENA
          Next i
          ds.AcceptChanges()
          fldVPC.TextFormatString = "{0:n2}"
          fldMPC.TextFormatString = "{0:n" & CInt(gZ) & "}"
          pom = lblMPC.Text
          lblMPC.Text = lblVPC.Text
          lblVPC.Text = pom
        End If
    End Select

    ' DT rows whose code is not in the result are added from cacheSkladCijene, keyed by store and
    ' code. Codes missing from the cache are skipped.
    If DT IsNot Nothing Then
      Dim tIma As Boolean = False
      Dim aa(1) As Object
      For i = 0 To DT.Rows.Count - 1
        tIma = False
        For j = 0 To ds.Tables(0).Rows.Count - 1
          If DT.Rows(i).Item("SKC_SIFRA") = ds.Tables(0).Rows(j).Item("RMS_SIFRA") Then
            tIma = True
            Exit For
          End If
        Next j

        If tIma = False Then

          aa(0) = Sklad
          aa(1) = DT.Rows(i).Item("SKC_SIFRA")
          Dim r1 As DataRow = cacheSkladCijene.Rows.Find(aa)
          If r1 IsNot Nothing Then
            Dim dr As DataRow
            dr = ds.Tables(0).NewRow()
            dr("RMS_SIFRA") = r1("SKC_SIFRA")
            dr("RMZ_DOK") = " "
            dr("ART_NAZIV") = r1("ART_NAZIV")
            dr("RMZ_TKM") = " "
            dr("RMS_UNESENIBARKOD") = " "
            dr("ART_PAKOVANJE") = 1
            dr("ART_JM") = r1("ART_JM")
            ' The same condition that swapped the fetched prices decides which cache price goes to
            ' each column, so added rows match swapped rows.
            dr("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, r1("SKC_CIJENASA"), r1("SKC_CIJENABEZ"))
            dr("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, r1("SKC_CIJENABEZ"), r1("SKC_CIJENASA"))
            ds.Tables(0).Rows.Add(dr)
          End If

        End If
      Next i
    End If

    Dim Kolicina As Integer

    If isPaketi = True Then
      ' VB reads the loop bound once, so appended copies are not revisited here. With both flags set
      ' for a document the quantity step below does not run.
      For i = 0 To ds.Tables(0).Rows.Count - 1
        ' NullToNula makes rows added from the cache, which set no RMS_ULAZ or RMS_IZLAZ, count as
        ' zero, so they get no copies.
        If NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0 Then
          ' A package size of 0 is treated as 1 to avoid dividing by zero.
          If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0 Then
            ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
          End If
          ' The quantity sum is made an integer before dividing. For example, ULAZ 25 with pack 10
          ' gives ceiling(2.5) = 3 labels, so two copies are imported.
          Kolicina = CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
          For j = 2 To Kolicina
            ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
          Next j
        End If
      Next i
    End If

    ' When DT is given, both steps run, and this loop's range includes the package copies, so each
    ' of those copies is multiplied again.
    If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
      If DT Is Nothing Then
        For i = 0 To ds.Tables(0).Rows.Count - 1
          If VD = 72 Then
            If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
              Kolicina = ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
              For j = 2 To Kolicina
                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
              Next j
            End If
          Else
            ' A quantity of 3 adds copies for j = 2 and 3, giving three labels in total. A
            ' quantity of 1 or less adds none.
            If ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0 Then
              Kolicina = (ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))
              For j = 2 To Kolicina
                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
              Next j
            End If
          End If
        Next i
      Else
        For i = 0 To ds.Tables(0).Rows.Count - 1
          For j = 0 To DT.Rows.Count - 1
            If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
              ' Each DT row with this code adds KOL minus one copies, so duplicate codes in DT add
              ' up.
              For k As Object = 2 To DT.Rows(j).Item("KOL")
                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
              Next k
            End If
          Next j
        Next i
      End If
    End If

    ' This runs after copying, so each copy with an empty barcode does its own lookup.
    For i = 0 To ds.Tables(0).Rows.Count - 1
      If NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
        Dim objArtikalBarkodovi As New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
        ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = objArtikalBarkodovi.DajPrviBarKod_LINQ
        objArtikalBarkodovi.Dispose()
        ' With no barcode on file, the article code is printed in the barcode field.
        If NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = ds.Tables(0).Rows(i).Item("RMS_SIFRA")
      End If
    Next i
    ds.AcceptChanges()

    RmIzvjestaji1.Tables.Clear()
    ' The rows were changed through Tables(0) but are copied by the name RobnoTablica, so these
    ' must be the same table.
    RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
    ds.Dispose()
    lblKM.Text = GetFirma.DomVal

    fldPakovanje.TextFormatString = "{0:n0}"

    ' BezCrta removes the borders from every listed label and field.
    If BezCrta = True Then
      XrLabel1.Borders = BorderSide.None
      XrLabel2.Borders = BorderSide.None
      XrLabel3.Borders = BorderSide.None
      XrLabel6.Borders = BorderSide.None
      lblTKM.Borders = BorderSide.None
      lblKM.Borders = BorderSide.None
      fldMPC.Borders = BorderSide.None
      fldPakovanje.Borders = BorderSide.None
      fldVPC.Borders = BorderSide.None
      fldBar.Borders = BorderSide.None
    End If

  End Sub

End Class
