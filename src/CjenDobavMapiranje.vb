Imports DevExpress.XtraEditors
''' <summary>
''' Dialog that pairs standard fields with price list columns for one supplier, keyed in
''' FirmaSettings as "CD_" plus the supplier name.
''' </summary>
Public Class CjenDobavMapiranje
    Inherits XtraForm

    'ovaj form povezan je sa tabelama CjenDobav, systemReadInfo i FirmaSettings (tabelaVrijednostEnum.FIRMASETTINGS)

    'ime dobavljača čiju shemu formiramo
    Friend myDobavljac As String
    'predefinisana lista polja koju treba mapirati
    'u formu se uvjek šalje ova lista
    Friend myListaPolja As String()

    'array stringova najvažnijih polja
    'na ovaj način nam je default da imamo ova polja u VRegistr, ali dozvoljavamo dodavanje novih polja
    Private listaBaze As String() = New String() {"Kataloški br.", "Fakturna cijena", "Zavisni troškovi", "Nabavna cijena",
                                               "Marža", "VPC", "MPC", "Tarifa", "Bar kod",
                                               "Bruto masa", "Neto masa", "Zapremina", "Pakovanje",
                                               "Naziv", "Marka", "Brend", "Originalni broj", "Šifra", "Dobavljač grupa",
                                               "Detaljni opis", "Količina"}
    'delegat sa kojim se prenose podaci na pozivnu formu
    Private _CallBack As PopulateRMDelegat

    'delegat je arhetipa Sub, prima short iNacin kao parametar
    Public Delegate Sub SnimiPromjeneDelegat(ByVal iNacin As Short)

    ''' <summary>
    ''' Optional; when it is never set, saving still works and simply notifies no one.
    ''' </summary>
    Public WriteOnly Property SetMapiranjeCallBackDelegat() As PopulateRMDelegat
        Set(ByVal Value As PopulateRMDelegat)
            _CallBack = Value
        End Set
    End Property

    ''' <summary>
    ''' The lists must be filled before UcitajMapiranje, which removes already mapped fields from
    ''' LBBaza. myListaPolja must be set before the form is shown.
    ''' </summary>
    Private Sub CjenDobavMapiranje_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Resursi()
        Dim sPolje As String
        For Each sPolje In listaBaze
            LBBaza.Items.Add(sPolje)
        Next
        For Each sPolje In myListaPolja
            LBExcel.Items.Add(sPolje)
        Next
        Me.UcitajMapiranje()
    End Sub
    Private Sub Resursi()
        Me.Text = modPomocneFunkcije.LR(1456, -1)      '"Mapiranje kolona dobavljene cjenovnike"

        btnIzlaz.Text = modPomocneFunkcije.LR(15, 1)       '"Izlaz"   -- Unload Button
        btnSnimi.Text = modPomocneFunkcije.LR(162, 0)       '"Snimi"

        lblMapiranje.Text = modPomocneFunkcije.LR(1141, -1) '"mapiranje"
    End Sub

    Private Sub UcitajMapiranje()
        Dim resultText As String = ""

        ' Value2 holds the supplier name and only serves as a presence check; the pairs themselves
        ' are read from Value1.
        If modMain.FirmaSettings.Contains(FirmaSettingsEnum.CD_.ToString() + myDobavljac) Then
            resultText = modMain.FirmaSettings.Item(FirmaSettingsEnum.CD_.ToString() + myDobavljac).Value2
        End If
        'ne može se desiti da dobavljač egzistira a da FirmaSettings ne sadrži mapiranje bar za jedno polje
        Dim my_pos As Integer
        Dim my_text1 As String = String.Empty
        Dim my_text2 As String = String.Empty

        If Not String.IsNullOrEmpty(resultText) Then 'za dobavljača postoje u ws SystemReadInfo, te određene promjene

            Dim arrTemp() As String
            ' Value1 holds pairs joined by "|", e.g. "MPC -> Cijena|VPC -> Veleprodaja", so field
            ' names must not contain "|".
            arrTemp = modMain.FirmaSettings.Item(FirmaSettingsEnum.CD_.ToString() + myDobavljac).Value1.ToString.Split("|"c)
            Dim i As Integer
            For i = 0 To arrTemp.GetLength(0) - 1
                my_pos = -1
                my_text1 = String.Empty
                my_text2 = String.Empty

                resultText = arrTemp(i).ToString
                LBRezultat.Items.Add(resultText)
                'razloži text na mapirana polja
                my_pos = resultText.IndexOf("->")
                ' An entry without "->" is still listed but frees no field.
                If my_pos <> -1 Then
                    'trebalo bi biti definisano (ako VBA program podržava promjene mapiranja)
                    my_text1 = resultText.Substring(0, my_pos - 1)
                    my_text1 = my_text1.Trim
                    my_text2 = resultText.Substring(my_pos + 2).Trim
                End If

                'trebaju se ukloniti mapirana polja iz ListBox-a baze podataka
                If Not String.IsNullOrEmpty(my_text1) Then
                    Dim j As Integer
                    For j = 0 To LBBaza.Items.Count - 1
                        ' Case-insensitive. Exit For is needed because RemoveAt shifts the later
                        ' indices, and only the first match is removed.
                        If String.Compare(my_text1, LBBaza.Items(j).ToString, True) = 0 Then
                            'pronašao element u listi - trebalo bi ukloniti
                            LBBaza.Items.RemoveAt(j)
                            Exit For
                        End If
                    Next
                End If
            Next
        End If

        If LBRezultat.Items.Count = 0 Then 'nisu još definisane promjene
            btnSnimi.Enabled = False
            btnRazduzi.Enabled = False
        End If
        If LBExcel.Items.Count = 0 OrElse LBBaza.Items.Count = 0 Then
            btnMapiraj.Enabled = False
        End If
    End Sub
    Private Sub btnRazduzi_Click(sender As Object, e As EventArgs) Handles btnRazduzi.Click
        If LBRezultat.SelectedItem IsNot Nothing Then
            Dim resultText As String = LBRezultat.SelectedItem.ToString
            Dim my_pos As Integer
            Dim my_text1 As String = String.Empty
            Dim my_text2 As String = String.Empty

            my_pos = resultText.IndexOf("->")
            If my_pos <> -1 Then
                'trebalo bi biti definisano (ako VBA program podržava promjene mapiranja)
                my_text1 = resultText.Substring(0, my_pos - 1)
                my_text1 = my_text1.Trim
                my_text2 = resultText.Substring(my_pos + 2).Trim

                ' The field goes back at the end of the list, not in its original place.
                LBBaza.Items.Add(my_text1)
                LBRezultat.Items.RemoveAt(LBRezultat.SelectedIndex)
            End If
            ' A field has returned to LBBaza, so mapping is possible again.
            btnMapiraj.Enabled = True

            If LBRezultat.Items.Count = 0 Then
                btnSnimi.Enabled = False
                btnRazduzi.Enabled = False
            End If

        End If
    End Sub

    Private Sub btnMapiraj_Click(sender As Object, e As EventArgs) Handles btnMapiraj.Click
        If LBBaza.SelectedItem Is Nothing Or LBExcel.SelectedItem Is Nothing Then
            'pazi code standard!
        Else
            ' The Excel column stays in LBExcel, so one column can be paired with several fields.
            Dim My_BzP As String = LBBaza.SelectedItem.ToString
            Dim My_XLS As String = LBExcel.SelectedItem.ToString
            'ukloni iz ListBox-a za bazu podataka
            LBBaza.Items.RemoveAt(LBBaza.SelectedIndex)
            'dodaj novo mapiranje u rezultat
            LBRezultat.Items.Add(My_BzP + " -> " + My_XLS)

            btnSnimi.Enabled = True
            btnRazduzi.Enabled = True

            If LBBaza.Items.Count = 0 OrElse LBExcel.Items.Count = 0 Then
                'sva polja su mapirana
                btnMapiraj.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim resultText As String = String.Empty
        Dim i As Integer
        For i = 0 To LBRezultat.Items.Count - 1
            If String.IsNullOrEmpty(resultText) Then
                resultText = LBRezultat.Items.Item(i).ToString
            Else
                resultText = resultText + "|" + LBRezultat.Items.Item(i).ToString
            End If
        Next

        ' The in-memory entry must be updated before the background save starts, because the save
        ' reads it by the same key.
        If modMain.FirmaSettings.Contains(FirmaSettingsEnum.CD_.ToString() + myDobavljac) Then
            modMain.FirmaSettings.Item(FirmaSettingsEnum.CD_.ToString() + myDobavljac).Value1 = resultText
            modMain.FirmaSettings.Item(FirmaSettingsEnum.CD_.ToString() + myDobavljac).Value2 = myDobavljac
        Else
            Dim my_CD As New classFirmaSettings
            my_CD.Naziv = FirmaSettingsEnum.CD_.ToString() + myDobavljac
            my_CD.Value1 = resultText
            my_CD.Value2 = myDobavljac
            my_CD.uBazi = 0
            modMain.FirmaSettings.Add(my_CD, FirmaSettingsEnum.CD_.ToString() + myDobavljac)
        End If

        Dim uzmi_dobavljac As New SnimiPromjeneDelegat(AddressOf Me.SnimiIzmjene)
        ' Runs on a thread pool thread and is not awaited, so the form closes and the caller is
        ' notified before storing finishes.
        uzmi_dobavljac.BeginInvoke(0, Nothing, Nothing)

        Me.Close()
        'vrati informaciju da je snimanje proteklo o.k.
        If _CallBack IsNot Nothing Then 'ne mora biti ako je forma pokrenuta u standalone modu
            'metoda više je nego dovoljna; ovdje ne treba return podatak
            _CallBack.Invoke(0)
        End If
    End Sub

    Private Sub SnimiIzmjene(ByVal iNacin As Short)
        ' The key must match the one used in btnSnimi_Click.
        Call modPomocneFunkcije.SnimiPromjeneFirmaSettings(iNacin, FirmaSettingsEnum.CD_.ToString() + myDobavljac)
    End Sub
End Class
