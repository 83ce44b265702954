' Builds a sheet of price labels on A4, printed across then down in 192-wide columns with one
' detail band per row of RobnoTablica. The constructor fetches rows from the CloudRM service,
' either for one stored document or for a caller's item list, and adds list items the service
' skipped from the warehouse price cache. It then copies rows per package or per quantity and
' splits each MPC into a whole part (RMZ_BF) and a fraction string (RMZ_RF). Finally it copies the
' table into RmIzvjestaji1, the report's DataSource. InitializeComponent must run first, because
' the later steps change fldMPC's binding and RmIzvjestaji1's tables.
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RMLabeleReport4x9B2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds the label rows for one print. The rows come from the stock document RMZ_ID when DT is
    ''' Nothing, otherwise from the item list in DT. Rows are then repeated per package or per
    ''' quantity, and each price is split into the parts bound to fldMPC and XrLabel4.
    ''' </summary>
    Sub New(RMZ_ID As Integer, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Starts empty and is replaced by the data set that either service call returns.
        Dim Izvjestaji As New DataSet("Izvjestaji1")
        Dim RMSrv As New CloudRM.CloudRMClient
        Dim ErrorMessage As String = String.Empty

        ' Credentials and endpoint are set before either branch calls the client, so both calls
        ' use the auto-login account and the configured CloudRM address.
        RMSrv.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMSrv.ClientCredentials.UserName.Password = gAutoLoginPassword
        RMSrv.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim Key As String = ""
                Dim IV As String = ""
                Dim EncryptZbunjivanje As String = ""
                Key = EncryptString(Sort, IV)
                ' The IV is sent in front of the encrypted sort string as a single argument to
                ' PrintReports.
                EncryptZbunjivanje = IV & Key

                ' Failure can arrive either as an exception or as text in ErrorMessage, which is
                ' checked once the channel is closed.
                Izvjestaji = RMSrv.PrintReports(gFirmaGUID, RMZ_ID, EncryptZbunjivanje, ErrorMessage)
                RMSrv.Close()
                If Not String.IsNullOrEmpty(ErrorMessage) Then
                    WarningMessage(ErrorMessage)
                    ' Returning here leaves RmIzvjestaji1 as the designer created it, so no
                    ' service rows are bound.
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used on the exception path because calling Close on a faulted WCF
                ' channel throws again.
                RMSrv.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS As New DataSet("DS")
                Dim DT1 As New DataTable
                ' A DataTable can belong to only one DataSet, so a copy is added and the caller's
                ' table keeps its name and owner.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DS.Tables.Add(DT1)

                ' The caller's list travels as table "DT" inside a data set. Sklad and VS go to
                ' the service alongside it.
                Izvjestaji = RMSrv.PrintReports_Labele(gFirmaGUID, DS, Sklad, VS, ErrorMessage)
                RMSrv.Close()

                ' The copied list is no longer needed once the service has answered.
                DS.Dispose()
                If Not String.IsNullOrEmpty(ErrorMessage) Then
                    WarningMessage(ErrorMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                RMSrv.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' Case 2 is deliberately empty, so with VS = 2 prices stay in the columns the service
        ' used.
        Select Case VS
            Case 2
            Case Else
                ' For every VS except 2, unless KaoMPC is set, the VPC and MPC columns trade
                ' values. The field bound as MPC then holds the VPC value, shown with gZ decimals.
                If Not KaoMPC Then
                    For i = 0 To Izvjestaji.Tables(0).Rows.Count - 1
                        Dim PSK As Decimal = Izvjestaji.Tables(0).Rows(i).Item("RMS_VPC")
                        Izvjestaji.Tables(0).Rows(i).Item("RMS_VPC") = Izvjestaji.Tables(0).Rows(i).Item("RMS_MPC")
                        Izvjestaji.Tables(0).Rows(i).Item("RMS_MPC") = PSK
                    Next
                    ' Commits the swapped values so the rows carry no pending edits into the later
                    ' steps.
                    Izvjestaji.AcceptChanges()

                    ' With gZ = 3 the binding format becomes "{0:n3}".
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        If DT IsNot Nothing Then
            Dim Pronašao As Boolean = False
            Dim red As DataRow
            Dim red1 As DataRow

            ' VB sizes arrays by upper bound, so key(1) holds two values: warehouse and code.
            Dim key(1) As Object

            ' Each list row whose code the service did not return is added from the price cache
            ' with a package of 1. A row with no cache entry under (Sklad, SKC_SIFRA) gets no
            ' label.
            For i = 0 To DT.Rows.Count - 1
                Pronašao = False
                For K = 0 To Izvjestaji.Tables(0).Rows.Count - 1
                    ' Linear scan over the service rows, ended at the first row with the same
                    ' code.
                    If DT.Rows(i).Item("SKC_SIFRA") = Izvjestaji.Tables(0).Rows(K).Item("RMS_SIFRA") Then
                        Pronašao = True
                        Exit For
                    End If
                Next

                If Not Pronašao Then
                    key(0) = Sklad
                    key(1) = DT.Rows(i).Item("SKC_SIFRA")
                    ' Find takes the key values in the cache's primary-key column order: warehouse
                    ' first, then code.
                    red1 = classCjenovnik.cacheSkladCijene.Rows.Find(key)

                    If red1 IsNot Nothing Then
                        ' Columns the cache cannot supply are set to a single space.
                        red = Izvjestaji.Tables(0).NewRow
                        red("RMS_SIFRA") = red1("SKC_SIFRA")
                        red("RMZ_DOK") = " "
                        red("ART_NAZIV") = red1("ART_NAZIV")
                        red("RMZ_TKM") = " "
                        red("RMS_UNESENIBARKOD") = " "
                        red("ART_PAKOVANJE") = 1
                        red("ART_JM") = red1("ART_JM")
                        ' This mirrors the VS/KaoMPC swap above, so added rows keep the same
                        ' column meaning as service rows. When VS <> 2 and not KaoMPC, RMS_MPC
                        ' gets SKC_CIJENABEZ.
                        If VS <> 2 AndAlso Not KaoMPC Then
                            red("RMS_VPC") = red1("SKC_CIJENASA")
                            red("RMS_MPC") = red1("SKC_CIJENABEZ")
                        Else
                            red("RMS_VPC") = red1("SKC_CIJENABEZ")
                            red("RMS_MPC") = red1("SKC_CIJENASA")
                        End If

                        Izvjestaji.Tables(0).Rows.Add(red)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            ' The end bound is evaluated once, so copies appended by ImportRow are not expanded
            ' again in this loop.
            For i = 0 To Izvjestaji.Tables(0).Rows.Count - 1
                If NullToNula(Izvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(Izvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' A package of zero is treated as 1 to avoid dividing by zero.
                    If Izvjestaji.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then Izvjestaji.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' Labels per row are quantity divided by package, for example 24 / 6 = 4: the
                    ' row itself plus 3 copies. A result of 1 or less adds no copies.
                    Dim Pak As Integer = CInt(Math.Ceiling(CInt(Izvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ") + Izvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ")) / Izvjestaji.Tables(0).Rows(i).Item("ART_PAKOVANJE")))

                    ' Ceiling rounds a part package up. A quantity of 25 with a package of 6 gives
                    ' 25 / 6 = 4.17, so 5 labels: the row plus 4 copies. The sum is passed through
                    ' CInt before dividing, so 24.5 becomes 24 under round-half-to-even.
                    For K = 2 To Pak
                        ' ImportRow appends a copy of the row, with the same values, to the end of
                        ' the same table.
                        Izvjestaji.Tables(0).ImportRow(Izvjestaji.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' For a document, only one of the two copy steps runs. For a list, both can run, and the
        ' quantity step then also copies rows the package step appended.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                ' Only rows present when the loop starts are visited, so copies added here are not
                ' copied again.
                For i = 0 To Izvjestaji.Tables(0).Rows.Count - 1
                    ' Document type 72 takes the label count from RMS_ZAVISNI_NIV instead of the
                    ' in/out quantity.
                    If VD = 72 Then

                        ' A value of 3 yields the row plus 2 copies. Zero or a negative value
                        ' yields only the row.
                        If CInt(Izvjestaji.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then

                            Dim Komada As Integer = Izvjestaji.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")

                            For K = 2 To Komada
                                Izvjestaji.Tables(0).ImportRow(Izvjestaji.Tables(0).Rows(i))
                            Next

                        End If
                    Else
                        If Izvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ") + Izvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            ' The decimal sum is converted to Integer when assigned, rounding half
                            ' to even, so 2.5 gives 2 labels. A negative sum makes the loop below
                            ' run zero times.
                            Dim Komada As Integer = Izvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ") + Izvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ")
                            For K = 2 To Komada
                                Izvjestaji.Tables(0).ImportRow(Izvjestaji.Tables(0).Rows(i))
                            Next
                        End If

                    End If
                Next
            Else

                For i = 0 To Izvjestaji.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        ' Every matching list row adds its own copies. A code listed twice with
                        ' KOL 2 and 3 gets 1 + 2 = 3 copies, so 4 labels in total.
                        If Izvjestaji.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            ' Every result row whose code matches a list row gets KOL - 1 further
                            ' copies.
                            For K = 2 To CInt(DT.Rows(j).Item("KOL"))
                                Izvjestaji.Tables(0).ImportRow(Izvjestaji.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next

            End If
        End If

        ' Commits the appended copies before the price split edits each row.
        Izvjestaji.AcceptChanges()

        ' With VS = 2 nothing below changes faktor, so it stays 100. Zkala is reset to "00" for
        ' every row.
        Dim faktor As Integer = 100
        Dim Zkala As String = "00"
        For i = 0 To Izvjestaji.Tables(0).Rows.Count - 1
            Zkala = "00"
            ' With VS = 2 the fraction is always two digits (factor 100). Otherwise the factor is
            ' 10^gZ for gZ of 1 and 3 to 6, and falls back to 100 for any other gZ.
            If VS <> 2 Then
                If gZ = 1 Then faktor = 10 : Zkala = "0"
                If gZ = 3 Then faktor = 1000 : Zkala = "000"
                If gZ = 4 Then faktor = 10000 : Zkala = "0000"
                If gZ = 5 Then faktor = 100000 : Zkala = "00000"
                If gZ = 6 Then faktor = 1000000 : Zkala = "000000"

                ' Covers gZ of 0, 2 or anything above 6.
                If gZ <> 1 AndAlso gZ <> 3 AndAlso gZ <> 4 AndAlso gZ <> 5 AndAlso gZ <> 6 Then faktor = 100 : Zkala = "00"
            End If

            Dim BF As Integer
            Dim RF As Integer

            ' The price split always reads RMS_MPC, which after the swap above may hold the
            ' service's VPC value.
            PripremiBroj(Izvjestaji.Tables(0).Rows(i).Item("RMS_MPC"), BF, RF, faktor)
            ' RMZ_BF is the column fldMPC displays.
            Izvjestaji.Tables(0).Rows(i).Item("RMZ_BF") = BF

            ' A zero fraction keeps the all-zeros string of the set width, for example "00".
            If RF = 0 Then

            Else
                ' The integer fraction becomes text here. For VS <> 2 it is padded to gZ digits,
                ' so gZ = 3 and RF = 5 give "005".
                Zkala = RF
                If VS = 2 Then
                    ' Padding keeps leading zeros, so RF = 5 at two digits prints "05" and not
                    ' "5".
                    Zkala = Zkala.PadLeft(2, "0"c)
                Else
                    Zkala = Zkala.PadLeft(gZ, "0"c)
                End If
            End If

            ' RMZ_RF is the column bound to XrLabel4.
            Izvjestaji.Tables(0).Rows(i).Item("RMZ_RF") = Zkala
        Next

        Izvjestaji.AcceptChanges()

        ' The designer's tables are removed first because Tables.Add throws on a duplicate table
        ' name.
        RmIzvjestaji1.Tables.Clear()
        ' The table is copied into the designer data set because the report binds to RobnoTablica
        ' and Izvjestaji is disposed next.
        RmIzvjestaji1.Tables.Add(Izvjestaji.Tables("RobnoTablica").Copy)
        ' Only the copy survives. Every later step works on RmIzvjestaji1.
        Izvjestaji.Dispose()

        ' Unbound text, so every label on the sheet shows the same value.
        lblKM.Text = GetFirma.DomVal

        ' Removes borders from seven controls. XrLabel4 and XrBarCode1 keep the borders set in
        ' InitializeComponent.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldbar.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components exists only if the designer created container-owned components, hence the
        ' null check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EAN13Generator1 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.fldbar = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrBarCode1, Me.fldbar, Me.XrLabel2, Me.XrLabel1, Me.fldMPC, Me.XrLabel3, Me.XrLabel6, Me.lblKM})
        Me.Detail.HeightF = 118.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 6.0!
        Me.Detail.MultiColumn.ColumnWidth = 192.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_RF", "{0:n2}")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(143.9686!, 54.93749!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(30.0!, 42.70839!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrBarCode1
        '
        Me.XrBarCode1.AutoModule = True
        Me.XrBarCode1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrBarCode1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(20.67708!, 54.93749!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.XrBarCode1.ShowText = False
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(65.79174!, 17.70834!)
        Me.XrBarCode1.StylePriority.UseBorders = False
        Me.XrBarCode1.Symbology = EAN13Generator1
        Me.XrBarCode1.Text = "XrBarCode1"
        '
        'fldbar
        '
        Me.fldbar.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldbar.CanGrow = False
        Me.fldbar.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.fldbar.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldbar.LocationFloat = New DevExpress.Utils.PointFloat(20.67708!, 72.64582!)
        Me.fldbar.Name = "fldbar"
        Me.fldbar.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.fldbar.SizeF = New System.Drawing.SizeF(65.79168!, 12.23958!)
        Me.fldbar.StylePriority.UseBorders = False
        Me.fldbar.StylePriority.UseFont = False
        Me.fldbar.StylePriority.UsePadding = False
        Me.fldbar.StylePriority.UseTextAlignment = False
        Me.fldbar.Text = "fldbar"
        Me.fldbar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(96.67708!, 13.64583!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(77.29152!, 10.99999!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(20.67708!, 13.64583!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(76.0!, 10.99999!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldMPC
        '
        Me.fldMPC.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldMPC.CanGrow = False
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_BF", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(86.46876!, 54.93749!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(57.49982!, 42.70835!)
        Me.fldMPC.StylePriority.UseBorders = False
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UsePadding = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "fldMPC"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(20.67708!, 24.64582!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(153.2915!, 30.29167!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(20.67708!, 84.88539!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(30.0!, 12.76044!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKM
        '
        Me.lblKM.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKM.CanGrow = False
        Me.lblKM.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(50.67708!, 84.88539!)
        Me.lblKM.Multiline = True
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(35.79175!, 12.76045!)
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 48.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 40.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RMLabeleReport4x9B2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 48, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Shows RMZ_BF, the whole part of the price. The constructor may change its binding's format
    ''' string to gZ decimals.
    ''' </summary>
    Friend WithEvents fldMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The report's DataSource. The constructor replaces its tables with the processed
    ''' RobnoTablica.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents fldbar As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Encodes ART_KATBR as EAN-13 without human-readable text. fldbar prints the same column
    ''' beneath it.
    ''' </summary>
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    ''' <summary>
    ''' Shows RMZ_RF, the padded fraction string, next to fldMPC.
    ''' </summary>
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
End Class
