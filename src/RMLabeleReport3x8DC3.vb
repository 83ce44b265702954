' Builds the rows for a price-label report, then fills the report's dataset and header labels from
' them. Label rows come from one of two services: a call keyed by RMZ_ID, or, when a DataTable of
' item codes is passed, a call that receives a copy of that table. The rows then get their printed
' prices and year. On the DataTable path, items the service returned no label for are added from
' the store price cache. Rows are repeated once per label by package or quantity, rows with an
' entered barcode are dropped, and importer fields are joined, before the table named RobnoTablica
' is copied into the report.
Imports LineWin
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI.XRControl
Imports DevExpress.XtraReports.UI

''' <summary>
''' All preparation happens in the constructor, so each set of parameters needs a new instance; when
''' a service call fails or returns a warning, the constructor returns after InitializeComponent
''' without replacing the report's tables.
''' </summary>
Public Class RMLabeleReport3x8DC3

    '  PARAMETRI
    Sub New(
                ByVal RMZ_ID As Integer,
                ByVal VS As Byte,
                ByVal Sort As String,
                ByVal isKolicinske As Boolean,
                ByVal isPaketi As Boolean,
Optional ByVal DT As DataTable = Nothing,
Optional ByVal Sklad As Int16 = 0,
Optional BezCrta As Boolean = False,
Optional PozivIzPomDok As Boolean = False,
Optional VD As Int16 = 0,
Optional KaoMPC As Boolean = False,
Optional PopustPos As Decimal = 0)

        'konstruktor ..
        InitializeComponent()

        ' Holds the service result; every later pass works on its first table, while the final
        ' copy picks the table by the name RobnoTablica.
        Dim dsLabele As New DataSet("Izvjestaji1")

        If DT Is Nothing Then
            '------------------------
            'Standardno ..
            '------------------------

            Dim M As CloudRMServisi.CloudRMServisiClient = Nothing

            Try
                M = New CloudRMServisi.CloudRMServisiClient

                '-----------------------------------------------------------
                'Reports ..
                '------------------------------------------------------------

                Dim UpozorenjeKorisniku As String = String.Empty

                M.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                M.ClientCredentials.UserName.Password = gAutoLoginPassword
                M.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

                Dim _p As String = ""
                Dim _KeyPublic As String = ""

                ' The sort value is sent encrypted, with _KeyPublic placed in front of the
                ' encrypted text in the string passed to the service.
                _p = EncryptString(Sort, _KeyPublic)
                _p = _KeyPublic & _p

                ' UpozorenjeKorisniku receives a warning text from the service; a non-empty
                ' warning stops construction before any row is processed.
                dsLabele = M.PrintLabele(gFirmaGUID, RMZ_ID, _p, UpozorenjeKorisniku)
                M.Close()

                If Not String.IsNullOrEmpty(UpozorenjeKorisniku) Then
                    WarningMessage(UpozorenjeKorisniku)
                    Exit Sub
                End If


            Catch ex As Exception
                ' M stays Nothing if the client constructor itself threw, so Abort is called only
                ' on a created client.
                If M IsNot Nothing Then M.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString())
                Exit Sub
            End Try

        Else
            '------------------
            'Iz Dok prijema ..
            '------------------

            Dim M As New CloudRM.CloudRMClient

            Dim UpozorenjeKorisniku As String = String.Empty

            M.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            M.ClientCredentials.UserName.Password = gAutoLoginPassword
            M.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Try
                'Slanje tabele na web servis..

                Dim b As New DataSet("DS")
                Dim d As New DataTable

                ' The caller's DT is copied before being renamed and sent, and DT itself is read
                ' again below to find missing items and quantities.
                d = DT.Copy

                d.TableName = "DT"
                b.Tables.Add(d)

                ' Only this call receives Sklad and VS; RMZ_ID and Sort are sent only by the call
                ' above.
                dsLabele = M.PrintReports_Labele(gFirmaGUID, b, Sklad, VS, UpozorenjeKorisniku)
                M.Close()

                b.Dispose()

                If Not String.IsNullOrEmpty(UpozorenjeKorisniku) Then
                    WarningMessage(UpozorenjeKorisniku)
                    Exit Sub
                End If

            Catch ex As Exception
                ' M is created before the Try here, so it is never Nothing in this handler.
                M.Abort()
                GlobalServiceMessage("RMLabeleReport3x8DC3", ex.ToString)
                Exit Sub
            End Try

        End If

        '#########################################################################
        '[RMS_VPC]
        '#########################################################################
        Dim x As Integer
        ' Runs before any rows are added or copied, so cache rows get their prices set separately
        ' and copies inherit prices from the row they copy.
        For x = 0 To dsLabele.Tables(0).Rows.Count - 1
            ' Labela mora imati VPC 

            If PopustPos = 0 Then
                ' With no discount the wholesale field shows the retail price; under VD 72,
                ' RMS_MPC is then overwritten with the RMS_POS_DOKTOR value as a two-decimal
                ' string, and an unreadable value prints as zero.
                dsLabele.Tables(0).Rows(x).Item("RMS_VPC") = dsLabele.Tables(0).Rows(x).Item("RMS_MPC")

                If VD = 72 Then
                    Dim popust As Decimal

                    Try
                        popust = StrToDec(CStr(dsLabele.Tables(0).Rows(x).Item("RMS_POS_DOKTOR")))
                    Catch ex As Exception
                        popust = 0
                    End Try

                    dsLabele.Tables(0).Rows(x).Item("RMS_MPC") = FormatNumber(popust, 2)
                End If
            Else
                ' Example: RMS_MPC 20 with PopustPos 15 gives 20 × 0.85 = 17.00 in RMS_VPC, while
                ' RMS_MPC keeps 20.
                dsLabele.Tables(0).Rows(x).Item("RMS_VPC") = FMDec(dsLabele.Tables(0).Rows(x).Item("RMS_MPC") * (1 - PopustPos / 100), 2)
            End If

            ' RMS_SERBR is reused to hold the year of the document date; a null RMZ_DATDOK makes
            ' CDate throw.
            dsLabele.Tables(0).Rows(x).Item("RMS_SERBR") = Year(CDate(dsLabele.Tables(0).Rows(x).Item("RMZ_DATDOK")))
        Next

        '#########################################################################
        '
        '#########################################################################
        Dim xx As Integer
        Dim NR As DataRow

        ' Only the DataTable path adds rows. Items that are missing from the price cache get no
        ' label.
        If DT IsNot Nothing Then
            Dim pronadjen As Boolean = False
            ' The two-element key holds the store and the item code in the order of the cache's
            ' primary key columns, as Rows.Find requires.
            Dim KljucTabele(1) As Object

            Dim dr As DataRow

            For x = 0 To DT.Rows.Count - 1
                pronadjen = False
                For xx = 0 To dsLabele.Tables(0).Rows.Count - 1
                    ' A DT item counts as found when its code equals the row's RMS_SIFRA, as in the
                    ' price cache and the copying below.
                    If (DT.Rows(x).Item("SKC_SIFRA") = dsLabele.Tables(0).Rows(xx).Item("RMS_SIFRA")) Then
                        pronadjen = True
                        Exit For
                    End If
                Next

                If pronadjen = False Then
                    KljucTabele(0) = Sklad
                    KljucTabele(1) = DT.Rows(x).Item("SKC_SIFRA")

                    dr = classCjenovnik.cacheSkladCijene.Rows.Find(KljucTabele)

                    If dr IsNot Nothing Then
                        NR = dsLabele.Tables(0).NewRow

                        '------------------------------------------------------------------
                        'Iscitaj samo ono sto fali u labelama ..
                        '---------------------------------------------------------------------

                        NR.Item("RMS_SIFRA") = dr.Item("SKC_SIFRA")
                        ' Placeholder spaces and an empty barcode; the empty barcode keeps the row
                        ' through the barcode filter below, where the item code becomes its
                        ' barcode.
                        NR.Item("RMZ_DOK") = " "
                        NR.Item("ART_NAZIV") = dr.Item("ART_NAZIV")
                        NR.Item("RMZ_TKM") = " "
                        NR.Item("RMS_UNESENIBARKOD") = ""
                        ' RMS_ULAZ and RMS_IZLAZ are left unset, so the package pass's
                        ' null-tolerant check sees zero and gives these rows a single label.
                        NR.Item("ART_PAKOVANJE") = 1
                        NR.Item("ART_JM") = dr.Item("ART_JM")
                        ' Same discount formula as the price pass, applied here because these rows
                        ' are added after it; SKC_CIJENASA 10 with PopustPos 20 gives 8.00.
                        NR.Item("RMS_VPC") = If(PopustPos = 0, dr.Item("SKC_CIJENASA"), FMDec(dr.Item("SKC_CIJENASA") * (1 - PopustPos / 100), 2))
                        NR.Item("RMS_MPC") = dr.Item("SKC_CIJENASA")

                        dsLabele.Tables(0).Rows.Add(NR)
                    End If
                End If
            Next
        End If

        '#########################################################################
        ' Pakovanje
        '#########################################################################

        If isPaketi = True Then
            Dim i As Integer

            ' The row count is read once when the loop starts, so copies appended by ImportRow are
            ' not visited again and are not multiplied themselves.
            For i = 0 To dsLabele.Tables(0).Rows.Count - 1
                '---------------------------------------------
                'are u ovoj quantiti ..
                '-----------------------------------------------
                If NullToNula(dsLabele.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(dsLabele.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' A package size of 0 becomes 1 so the division below never divides by zero.
                    If dsLabele.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
                        dsLabele.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If

                    ' The quotient is rounded up, so 10 / 4 = 2.5 gives 3 labels. A result below 2
                    ' leaves only the original row.
                    For j As Integer = 2 To (CInt(Math.Ceiling(CInt(dsLabele.Tables(0).Rows(i).Item("RMS_ULAZ") + dsLabele.Tables(0).Rows(i).Item("RMS_IZLAZ")) / dsLabele.Tables(0).Rows(i).Item("ART_PAKOVANJE"))))
                        ' j starts at 2 because the original row is already the first label; the
                        ' quantity sum is rounded by CInt before dividing.
                        dsLabele.Tables(0).ImportRow(dsLabele.Tables(0).Rows(i))
                    Next

                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            Dim i As Integer

            ' On the service path each row is repeated by its own counts; on the DataTable path
            ' the counts come from the KOL column of the matching DT rows.
            If DT Is Nothing Then
                For i = 0 To dsLabele.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        ' Under VD 72 the label count is RMS_ZAVISNI_NIV, so a value of 3 yields
                        ' the original row plus two copies.
                        If CInt(dsLabele.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim j As Integer

                            For j = 2 To CInt(dsLabele.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                                dsLabele.Tables(0).ImportRow(dsLabele.Tables(0).Rows(i))
                            Next
                        End If

                    Else
                        '---------------------------------------------
                        'are u ovoj quantiti ..
                        '-----------------------------------------------
                        If dsLabele.Tables(0).Rows(i).Item("RMS_ULAZ") + dsLabele.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            Dim j As Integer

                            ' Otherwise there is one label per unit of RMS_ULAZ plus RMS_IZLAZ,
                            ' rounded by CInt with ties to even, so 2.5 gives 2 labels; a sum
                            ' below 2 leaves only the original.
                            For j = 2 To CInt(dsLabele.Tables(0).Rows(i).Item("RMS_ULAZ") + (dsLabele.Tables(0).Rows(i).Item("RMS_IZLAZ")))
                                dsLabele.Tables(0).ImportRow(dsLabele.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else

                ' The count includes package copies made above, and every row whose code matches
                ' gets KOL minus one copies. Three package rows for an item with KOL 2 end as six
                ' rows. Duplicate DT rows with the same code each add copies.
                For x = 0 To dsLabele.Tables(0).Rows.Count - 1
                    For xx = 0 To DT.Rows.Count - 1
                        If dsLabele.Tables(0).Rows(x).Item("RMS_SIFRA") = DT.Rows(xx).Item("SKC_SIFRA") Then
                            ' The loop variable is an Object, so the bounds are late-bound; KOL
                            ' below 2 adds no copies.
                            For brojac As Object = 2 To DT.Rows(xx).Item("KOL")
                                dsLabele.Tables(0).ImportRow(dsLabele.Tables(0).Rows(x))
                            Next
                        End If

                    Next
                Next
            End If
        End If

        '#########################################################################
        For x = dsLabele.Tables(0).Rows.Count - 1 To 0 Step -1
            ' The loop runs backwards so RemoveAt does not shift rows still to be visited; rows
            ' whose entered barcode is empty or null print the item code as their barcode, and all
            ' others are removed.
            If NullToPrazno(dsLabele.Tables(0).Rows(x).Item("RMS_UNESENIBARKOD")) = "" Then
                dsLabele.Tables(0).Rows(x).Item("RMS_UNESENIBARKOD") = dsLabele.Tables(0).Rows(x).Item("RMS_SIFRA")
            Else
                dsLabele.Tables(0).Rows.RemoveAt(x)
            End If
        Next

        dsLabele.AcceptChanges()

        '-----------------------------------------------------------------------------------
        'Spajanje informacija uvoznika
        '-----------------------------------------------------------------------------------
        For x = dsLabele.Tables(0).Rows.Count - 1 To 0 Step -1
            ' Joins name, address and email into UV_NAZIV with single spaces; null parts format as
            ' empty text and leave extra spaces, and because the join overwrites UV_NAZIV it must
            ' run only once per row.
            dsLabele.Tables(0).Rows(x).Item("UV_NAZIV") = String.Format("{0} {1} {2}", dsLabele.Tables(0).Rows(x).Item("UV_NAZIV"), dsLabele.Tables(0).Rows(x).Item("UV_ADRESA"), dsLabele.Tables(0).Rows(x).Item("UV_EMAIL"))
            ' City A with ZIP 123 becomes "A 123" in UV_GRAD.
            dsLabele.Tables(0).Rows(x).Item("UV_GRAD") = String.Format("{0} {1}", dsLabele.Tables(0).Rows(x).Item("UV_GRAD"), dsLabele.Tables(0).Rows(x).Item("UV_ZIP"))
        Next

        dsLabele.AcceptChanges()

        ' The report's dataset is emptied and given a copy of RobnoTablica, so the result must
        ' include a table of that name; the copy lets dsLabele be disposed right after.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(dsLabele.Tables("RobnoTablica").Copy)

        dsLabele.Dispose()

        ' Header text defaults to company data from GetFirma and is replaced by the store's
        ' details when Sklad names a store found in classSklad.cacheSklad; Sklad 0 or an unknown
        ' store keeps the company text.
        lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
        lblMojaFirma2.Text = "Tel " & GetFirma.Tel & ", ID:" & GetFirma.JIB & ", " & GetFirma.Email
        lblKM.Text = GetFirma.DomVal

        If Sklad > 0 Then
            Dim SklDr As DataRow = classSklad.cacheSklad.Rows.Find(Sklad)

            If SklDr IsNot Nothing Then
                lblMojaFirma.Text = String.Format("{0}, {1} {2} {3}", SklDr.Item("SKH_NAZIV"), SklDr.Item("SKH_ADRESA"), SklDr.Item("SKH_ZIP"), SklDr.Item("G_GRADIME"))
                lblMojaFirma2.Text = String.Format("Tel {0}, ID:""{1}"", {2}", SklDr.Item("SKH_TEL"), SklDr.Item("SKH_JIB"), SklDr.Item("SKH_EMAIL"))
            End If
        End If

        ' Without a discount and outside VD 72, RMS_VPC already equals RMS_MPC, so the second
        ' price field and its line would repeat the same value and are hidden.
        If PopustPos = 0 AndAlso VD <> 72 Then
            XrLine1.Visible = False
            fldMPC.Visible = False
        End If

        ' BezCrta changes only the borders of the barcode control.
        If BezCrta Then
            XrBarCode1.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

End Class
