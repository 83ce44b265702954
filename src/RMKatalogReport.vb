Public Class RMKatalogReport

    Sub New(ByVal DT As DataTable, ByVal SifraPolje As String, ByVal CijenaBezPolje As String, ByVal CijenaSaPolje As String, Optional ByVal BarKodPolje As String = "", Optional ByVal SaHTML As Boolean = False, Optional ByVal ReportTitile As String = "", Optional ByVal Vrsta As Short = 0, Optional ByVal isNeto As Boolean = False, Optional ByVal isBArCode As Boolean = True)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Holds the name of the last step reached, so the message box on failure shows where the
        ' constructor stopped.
        Dim mLokacijaErr As String = ""

        Try

            Dim DTLoc As New DataTable

            DTLoc = DT.Copy

            mLokacijaErr = "Poslje DT:Copy"

            ' The three columns are added together only when SLIKA is missing, so input that
            ' already has SLIKA must also carry HTML and KATBR.
            If DTLoc.Columns.Contains("SLIKA") = False Then
                DTLoc.Columns.Add("SLIKA", GetType(System.Byte()))
                DTLoc.Columns.Add("HTML", GetType(System.String))
                DTLoc.Columns.Add("KATBR", GetType(System.String))
                mLokacijaErr = "Poslje Contains Slika"
            End If

            ' Each named source column must exist; renaming a missing one throws and jumps to the
            ' catch. An empty name leaves the column as it is, so the input must then already have
            ' SIFRA, VPC or MPC.
            If SifraPolje <> "" Then

                DTLoc.Columns(SifraPolje).ColumnName = "SIFRA"

            End If

            mLokacijaErr = "Poslje SifraPolje <> "

            If CijenaBezPolje <> "" Then

                DTLoc.Columns(CijenaBezPolje).ColumnName = "VPC"

            End If

            mLokacijaErr = "Poslje CijenaBezPolje <>"

            If CijenaSaPolje <> "" Then

                DTLoc.Columns(CijenaSaPolje).ColumnName = "MPC"

            End If

            mLokacijaErr = "Poslje CijenaSaPolje"


            If BarKodPolje <> "" Then

                mLokacijaErr = "prije   DTLoc.Columns(BarKodPolje).ColumnName = "

                DTLoc.Columns(BarKodPolje).ColumnName = "BARKOD"

            Else

                mLokacijaErr = "prije   DTLoc.Columns.Add(BARKOD, GetType(System.String))"

                DTLoc.Columns.Add("BARKOD", GetType(System.String))

            End If

            mLokacijaErr = "Poslje BArKod"

            ' Every row is read by its SIFRA, so the code column must exist by now.
            For ii As Integer = 0 To DTLoc.Rows.Count - 1

                mLokacijaErr = "Prije slika"

                DTLoc.Rows(ii)("SLIKA") = GetLargeSlikaForSifraByte(DTLoc.Rows(ii)("SIFRA"))

                mLokacijaErr = "Poslje slika"

                With New classArtikal(DTLoc.Rows(ii)("SIFRA"))

                    ' HTML ends up as the bold Naziv, a space and JM. Naziv2 and, only when SaHTML
                    ' is set, HTMLOpis each follow after a line break if they are not empty.
                    DTLoc.Rows(ii)("HTML") = "<b>" & .Naziv & "</b>"

                    DTLoc.Rows(ii)("HTML") = DTLoc.Rows(ii)("HTML") & " " & .JM

                    If NullToPrazno(.Naziv2) <> "" Then

                        DTLoc.Rows(ii)("HTML") = DTLoc.Rows(ii)("HTML") & "<br>" & .Naziv2

                    End If

                    If SaHTML And (NullToPrazno(.HTMLOpis) <> "") Then

                        DTLoc.Rows(ii)("HTML") = DTLoc.Rows(ii)("HTML") & "<br>" & .HTMLOpis

                    End If

                    mLokacijaErr = "Poslje HTML"

                    DTLoc.Rows(ii)("KATBR") = .KatBr

                    mLokacijaErr = "Poslje KarBr"

                    ' A barcode is looked up when no barcode column was given or this row's value
                    ' is empty. A failed lookup stores an empty string instead of stopping the
                    ' report.
                    If BarKodPolje = "" Or (BarKodPolje <> "" And NullToPrazno(DTLoc.Rows(ii)("BARKOD")) = "") Then

                        Try

                            With New classArtikalBarkodovi(DTLoc.Rows(ii)("SIFRA"))

                                Try

                                    DTLoc.Rows(ii)("BARKOD") = .DajPrviBarKod_LINQ

                                Finally

                                    .Dispose()

                                End Try

                            End With

                        Catch ex As Exception

                            DTLoc.Rows(ii)("BARKOD") = ""

                        End Try


                    End If

                    .Dispose()

                    mLokacijaErr = "Poslje BarKod2"

                    If isNeto Then

                        ' Reduces both prices by the row's RMS_POPUSTPOS percent, e.g. VPC 200
                        ' with 15 gives 200 × (1 − 0.15) = 170. This needs that column in the
                        ' input.
                        DTLoc.Rows(ii)("VPC") = DTLoc.Rows(ii)("VPC") * (1 - DTLoc.Rows(ii)("RMS_POPUSTPOS") / 100D)

                        DTLoc.Rows(ii)("MPC") = DTLoc.Rows(ii)("MPC") * (1 - DTLoc.Rows(ii)("RMS_POPUSTPOS") / 100D)

                    End If

                    mLokacijaErr = "Poslje isNeto"

                End With

            Next

            DTLoc.AcceptChanges()

            ' The dataset is cleared first, so the report holds only this one table.
            Me.RmIzvjestaji1.Tables.Clear()
            Me.RmIzvjestaji1.Tables.Add(DTLoc.Copy)


            Call FixedResursi()

            If ReportTitile = "" Then

                Me.txtTitle.Text = LR(1458)

            Else

                Me.txtTitle.Text = ReportTitile

            End If

            mLokacijaErr = "Poslje Title"

            Me.lblSifra.Text = LR(181)
            Me.lblSlika.Text = LR(279)
            Me.lblNaziv.Text = LR(336)
            Me.lblVPC.Text = LR(1995)
            Me.lblMPC.Text = LR(1998)

            ' gZ sets the count of decimals, e.g. gZ = 2 gives "{0:n2}".
            Me.fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"

            ' Vrsta 1 hides the barcode, blanks the VPC label and paints its value white. It
            ' relabels MPC as "Cijena" and hides that price when the user's Profit right is 0.
            If Vrsta = 1 Then '--------------------VRSTA=1-------------------

                Me.XrBarCode1.Visible = False

                Me.lblVPC.Text = ""

                Me.fldVPC.ForeColor = Color.White

                Me.lblMPC.Text = "Cijena"

                If GetUser.UserRights(gFirmaGUID).Profit = 0 Then

                    Me.fldMPC.Visible = False

                End If

                mLokacijaErr = "Poslje Vrsta1"

                '-------------------------------------------------------------------------

            End If

            If isBArCode = False Then

                Me.XrBarCode1.Visible = False

            End If

        Catch ex As Exception

            ' Any failure is shown with the last step name rather than thrown, so the report is
            ' still created, partly set up.
            MsgBox("Iz Report: " & mLokacijaErr & vbNewLine & ex.ToString)

        End Try


    End Sub

    Private Sub FixedResursi()

        Me.txtMojaFirma.Text = GetFirma.FirmaIme

        Me.txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima Then

            ' Adds the user's first name, the surname initial and the current date and time only
            ' when the company's DatumNaDokumentima setting is on.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now

        Else

            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        End If

    End Sub

End Class
