' A dialog form for adding or editing one item line of a vehicle service order. It either loads an
' existing line by MyStaID or starts with defaults, then resolves the typed item code to a name
' and shows its stock. On save it packs the fields into a one-row DataSet for
' classServisiVozila.Nalozi_SaveSta and reports the result through MyStaCallBack. The caller sets
' MyStaID, MyZagID, myVS, myDatum and the callback before Load, because Load reads MyStaID and the
' stock queries read myVS and myDatum. Stock is fetched synchronously for an existing line and on
' a background thread when the code changes.
Option Explicit On

Public Class SVNaloziSta

    ''' <summary>
    ''' -1 marks a new line. Load uses it to choose between LoadFields and defaults, and Snimi
    ''' passes it to the save and derives the "new" flag from it.
    ''' </summary>
    Friend MyStaID As Integer = -1
    Friend MyZagID As Integer = 0
    ''' <summary>
    ''' Optional; when Nothing, Snimi saves without notifying anyone.
    ''' </summary>
    Friend MyStaCallBack As AutaStaDelegat = Nothing
    ''' <summary>
    ''' Serves two roles: BeginInvoke starts the stock query off the UI thread, and Invoke with the
    ''' same signature carries the result back.
    ''' </summary>
    Delegate Sub UpdateUIDelegat(ByVal Rezultat As Decimal)
    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' Passed to Nalozi_Stanje through CShort, so values outside the Short range throw there.
    ''' </summary>
    Friend myVS As Integer = 0
    Friend myDatum As Date = Nothing
    ''' <summary>
    ''' Set by Snimi right after Close, and by the exit button before Close. The background stock
    ''' query checks it before marshalling its result back to the form.
    ''' </summary>
    Private myClosed As Boolean = False
    ''' <summary>
    ''' Copy of the item code taken on the UI thread before the background query starts, so the
    ''' worker does not read txtSifra itself.
    ''' </summary>
    Private myStanjeSifra As String = ""

    Private Sub SVNaloziSta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCBOVrsteServisa()
        If MyStaID <> -1 Then
            LoadFields()
        Else
            ' New-line defaults are quantity 1, issue note 1 and stock 0.
            ceKolicina.EditValue = FMDec(1D, 2)
            ceIzdatnica.EditValue = 1
            txtStanje.Text = FormatNumber(0, 2, , , )
        End If
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1212, -1)
        GB.Text = ""
        btnIzlaz.Text = LR(56, -1)
        btnSnimi.Text = LR(162, -1)
        lblSifra.Text = LR(181, -1)
        lblKolicina.Text = LR(929, -1)
        lblSerBr.Text = LR(1273, -1)
        lblSerBr2.Text = LR(1273, -1) & " 2"
        lblVrstaServisa.Text = LR(2968, -1)
        lblIzdatnica.Text = LR(2969, -1)
        lblDatumJamstva.Text = LR(2970, -1)
        lblStanje.Text = LR(921, -1)
    End Sub

    ''' <summary>
    ''' Offers service types 0 to 3 with names from GetVrstaServisaNaziv. VM holds the stored ID and
    ''' DM holds the shown name.
    ''' </summary>
    Private Sub PopulateCBOVrsteServisa()
        Dim VS As New DataTable

        VS.Columns.Add("DM", GetType(String))
        VS.Columns.Add("VM", GetType(Integer))

        Dim R As DataRow = Nothing

        R = VS.NewRow
        R("DM") = classServisiVozila.GetVrstaServisaNaziv(0)
        R("VM") = 0
        VS.Rows.Add(R)

        R = VS.NewRow
        R("DM") = classServisiVozila.GetVrstaServisaNaziv(1)
        R("VM") = 1
        VS.Rows.Add(R)

        R = VS.NewRow
        R("DM") = classServisiVozila.GetVrstaServisaNaziv(2)
        R("VM") = 2
        VS.Rows.Add(R)

        R = VS.NewRow
        R("DM") = classServisiVozila.GetVrstaServisaNaziv(3)
        R("VM") = 3
        VS.Rows.Add(R)

        LookUpVrstaServisa.Properties.DataSource = VS
        LookUpVrstaServisa.Properties.ValueMember = "VM"
        LookUpVrstaServisa.Properties.DisplayMember = "DM"

        Dim KolonaDM As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        LookUpVrstaServisa.Properties.Columns.Add(KolonaDM)

        VS.Dispose()

        ' Defaults to ID 1. Load calls this before LoadFields, so a saved line's type overrides
        ' the default.
        LookUpVrstaServisa.EditValue = 1
    End Sub

    ''' <summary>
    ''' Reads only the first row of the first table and maps nullable columns through the NullTo
    ''' helpers. A DBNull warranty date leaves the editor empty. It then shows the item name and the
    ''' stock.
    ''' </summary>
    Private Sub LoadFields()
        Dim Tmp As New DataTable
        Tmp = classServisiVozila.Nalozi_LoadSta(MyStaID).Tables(0)
        If Tmp IsNot Nothing Then
            If Tmp.Rows.Count > 0 Then
                txtSifra.Text = CStr(Tmp.Rows(0)("SES_SIFRA"))
                ceKolicina.EditValue = Tmp.Rows(0)("SES_KOL")
                txtSerBr.Text = NullToPrazno(Tmp.Rows(0)("SES_SERBR"))
                txtSerBr2.Text = NullToPrazno(Tmp.Rows(0)("SES_SERBR2"))
                ceIzdatnica.EditValue = NullToNula(Tmp.Rows(0)("SES_IZDATNICA"))
                LookUpVrstaServisa.EditValue = NullToInt32(Tmp.Rows(0)("SES_VRSTASERVISAID"))
                If Not IsDBNull(Tmp.Rows(0)("SES_DATUMJAMSTVA")) Then deDatumJamstva.EditValue = Tmp.Rows(0)("SES_DATUMJAMSTVA")
                Tmp.Dispose()

                Dim A As New classArtikal(txtSifra.Text)
                GB.Text = A.Naziv
                A.Dispose()

                ' Runs synchronously here, so the stock is filled in before the form is shown.
                _GetStanje_Sync()

            End If
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        ' Set before Close so that a pending background query skips marshalling into the closing
        ' form.
        myClosed = True
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Resolves the code in order: empty input clears the fields. Next comes an exact lookup
    ''' through classArtikal. Then GetArtikalNameEx, whose returned code replaces the typed text.
    ''' Last, the ArtikliForm picker opens, searching by name when the text starts with "-" and by
    ''' code otherwise.
    ''' </summary>
    Private Sub txtSifra_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.LostFocus

        If txtSifra.Text = "" Then
            GB.Text = ""
            txtStanje.Text = FormatNumber(0, 2, , , )
            Exit Sub
        Else
            Dim C As New classArtikal(txtSifra.Text)
            If C.Naziv <> String.Empty Then
                GB.Text = C.Naziv
                GetStanje()
            Else

                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, 0, False)
                If myArtikalStruktura.Naziv <> "" Then
                    txtSifra.Text = myArtikalStruktura.Sifra
                    GB.Text = myArtikalStruktura.Naziv
                    GetStanje()
                Else
                    Dim f As New ArtikliForm
                    If txtSifra.Text.StartsWith("-") = True Then
                        f.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Else
                        f.VrstaPoziva = VrstaPozivaEnum.Sifra
                    End If
                    ' On a choice, the picker calls _ArtikalCallBack, which fills the code and
                    ' name and starts the stock query.
                    f.SetArtikalCallBack = AddressOf _ArtikalCallBack
                    f.PosiljalacVrijednost = txtSifra.Text
                    ' A cancelled picker clears the code, name and stock rather than keeping the
                    ' unresolved text.
                    If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                        txtSifra.Text = ""
                        GB.Text = ""
                        txtStanje.Text = FormatNumber(0, 2, , , )
                    End If
                    f.Close()
                    f.Dispose()
                End If
            End If
            C.Dispose()
        End If

    End Sub
    Private Sub _ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)

        txtSifra.Text = Sifra
        GB.Text = Naziv
        GetStanje()
    End Sub

    ''' <summary>
    ''' Opens the item info form without blocking, and only when online.
    ''' </summary>
    Private Sub lblSifra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSifra.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim F As New RMArtikalInfoForm
            F.VrstaPoziva = VrstaPozivaEnum.BezOznake
            F.prosljedjenaSifra = txtSifra.Text
            F.MdiParent = Me.MdiParent
            F.myCallBack = AddressOf ArtikalInfoCallBack
            F.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the code and name but does not call GetStanje, so txtStanje keeps its earlier
    ''' value.
    ''' </summary>
    Private Sub ArtikalInfoCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtSifra.Text = ""
        GB.Text = ""
        txtSifra.Text = Sifra
        GB.Text = Naziv
    End Sub

    Private Sub GetStanje()
        If txtSifra.Text <> "" Then
            myStanjeSifra = txtSifra.Text
            Dim _BeginAsync As New UpdateUIDelegat(AddressOf _GetStanje_Async)
            ' The delegate runs _GetStanje_Async on a pool thread, where the 0 argument is
            ' ignored.
            _BeginAsync.BeginInvoke(0D, Nothing, Nothing)
        Else
            txtStanje.Text = FormatNumber(0, gK, , , )
        End If
    End Sub

    ''' <summary>
    ''' Works on two paths. On the worker, InvokeRequired is True, so it queries, waits, then
    ''' invokes itself on the UI thread with the result. There InvokeRequired is False and it
    ''' formats ulaz with gK decimals, for example 12.5 with gK = 2 shows "12.50".
    ''' </summary>
    Private Sub _GetStanje_Async(ByVal ulaz As Decimal)
        If txtStanje.InvokeRequired Then

            Dim rezultat As Decimal = 0D

            rezultat = classServisiVozila.Nalozi_Stanje(myStanjeSifra, gServisiVozilaObjekatID, CShort(myVS), myDatum)

            Dim _UpdateUI As New UpdateUIDelegat(AddressOf _GetStanje_Async)
            Dim _args() As Object = {rezultat}
            ' The result reaches the form at least three seconds after the query returns.
            System.Threading.Thread.Sleep(3000)
            If myClosed = False Then txtStanje.Invoke(_UpdateUI, _args)
        Else
            txtStanje.Text = FormatNumber(ulaz, gK, , , )
        End If
    End Sub

    ''' <summary>
    ''' Reads txtSifra directly and always uses 2 decimals, unlike the background path, which uses
    ''' gK.
    ''' </summary>
    Private Sub _GetStanje_Sync()

        Dim slag As Decimal = 0D

        slag = classServisiVozila.Nalozi_Stanje(txtSifra.Text, gServisiVozilaObjekatID, CShort(myVS), myDatum)

        txtStanje.Text = FormatNumber(slag, 2, , , )

    End Sub

    ''' <summary>
    ''' Normalizes input before checking it. An empty, non-numeric or zero quantity becomes 1. An
    ''' empty or non-numeric issue note becomes 1, while zero is kept. Only the item code is
    ''' required, and its label is listed under message LR(428) when it is missing.
    ''' </summary>
    Private Sub Snimi()

        If ceKolicina.Text = "" Then
            ceKolicina.EditValue = 1
        ElseIf IsNumeric(ceKolicina.Text) = False Then
            ceKolicina.EditValue = 1
        ElseIf ceKolicina.EditValue = 0 Then
            ceKolicina.EditValue = 1
        End If
        If ceIzdatnica.Text = "" Then
            ceIzdatnica.EditValue = 1
        ElseIf IsNumeric(ceIzdatnica.Text) = False Then
            ceIzdatnica.EditValue = 1
        End If
        Dim MSG As String = ""
        If txtSifra.Text = "" Then
            MSG += lblSifra.Text & vbCrLf
        End If
        If MSG <> "" Then
            Dim m As String = LR(428, -1)
            MsgBox(m & vbCrLf & MSG)
        Else
            Dim mStaID As Integer = 0
            ' Column names match those LoadFields reads, plus SES_ID and SEZ_ID, which tie the row
            ' to this line and its order header.
            Dim DT As New DataTable("DT")
            Dim DS As New DataSet("DS")

            DT.Columns.Add("SES_ID", GetType(Integer))
            DT.Columns.Add("SEZ_ID", GetType(Integer))
            DT.Columns.Add("SES_SIFRA", GetType(String))
            DT.Columns.Add("SES_KOL", GetType(Decimal))
            DT.Columns.Add("SES_SERBR", GetType(String))
            DT.Columns.Add("SES_SERBR2", GetType(String))
            DT.Columns.Add("SES_VRSTASERVISAID", GetType(Integer))
            DT.Columns.Add("SES_IZDATNICA", GetType(Integer))
            DT.Columns.Add("SES_DATUMJAMSTVA", GetType(Date))

            Dim tmp As DataRow = DT.NewRow
            tmp("SES_ID") = MyStaID
            tmp("SEZ_ID") = MyZagID
            tmp("SES_SIFRA") = txtSifra.Text
            tmp("SES_KOL") = ceKolicina.EditValue
            tmp("SES_SERBR") = txtSerBr.Text
            tmp("SES_SERBR2") = txtSerBr2.Text
            tmp("SES_VRSTASERVISAID") = LookUpVrstaServisa.EditValue
            tmp("SES_IZDATNICA") = ceIzdatnica.EditValue
            ' An empty date editor is saved as DBNull rather than a default date.
            If deDatumJamstva.Text = "" Then
                tmp("SES_DATUMJAMSTVA") = DBNull.Value
            Else
                tmp("SES_DATUMJAMSTVA") = deDatumJamstva.EditValue
            End If

            DT.Rows.Add(tmp)
            DS.Tables.Add(DT)

            ' The returned ID goes to the callback. For a new line it differs from MyStaID, which
            ' stays -1 and makes _nova True.
            mStaID = classServisiVozila.Nalozi_SaveSta(MyStaID, DS)
            DS.Dispose()

            If MyStaCallBack IsNot Nothing Then
                Dim _nova As Boolean = False
                If MyStaID = -1 Then
                    _nova = True
                Else
                    _nova = False
                End If

                ' Passes an empty fifth argument, the service type as its shown name, and the
                ' issue note as text.
                MyStaCallBack.Invoke(_nova, mStaID, txtSifra.Text, GB.Text, "", CDec(ceKolicina.EditValue), txtSerBr.Text, LookUpVrstaServisa.Text, CStr(ceIzdatnica.EditValue))
            End If

            Me.Close()
            myClosed = True
        End If
    End Sub


End Class
