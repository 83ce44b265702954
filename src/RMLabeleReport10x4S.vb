''' <summary>
''' Builds a sheet of small product labels, printed several across each row of an A4 page. The
''' constructor gets label rows from the cloud service, either for a stored document or for a
''' caller-supplied price list. It then sets each row's barcode and price and adds missing
''' price-list articles from the warehouse price cache. Next it duplicates rows so that one label
''' prints per package or unit, and fills in the year, contact and product-type text. Finally it
''' puts a copy of RobnoTablica into the designer dataset that the Detail band reads, and the report
''' renders only that prepared data.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RMLabeleReport10x4S
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds the label rows. With DT Nothing they come from document RMZ_ID. Otherwise they come
    ''' from the caller's price-list table, read as warehouse Sklad and price variant VS.
    ''' </summary>
    Public Sub New(RMZ_ID As Integer, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional PozivIzPomDok As Boolean = False, Optional TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.", Optional VD As Short = 0, Optional KaoMPC As Boolean = False)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Replaced by whichever service call runs below. Every failing path returns before DS is
        ' read, so the rest of the constructor always works on service data.
        Dim DS As New DataSet("Izvjestaji1")

        ' One client serves both branches. It is closed after a successful call and aborted in
        ' each catch, because closing a faulted WCF channel throws.
        Dim serv As New CloudRMServisi.CloudRMServisiClient
        Dim msg As String = String.Empty
        serv.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        serv.ClientCredentials.UserName.Password = gAutoLoginPassword
        serv.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        If DT Is Nothing Then
            Try
                Dim FS As String = ""
                Dim TMP As String = ""
                ' The second output of EncryptString goes in front of the encrypted text.
                ' PrintLabele receives the two joined in that order.
                FS = EncryptString(Sort, TMP)
                FS = TMP + FS
                ' msg is filled by the service when it refuses the request, and is checked before
                ' any returned table is used.
                DS = serv.PrintLabele(gFirmaGUID, RMZ_ID, FS, msg)
                serv.Close()
                If Not String.IsNullOrEmpty(msg) Then
                    WarningMessage(msg)
                    ' A service message ends construction before any data is bound, so the report
                    ' keeps the designer's empty dataset.
                    Exit Sub
                End If
            Catch ex As Exception
                serv.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DSN As New DataSet("DS")
                Dim DTN As New DataTable
                ' A DataTable can belong to only one DataSet. The copy lets the rename and the Add
                ' go ahead without touching the caller's table.
                DTN = DT.Copy
                DTN.TableName = "DT"
                DSN.Tables.Add(DTN)
                ' The service receives the copied table under the name DT, inside a set named DS,
                ' together with warehouse Sklad and price variant VS.
                DS = serv.PrintLabele_Cjenovnik(gFirmaGUID, DSN, Sklad, VS, msg)
                serv.Close()
                DSN.Dispose()

                If Not String.IsNullOrEmpty(msg) Then
                    WarningMessage(msg)
                    Exit Sub
                End If
            Catch ex As Exception
                serv.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        ' i is shared by every row loop below, and each loop resets it.
        Dim i As Integer
        If PozivIzPomDok = True Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                ' When called from the auxiliary document, the barcode comes from the caller's
                ' UNESENIBARKOD column. The first row with the same code wins.
                For j = 0 To DT.Rows.Count - 1
                    If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                        DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To DS.Tables(0).Rows.Count - 1
                ' Each article code gets its own barcode helper. A failure on any row abandons the
                ' whole report, because the Exit Sub comes before anything is bound.
                Dim tmpClass As New classArtikalBarkodovi(DS.Tables(0).Rows(i).Item("RMS_SIFRA"))

                Try
                    DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = tmpClass.DajPrviBarKod_LINQ
                Catch ex As Exception
                    tmpClass.Dispose()
                    GlobalServiceMessage("RMLabeleReport10x4S", ex.ToString)
                    Exit Sub
                End Try

                tmpClass.Dispose()

            Next
        End If
        ' Committing here matters because ImportRow keeps the source row's state, so the copies
        ' made later start as Unchanged rows.
        DS.AcceptChanges()

        Select Case VS
            ' Variant 2 keeps the RMS_MPC value that the service returned.
            Case 2

            Case Else
                ' Unless VS is 2 or KaoMPC is set, RMS_MPC is overwritten with RMS_VPC.
                If KaoMPC = False Then
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        DS.Tables(0).Rows(i).Item("RMS_MPC") = DS.Tables(0).Rows(i).Item("RMS_VPC")
                    Next
                    DS.AcceptChanges()
                End If

        End Select


        ' Price-list rows whose SKC_SIFRA matches no returned RMS_SIFRA are filled from the
        ' warehouse price cache. Rows missing from the cache get no label.
        If Not DT Is Nothing Then
            Dim isID As Boolean = False
            ' Two slots, indexes 0 and 1, for the two parts of the cache key.
            Dim TRP(1) As Object
            For i = 0 To DT.Rows.Count - 1
                ' Reset for each caller row, so a match found for one code doesn't carry over to
                ' the next.
                isID = False
                For j = 0 To DS.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = DS.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        isID = True
                        Exit For
                    End If
                Next
                If isID = False Then
                    TRP(0) = Sklad
                    TRP(1) = DT.Rows(i).Item("SKC_SIFRA")
                    ' Rows.Find takes the key values in the order of the cache's primary-key
                    ' columns, here warehouse then article code.
                    Dim REX As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(TRP)
                    If Not REX Is Nothing Then
                        Dim NewRow As DataRow = DS.Tables(0).NewRow
                        NewRow.Item("RMS_SIFRA") = REX.Item("SKC_SIFRA")
                        ' Text columns with no source value get a single space. ART_PAKOVANJE is
                        ' set to 1 so the package pass divides by one.
                        NewRow.Item("RMZ_DOK") = " "
                        NewRow.Item("ART_NAZIV") = REX.Item("ART_NAZIV")
                        NewRow.Item("RMZ_TKM") = " "
                        NewRow.Item("RMS_UNESENIBARKOD") = " "
                        NewRow.Item("ART_PAKOVANJE") = 1
                        NewRow.Item("ART_JM") = REX.Item("ART_JM")
                        NewRow.Item("RMS_VPC") = REX.Item("SKC_CIJENABEZ")
                        ' Follows the same price rule as the Select above. For example, VS 1 with
                        ' KaoMPC False puts SKC_CIJENABEZ into both price columns, while VS 2 puts
                        ' SKC_CIJENASA into RMS_MPC.
                        NewRow.Item("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, REX.Item("SKC_CIJENABEZ"), REX.Item("SKC_CIJENASA"))
                        DS.Tables(0).Rows.Add(NewRow)
                    End If
            End If
            Next
            End If

            If isPaketi = True Then
                ' A VB For evaluates its end bound once. Copies appended to the table are not
                ' visited again by this loop.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' Rows whose two quantities sum to zero keep a single label and are never
                    ' divided.
                    If NullToNula(DS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                        ' A package size of 0 becomes 1, so the division has a nonzero divisor. A
                        ' quantity of 7 then gives 7 labels.
                        If DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                        ' Labels = (RMS_ULAZ + RMS_IZLAZ) / ART_PAKOVANJE, rounded up to an Integer,
                        ' e.g. 24 / 6 = 4: the original row plus 3 copies. A count of 1 or less
                        ' keeps just the original.
                        Dim KOM As Integer = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) / DS.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        ' Copies go to the end of the table. The Detail band sorts by RMS_SIFRA,
                        ' so they still print beside the original.
                        For N = 2 To KOM
                            DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                        Next
                    Else

                    End If
                Next
            End If

            ' When both flags are set for a document, the package pass alone decides the number of labels.
            If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
                ' Document rows take their label count from their own quantities. Price-list rows
                ' take it from the caller's KOL column in the branch below.
                If DT Is Nothing Then
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        ' For VD 72 the count comes from RMS_ZAVISNI_NIV instead of the quantity.
                        If VD = 72 Then
                            ' A value of 0 or less keeps only the original label, and 4 gives the
                            ' original plus 3 copies.
                            If CInt(DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                                Dim KOM As Integer = DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                For N = 2 To KOM
                                    DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                                Next
                            End If
                        Else
                            If DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                                ' A quantity of 3 gives the original plus 2 copies. Fractional
                                ' quantities are rounded when assigned to KOM.
                                Dim KOM As Integer = DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")
                                ' A negative sum makes the range empty, so such rows keep a single
                                ' label.
                                For N = 2 To KOM
                                    DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                                Next
                            Else

                            End If
                        End If
                    Next
                Else
                    ' A code that appears in two caller rows, each with KOL 2, gets 1 + 1 + 1 = 3
                    ' labels.
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        For x = 0 To DT.Rows.Count - 1
                            If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(x).Item("SKC_SIFRA") Then
                                ' Each caller row with a matching code adds KOL - 1 copies.
                                For j = 2 To DT.Rows(x).Item("KOL")
                                    DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                                Next
                            End If
                        Next
                    Next
                End If
            End If


            ' RMS_SERBR carries the document year for the label. A missing date leaves it empty.
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If NullToPrazno(DS.Tables(0).Rows(i).Item("RMZ_DATDOK")) = "" Then
                    DS.Tables(0).Rows(i).Item("RMS_SERBR") = ""
                Else
                    ' Year returns an Integer, which is stored in RMS_SERBR.
                    DS.Tables(0).Rows(i).Item("RMS_SERBR") = Year(CDate(DS.Tables(0).Rows(i).Item("RMZ_DATDOK")))

                End If

            Next
        DS.AcceptChanges()

        For i = 0 To DS.Tables(0).Rows.Count - 1

                DS.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = TipProizvoda
                ' The e-mail is appended in parentheses, so address A with e-mail B becomes "A
                ' (B)". The same pattern follows for the importer.
                DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " (" & DS.Tables(0).Rows(i).Item("PR_EMAIL") & ")"
                DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " (" & DS.Tables(0).Rows(i).Item("UV_EMAIL") & ")"
            ' The web text goes through NullToPrazno and is joined to the phone with a single
            ' space.
            DS.Tables(0).Rows(i).Item("UV_TEL") = DS.Tables(0).Rows(i).Item("UV_TEL") & " " & NullToPrazno(DS.Tables(0).Rows(i).Item("UV_WEB"))
            Next
            DS.AcceptChanges()
        Dim CLS As classCjenovnik
        ' AGP_KATEGORIJA is bound to lblTipProizvoda. Each row, copies included, ends with the
        ' Opis of its own classCjenovnik lookup.
        For i = 0 To DS.Tables(0).Rows.Count - 1
            DS.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = ""
            ' The lookup uses the row's code, warehouse Sklad and price variant VS. On the
            ' document path Sklad is 0 unless the caller passed one.
            CLS = New classCjenovnik(DS.Tables(0).Rows(i).Item("RMS_SIFRA"), Sklad, VS)
            DS.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = CLS.Opis
            ' Disposed each time through the loop, so only one lookup object is alive at once.
            CLS.Dispose()
        Next


        DS.AcceptChanges()
        ' Without the Clear, adding a second table named RobnoTablica to the same dataset would
        ' throw a duplicate-name exception.
        Me.RmIzvjestaji1.Tables.Clear()
        ' The report binds to RobnoTablica. A copy is added because the original still belongs to
        ' DS, which is disposed next.
        Me.RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()
        ' Company web and phone go into fixed labels, so every label on the sheet shows the same
        ' values.
        lblWWW.Text = modMain.GetFirma.WWWW
        lblTel.Text = modMain.GetFirma.Tel

    End Sub

#Region " Component Designer generated code "

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are disposed only on an explicit Dispose. Finalization goes
        ' straight to the base class.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Prints one label per row in columns 488 tenths of a millimetre wide, filled across then
    ''' down. Rows are sorted by RMS_SIFRA, so appended copies print next to their original.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The report's data source. The constructor replaces its tables with the prepared RobnoTablica
    ''' copy.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    ''' <summary>
    ''' Bound to AGP_KATEGORIJA, which holds each article's Opis from the price lookup.
    ''' </summary>
    Friend WithEvents lblTipProizvoda As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Fixed caption text printed beside the country of origin.
    ''' </summary>
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Bound to ART_NAZIV and drawn bold, centred across most of the label width.
    ''' </summary>
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Bound to UV_NAZIV, the importer's name.
    ''' </summary>
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Bound to DRZAVA_PORJEKLA, the country-of-origin value.
    ''' </summary>
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Not data-bound. Its text is set once in the constructor from the company's phone.
    ''' </summary>
    Friend WithEvents lblTel As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Not data-bound. Its text is set once in the constructor from the company's web value.
    ''' </summary>
    Friend WithEvents lblWWW As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Fixed caption text printed in the producer row.
    ''' </summary>
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWWW = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTipProizvoda = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.lblTel, Me.lblWWW, Me.XrLabel4, Me.XrLabel17, Me.XrLabel19, Me.XrLabel18, Me.XrLabel2, Me.XrLabel10, Me.lblTipProizvoda, Me.XrLabel1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 290.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 5.0!
        Me.Detail.MultiColumn.ColumnWidth = 488.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(221.6758!, 175.9792!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(204.593!, 24.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "otisnuto na proizvodu"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTel
        '
        Me.lblTel.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblTel.CanGrow = False
        Me.lblTel.Dpi = 254.0!
        Me.lblTel.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblTel.LocationFloat = New DevExpress.Utils.PointFloat(245.5137!, 223.9792!)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblTel.SizeF = New System.Drawing.SizeF(180.7552!, 24.0!)
        Me.lblTel.StylePriority.UseBorders = False
        Me.lblTel.StylePriority.UseFont = False
        Me.lblTel.StylePriority.UsePadding = False
        Me.lblTel.StylePriority.UseTextAlignment = False
        Me.lblTel.Text = "lblTel"
        Me.lblTel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblWWW
        '
        Me.lblWWW.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblWWW.CanGrow = False
        Me.lblWWW.Dpi = 254.0!
        Me.lblWWW.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblWWW.LocationFloat = New DevExpress.Utils.PointFloat(52.65445!, 223.9791!)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblWWW.SizeF = New System.Drawing.SizeF(187.1561!, 24.0!)
        Me.lblWWW.StylePriority.UseBorders = False
        Me.lblWWW.StylePriority.UseFont = False
        Me.lblWWW.StylePriority.UsePadding = False
        Me.lblWWW.Text = "lblWWW"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(52.65445!, 199.9792!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(169.0214!, 24.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.Text = "Uvoznik za BiH:"
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_NAZIV")})
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(221.6756!, 199.9792!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(204.5932!, 24.00002!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UsePadding = False
        Me.XrLabel17.Text = "XrLabel17"
        '
        'XrLabel19
        '
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(52.65443!, 175.9792!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(169.0214!, 24.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Proizvođač: "
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.DRZAVA_PORJEKLA")})
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(221.6756!, 151.9791!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(204.593!, 24.00007!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.Text = "XrLabel18"
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(52.65419!, 87.97913!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(373.6144!, 64.00002!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(52.65419!, 151.9792!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(169.0214!, 24.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UsePadding = False
        Me.XrLabel10.Text = "Zemlja porijekla:"
        '
        'lblTipProizvoda
        '
        Me.lblTipProizvoda.CanGrow = False
        Me.lblTipProizvoda.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.AGP_KATEGORIJA")})
        Me.lblTipProizvoda.Dpi = 254.0!
        Me.lblTipProizvoda.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblTipProizvoda.LocationFloat = New DevExpress.Utils.PointFloat(292.6542!, 59.97908!)
        Me.lblTipProizvoda.Name = "lblTipProizvoda"
        Me.lblTipProizvoda.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblTipProizvoda.SizeF = New System.Drawing.SizeF(133.6145!, 28.00005!)
        Me.lblTipProizvoda.StylePriority.UseFont = False
        Me.lblTipProizvoda.StylePriority.UsePadding = False
        Me.lblTipProizvoda.StylePriority.UseTextAlignment = False
        Me.lblTipProizvoda.Text = "lblTipProizvoda"
        Me.lblTipProizvoda.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(52.65419!, 59.97908!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(240.0!, 28.00005!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 50.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 52.07293!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RMLabeleReport10x4S
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Margins = New System.Drawing.Printing.Margins(70, 60, 50, 52)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.ShowPrintMarginsWarning = False
        Me.SnapToGrid = False
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

End Class
