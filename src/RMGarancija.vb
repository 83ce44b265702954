Public Class RMGarancija
    Dim myGK As Int16 'ovaj segment oko cifara nakon decimalnog zareza
    Public Sub New(ByVal DokNaslov As String, _
                   ByVal FazID As Integer, _
                   ByVal ParDodatniOpis As String, _
                   ByVal ParMasaZapremina As String, _
                   ByVal ParRok As String, _
                   ByVal ParDok As String, _
                   ByVal ParSortBy As String, _
                   ByVal isFU As Boolean)
        InitializeComponent()

        ' Clamps the decimal digits for quantities to at most 3. For example, gK = 5 gives myGK =
        ' 3 and a format of "{0:n3}", while gK = 2 is kept as it is.
        If gK > 3 Then
            myGK = 3
        Else
            myGK = gK
        End If
        ' Read once before the row loop. When it is True, the loop blanks NAPOMENA on every row.
        Dim OsigurajSofaMMRM As Boolean = ImaLicencuSofaMM()

        Dim tabFIRM As New DataTable
        Dim proxy As New CloudRM.CloudRMClient()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim strOrderBy As String
        Dim SifraPrefix As String = String.Empty
        ' The sort expression is sent encrypted. Whatever SifraPrefix holds after the call is put
        ' in front of the encrypted text to form the order-by argument.
        strOrderBy = EncryptString(ParSortBy, SifraPrefix)
        strOrderBy = SifraPrefix & strOrderBy

        Try
            If Not (isFU) Then
                ' Only the first table of the returned DataSet is used. DataTable.Copy takes both
                ' the schema and the rows, so later renames and edits work on this copy.
                tabFIRM = proxy.PrintFaktura(gFirmaGUID, FazID, strOrderBy).Tables(0).Copy
            Else
                tabFIRM = proxy.PrintFaktura_FU(gFirmaGUID, FazID, strOrderBy).Tables(0).Copy
            End If

            proxy.Close()
        Catch ex As Exception
            proxy.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' FB1 to FB7 hold the issuing company's details. They are filled in the row loop below for
        ' each row, so every row carries the same company data.
        tabFIRM.Columns.Add("FB1", GetType(String))
        tabFIRM.Columns.Add("FB2", GetType(String))
        tabFIRM.Columns.Add("FB3", GetType(String))
        tabFIRM.Columns.Add("FB4", GetType(String))
        tabFIRM.Columns.Add("FB5", GetType(String))
        tabFIRM.Columns.Add("FB6", GetType(String))
        tabFIRM.Columns.Add("FB7", GetType(String))

        If ParDodatniOpis = "1" Then
            DetailReport.Visible = True
        Else
            DetailReport.Visible = False
        End If


        ' Renames service columns to the generic names the report fields bind to (ST, BR, FA).
        ' Only "1" and "0" are handled. The renames must happen before the loop, because the loop
        ' reads and writes the new names.
        Select Case ParDok
            Case "1"
                tabFIRM.Columns("ARTIKAL_SIFRA").ColumnName = "ST1"
                tabFIRM.Columns("ARTIKAL_KAT").ColumnName = "ST2"
                tabFIRM.Columns("ARTIKAL_NAZIV").ColumnName = "ST3"

                tabFIRM.Columns("ARTIKAL_JM").ColumnName = "ST4"
                fldST4.StylePriority.UseTextAlignment = False
                fldST4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter

                tabFIRM.Columns("KOL").ColumnName = "ST5"
                ' The quantity format takes its precision from myGK. With myGK = 2 the string
                ' becomes "{0:n2}", so 1234.5 prints as 1,234.50.
                fldST5.DataBindings(0).FormatString = "{0:n" & CType(myGK, String) & "}"
                fldST5.StylePriority.UseTextAlignment = False
                fldST5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight

                tabFIRM.Columns("MASA").ColumnName = "BR1"
                tabFIRM.Columns("ZAPREMINA").ColumnName = "BR2"

                tabFIRM.Columns("PARTNER_NAZIV").ColumnName = "FA1"
                tabFIRM.Columns("PARTNER_ULICA").ColumnName = "FA2"
                tabFIRM.Columns("PARTNER_ZIP").ColumnName = "FA3"
                tabFIRM.Columns("PARTNER_TEL").ColumnName = "FA4"
                tabFIRM.Columns("PARTNER_JMB").ColumnName = "FA5"
                tabFIRM.Columns("PARTNER_DRZAVA").ColumnName = "FA7"

                fldSumaMase.Visible = False
                fldSumaZapremine.Visible = False
            ' In this layout ST5 shows the serial number, BR1 the warranty and BR2 the quantity.
            ' The unit-of-measure column is not renamed here; the loop appends it to the name
            ' instead.
            Case "0"
                tabFIRM.Columns("ARTIKAL_SIFRA").ColumnName = "ST1"
                tabFIRM.Columns("ARTIKAL_KAT").ColumnName = "ST2"
                tabFIRM.Columns("ARTIKAL_NAZIV").ColumnName = "ST3"

                tabFIRM.Columns("SERBR").ColumnName = "ST5"
                tabFIRM.Columns("GARANCIJA").ColumnName = "BR1"

                tabFIRM.Columns("KOL").ColumnName = "BR2"
                fldBR2.DataBindings(0).FormatString = "{0:n" & CType(myGK, String) & "}"

                tabFIRM.Columns("PARTNER_NAZIV").ColumnName = "FA1"
                tabFIRM.Columns("PARTNER_ULICA").ColumnName = "FA2"
                tabFIRM.Columns("PARTNER_ZIP").ColumnName = "FA3"
                tabFIRM.Columns("PARTNER_TEL").ColumnName = "FA4"
                tabFIRM.Columns("PARTNER_JMB").ColumnName = "FA5"
                tabFIRM.Columns("PARTNER_DRZAVA").ColumnName = "FA7"

                fldSumaMase.Visible = False
                fldSumaZapremine.Visible = False
        End Select

        Dim MyMasaZapremina As Decimal = Nothing
        Dim MyMasa As Decimal = Nothing
        Dim MyZapremina As Decimal = Nothing

        For i = 0 To tabFIRM.Rows.Count - 1
            ' The False branch is empty on purpose, so NAPOMENA stays as received from the
            ' service.
            Select Case OsigurajSofaMMRM
                Case False
                Case True
                    tabFIRM.Rows(i)("NAPOMENA") = ""
            End Select

            Dim UlazKod_ijela As String = ParDok
            Select Case UlazKod_ijela
                Case "1"
                    ' Joins the ZIP code and the city into one address line, for example "71000"
                    ' plus " " plus the city. Fax is appended to the phone line with a ", Fax:"
                    ' separator.
                    tabFIRM.Rows(i)("FA3") = tabFIRM.Rows(i)("FA3") & " " & tabFIRM.Rows(i)("PARTNER_GRAD")
                    tabFIRM.Rows(i)("FA4") = tabFIRM.Rows(i)("FA4") & ", Fax:" & tabFIRM.Rows(i)("PARTNER_FAX")

                    tabFIRM.Rows(i)("FB1") = GetFirma.FirmaIme
                    tabFIRM.Rows(i)("FB2") = GetFirma.Adresa
                    tabFIRM.Rows(i)("FB3") = GetFirma.ZIP & " " & GetFirma.GradIme

                    tabFIRM.Rows(i)("FB4") = GetFirma.Tel & ", Fax:" & GetFirma.Fax
                    tabFIRM.Rows(i)("FB5") = GetFirma.JIB & " " & GetFirma.PIB
                    tabFIRM.Rows(i)("FB6") = GetFirma.SUD
                    tabFIRM.Rows(i)("FB7") = GetFirma.DrzavaIme

                    ' Adds the document date in parentheses after the document number, giving "DOK
                    ' (DATDOK)".
                    tabFIRM.Rows(i)("DOK") = tabFIRM.Rows(i)("DOK") & " (" & tabFIRM.Rows(i)("DATDOK") & ")"
                Case "0"
                    ' ST4 is hidden in this layout, so the unit of measure is shown in parentheses
                    ' after the item name instead.
                    tabFIRM.Rows(i)("ST3") = tabFIRM.Rows(i)("ST3") & " (" & tabFIRM.Rows(i)("ARTIKAL_JM") & ")"

                    tabFIRM.Rows(i)("FB1") = GetFirma.FirmaIme
                    tabFIRM.Rows(i)("FB2") = GetFirma.Adresa
                    tabFIRM.Rows(i)("FB3") = GetFirma.ZIP & " " & GetFirma.GradIme

                    tabFIRM.Rows(i)("FB4") = GetFirma.Tel & ", Fax:" & GetFirma.Fax
                    tabFIRM.Rows(i)("FB5") = GetFirma.JIB & " " & GetFirma.PIB
                    tabFIRM.Rows(i)("FB6") = GetFirma.SUD
                    tabFIRM.Rows(i)("FB7") = GetFirma.DrzavaIme

                    tabFIRM.Rows(i)("DOK") = tabFIRM.Rows(i)("DOK") & " (" & tabFIRM.Rows(i)("DATDOK") & ")"
            End Select
        Next

        Dim MyStrSumaMase As String
        ' For a Decimal, Nothing means 0. The two total fields therefore appear only when MyMasa
        ' is nonzero; otherwise both are hidden.
        If MyMasa <> Nothing Then
            MyStrSumaMase = ""

            MyStrSumaMase = LR(557) & " " & LR(783).ToLower & ":"
            ' Padding the label to 20 characters lines up the numbers after the labels. For
            ' example, a 12-character label gets 8 spaces added.
            MyStrSumaMase = MyStrSumaMase.PadRight(20)
            MyStrSumaMase = MyStrSumaMase & FormatNumber(MyMasa, 5) & " / " & FormatNumber(MyZapremina, 5)
            fldSumaMase.Text = MyStrSumaMase

            MyStrSumaMase = LR(557) & " " & LR(1779).ToLower & ":"
            MyStrSumaMase = MyStrSumaMase.PadRight(20)
            MyStrSumaMase = MyStrSumaMase & FormatNumber(MyMasaZapremina, 3)
            fldSumaZapremine.Text = MyStrSumaMase
        Else
            fldSumaMase.Visible = False
            fldSumaZapremine.Visible = False
        End If

        lblDOK.Text = DokNaslov

        ' Sets header, party and signature captions for the chosen layout. The texts come from LR
        ' by numeric keys.
        Dim MyPotpis As String = ParDok
        Select Case MyPotpis
            Case "1"
                lblRBR.Text = LR(481)
                lblST1.Text = LR(181)
                lblST2.Text = LR(340)
                lblST3.Text = LR(336)
                lblST4.Text = LR(1073)
                lblST5.Text = LR(929)
                lblBR1.Text = LR(342)
                lblBR2.Text = LR(1779)
                lblFA.Text = LR(1190) & ":"
                lblFB.Text = LR(497) & ":"
                lblPotpis1.Text = LR(1191)
                lblPotpis4.Text = LR(2238)
                lblPotpis2.Visible = False
                lblPotpis3.Text = "M.P."
            Case "0"
                lblRBR.Text = LR(481)
                lblST1.Text = LR(181)
                lblST2.Text = LR(340)
                lblST3.Text = LR(336) & " (" & LR(1073) & ")"
                lblST5.Text = LR(1273)
                lblBR1.Text = LR(345)
                lblBR2.Text = LR(929)
                lblFA.Text = LR(495) & ":"
                lblFB.Text = LR(497) & ":"
                lblPotpis4.Text = LR(2238)
                lblPotpis1.Visible = False
                lblPotpis2.Visible = False
                lblPotpis3.Visible = False
                lblPotpis3.Text = "M.P."

                lblST4.Visible = False
                fldST4.Visible = False

                ' Widens the name column and its header to 275 so they take over the space left by
                ' the hidden ST4 column.
                lblST3.SizeF = New System.Drawing.SizeF(275.0!, 41.75!)
                fldST3.SizeF = New System.Drawing.SizeF(275.0!, 16.75!)
                sumBR1.Visible = False
        End Select

        ' Fills the footer texts after the layout-specific captions have been set.
        FixedResursi()

        If tabFIRM.Rows.Count > 0 Then
            ' In VB, "=" binds tighter than "Not", so this test is true exactly when the first
            ' row's NAPOMENA contains "</". Only that first row's note is stripped of HTML tags.
            If Not NullToPrazno(tabFIRM.Rows(0)("NAPOMENA")).Contains("</") = False Then
                'ocistiti napomenu od HTML taga
                tabFIRM.Rows(0)("NAPOMENA") = OcistiHTMLTagove(tabFIRM.Rows(0)("NAPOMENA"))
            End If
        End If

        ' Removes any existing tables, so the dataset holds only this one table.
        RmIzvjestaji1.Tables.Clear()

        ' The name is set before Add, so the table enters the dataset as "Garancija".
        tabFIRM.TableName = "Garancija"
        RmIzvjestaji1.Tables.Add(tabFIRM)

        tabFIRM.Dispose()
    End Sub

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright

        ' When the company has dates on documents enabled, the current date and time from Now is
        ' appended after the initial.
        If GetFirma.DatumNaDokumentima Then
            ' With the date enabled the footer reads "Ime P. date".
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
