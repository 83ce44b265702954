' Builds the rows for a 3x7 label report and binds them to the report's dataset. Rows come from
' the CloudRM service in one of two ways: by document id with an encrypted sort string when DT is
' Nothing, or from the caller's item table DT otherwise. The constructor then fills each row's
' barcode and picks the price and caption for the price type VS. It appends cached prices for DT
' items the service did not return, and duplicates rows so that one label prints per unit or
' package. Every early Exit Sub leaves RmIzvjestaji1 unfilled, so the report shows no data.
Imports LineWin
Imports DevExpress.XtraReports.UI
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.Data.Filtering
Imports LineWin.CloudRM
Imports DevExpress.XtraPrinting
Imports System.ServiceModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Public Class RMLabeleReport3x7I
    Inherits DevExpress.XtraReports.UI.XtraReport


    'Konstruktor
    Public Sub New(RMZ_ID As Integer, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean,
                   Optional DT As DataTable = Nothing, Optional Sklad As Short = Nothing, Optional BezCrta As Boolean = False,
                   Optional PozivIzPomDok As Boolean = False, Optional VD As Short = Nothing, Optional KaoMPC As Boolean = False)
        MyBase.New()

        Dim br As Integer
        Dim c As Integer
        Dim j As Integer

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim ds As New DataSet("Izvjestaji1")
        Dim virtualCloud As New CloudRMClient
        Dim m_ErrorMessage As String = String.Empty

        ' Credentials and endpoint must be set before the first service call; the endpoint URI is
        ' resolved by name.
        virtualCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        virtualCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        virtualCloud.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim sortString As String
                Dim vecTaj As String

                sortString = ""
                vecTaj = ""
                ' EncryptString is given vecTaj as well, and whatever vecTaj holds afterwards is
                ' prepended to the encrypted sort text before sending.
                sortString = EncryptString(Sort, vecTaj)

                sortString = vecTaj & sortString

                ds = virtualCloud.PrintReports(gFirmaGUID, RMZ_ID, sortString, m_ErrorMessage)
                virtualCloud.Close()

                ' A service-side error comes back in m_ErrorMessage instead of as an exception;
                ' the user is warned and construction stops.
                If Not String.IsNullOrEmpty(m_ErrorMessage) = True Then
                    Call WarningMessage(m_ErrorMessage)
                    Exit Sub
                End If

            Catch ex As Exception

                ' Abort is used instead of Close because a channel whose call threw may be faulted
                ' and cannot be closed gracefully.
                virtualCloud.Abort()
                Call GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub

            End Try
        Else
            Try
                Dim DS_labele As New DataSet("DS")
                Dim dtLabele As New DataTable
                Dim objArt As classArtikal

                ' The caller's table is copied, renamed "DT" and wrapped in its own DataSet, so
                ' the service call does not change DT itself.
                dtLabele = DT.Copy
                dtLabele.TableName = "DT"
                DS_labele.Tables.Add(dtLabele)

                ds = virtualCloud.PrintReports_Labele(gFirmaGUID, DS_labele, Sklad, VS, m_ErrorMessage)
                virtualCloud.Close()
                DS_labele.Dispose()

                If Not String.IsNullOrEmpty(m_ErrorMessage) = True Then
                    Call WarningMessage(m_ErrorMessage)
                    Exit Sub
                End If

                ' Makes one classArtikal lookup per returned row to fill ART_NAZIV2, so the cost
                ' grows with the row count.
                For br = 0 To ds.Tables("RobnoTablica").Rows.Count - 1
                    objArt = New classArtikal(ds.Tables("RobnoTablica").Rows(br).Item("RMS_SIFRA"))
                    ds.Tables("RobnoTablica").Rows(br).Item("ART_NAZIV2") = objArt.Naziv2
                Next
                ds.Tables("RobnoTablica").AcceptChanges()
            Catch ex As Exception
                virtualCloud.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        ' When PozivIzPomDok is True, each row takes UNESENIBARKOD from the first DT row with the
        ' same code, and unmatched rows keep their value; this branch needs DT to be non-Nothing.
        If PozivIzPomDok = True Then
            For br = 0 To ds.Tables(0).Rows.Count - 1
                For c = 0 To DT.Rows.Count - 1

                    If ds.Tables(0).Rows(br).Item("RMS_SIFRA") = DT.Rows(c).Item("SKC_SIFRA") Then

                        ds.Tables(0).Rows(br).Item("RMS_UNESENIBARKOD") = DT.Rows(c).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else

            For br = 0 To ds.Tables(0).Rows.Count - 1
                Dim objBar As classArtikalBarkodovi
                objBar = New classArtikalBarkodovi(ds.Tables(0).Rows(br).Item("RMS_SIFRA"))
                Try
                    ' If a barcode lookup fails, the message is shown in lblKM and the constructor
                    ' returns before any data is bound.
                    ds.Tables(0).Rows(br).Item("RMS_UNESENIBARKOD") = objBar.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    objBar.Dispose()
                    Exit Sub
                End Try
                objBar.Dispose()
            Next

        End If


        ds.AcceptChanges()

        Select Case VS
            Case 2
                lblKM.Text = "MP Cijena (" & GetFirma.DomVal & ")"
            Case Else

                ' Unless KaoMPC is set, RMS_MPC is overwritten with RMS_VPC so the same bound
                ' label shows the VP price, formatted with gZ decimals; with gZ = 2 the format is
                ' "{0:n2}".
                If KaoMPC = False Then
                    For br = 0 To ds.Tables(0).Rows.Count - 1
                        ds.Tables(0).Rows(br).Item("RMS_MPC") = ds.Tables(0).Rows(br).Item("RMS_VPC")
                    Next

                    ds.AcceptChanges()

                    lblMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                    lblKM.Text = "VP Cijena (" & GetFirma.DomVal & ")"
                Else
                    lblKM.Text = "MP Cijena (" & GetFirma.DomVal & ")"
                End If


        End Select


        ' A DT item counts as present if any returned row has its code; the inner scan stops at
        ' the first match.
        If DT IsNot Nothing Then
            Dim RefreshUred As Boolean = False
            Dim myKey(1) As Object

            For br = 0 To DT.Rows.Count - 1
                RefreshUred = False
                For c = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(br).Item("SKC_SIFRA") = ds.Tables(0).Rows(c).Item("RMS_SIFRA") Then
                        RefreshUred = True
                        Exit For
                    End If
                Next

                ' Only items from DT whose code matched no returned row are added, using the cached
                ' price for the key (Sklad, SKC_SIFRA). Items missing from the cache get no label.
                If RefreshUred = False Then
                    Dim row As DataRow
                    Dim newrow As DataRow

                    myKey(0) = Sklad
                    myKey(1) = DT.Rows(br).Item("SKC_SIFRA")
                    row = classCjenovnik.cacheSkladCijene.Rows.Find(myKey)

                    If row IsNot Nothing Then
                        newrow = ds.Tables(0).NewRow
                        newrow.Item("RMS_SIFRA") = row.Item("SKC_SIFRA")
                        newrow.Item("RMZ_DOK") = " "
                        newrow.Item("ART_NAZIV") = row.Item("ART_NAZIV")
                        newrow.Item("RMZ_TKM") = " "
                        newrow.Item("RMS_UNESENIBARKOD") = " "
                        newrow.Item("ART_PAKOVANJE") = 1
                        newrow.Item("ART_JM") = row.Item("ART_JM")
                        newrow.Item("RMS_VPC") = row.Item("SKC_CIJENABEZ")
                        ' Picks the price column by the same rule as the Select above, so added
                        ' rows match the rest of the report.
                        newrow.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, row.Item("SKC_CIJENABEZ"), row.Item("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(newrow)
                    End If
                End If

            Next

        End If

        If isPaketi = True Then

            For br = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows with ULAZ + IZLAZ of zero get one label. A zero pack size is set to 1 to
                ' avoid dividing by zero.
                If (NullToNula(ds.Tables(0).Rows(br).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(br).Item("RMS_IZLAZ"))) <> 0D Then
                    If ds.Tables(0).Rows(br).Item("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(br).Item("ART_PAKOVANJE") = 1
                    End If
                    ' The sum is passed through CInt before the division, so the label count is
                    ' Ceiling(CInt(ULAZ + IZLAZ) / PAKOVANJE). For example, 10 + 0 with a pack of
                    ' 4 gives Ceiling(2.5) = 3, meaning the original plus 2 imports. Imported rows
                    ' go to the end and are not revisited, because the loop bound was fixed when
                    ' the loop started.
                    For c = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(br).Item("RMS_ULAZ") + ds.Tables(0).Rows(br).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(br).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(br))
                    Next
                End If
            Next
        End If

        ' Skipped when packages were already duplicated from service data, so those rows are not
        ' multiplied twice; with DT supplied, both duplications apply.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            If DT Is Nothing Then

                For br = 0 To ds.Tables(0).Rows.Count - 1

                    ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV instead of the moved
                    ' quantity.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(br).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For c = 2 To ds.Tables(0).Rows(br).Item("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(br))
                            Next
                        End If
                    Else
                        If (ds.Tables(0).Rows(br).Item("RMS_ULAZ") + ds.Tables(0).Rows(br).Item("RMS_IZLAZ")) <> 0D Then

                            ' A quantity of 3 yields two imports plus the original; a quantity of
                            ' 1 or less adds nothing.
                            For c = 2 To (ds.Tables(0).Rows(br).Item("RMS_ULAZ") + ds.Tables(0).Rows(br).Item("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(br))
                            Next
                        End If
                    End If
                Next
            Else

                For br = 0 To ds.Tables(0).Rows.Count - 1

                    For c = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(br).Item("RMS_SIFRA") = DT.Rows(c).Item("SKC_SIFRA") Then

                            ' Every DT row with a matching code adds KOL - 1 copies, so duplicate
                            ' codes in DT multiply the labels.
                            For j = 2 To DT.Rows(c).Item("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(br))
                            Next
                        End If
                    Next

                Next

            End If

        End If

        ds.AcceptChanges()

        ' The report's dataset is replaced with a copy of RobnoTablica before the working DataSet
        ' is disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' BezCrta removes the borders from every label field in the detail layout.
        If BezCrta = True Then
            lblSifra.Borders = 0
            lblUlaz.Borders = 0
            lblNaziv.Borders = 0
            lblNaziv2.Borders = 0
            lblTKM.Borders = 0
            lblKM.Borders = 0
            lblMPC.Borders = 0
            lblJM.Borders = 0

        End If

    End Sub
End Class
