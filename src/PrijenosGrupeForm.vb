''' <summary>
''' Renames the code of an article, a partner or an entry of the fixed list (Stalna), chosen by
''' Posiljalac. The caller sets Posiljalac, StaraSifra and optionally a callback before showing the
''' form. Load sets the captions. btnSnimi_Click checks the new code typed in txtSifra and asks for
''' confirmation if that code already exists. It then calls the matching PromjenaSifre with Status 0
''' or 1, and on a zero return runs the callback and sets DialogResult to OK. Clicking lblTIP for
''' articles fills txtSifra with a 13-character barcode of the old article.
''' </summary>
Public Class PrijenosGrupeForm
    ''' <summary>
    ''' Only Artikli, Partneri and Stalna have branches in Load and btnSnimi_Click, so Grupe changes
    ''' nothing there.
    ''' </summary>
    Public Enum Posiljaoc
        Artikli = 1
        Grupe = 2
        Partneri = 3
        Stalna = 4
    End Enum

    ''' <summary>
    ''' Defaults to 0, which matches no member, so if it is never set no branch runs.
    ''' </summary>
    Private _Posiljalac As Posiljaoc
    Public WriteOnly Property Posiljalac As Posiljaoc
        Set(value As Posiljaoc)
            Me._Posiljalac = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before saving, otherwise btnSnimi_Click warns and closes with Cancel.
    ''' </summary>
    Private _StaraSifra As String
    Public WriteOnly Property StaraSifra As String
        Set(value As String)
            Me._StaraSifra = value
        End Set
    End Property

    ''' <summary>
    ''' Used only for articles; it receives the new code, a fixed text and Status.
    ''' </summary>
    Private _SetArtikalCallBack As SetArtikalDelegat
    Public WriteOnly Property SetArtikalCallBack As SetArtikalDelegat
        Set(value As SetArtikalDelegat)
            Me._SetArtikalCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' Shared by the Partneri and Stalna branches.
    ''' </summary>
    Private _SetPartnerCallBack As SetPartnerDelegat
    Public WriteOnly Property SetPartnerCallBack As SetPartnerDelegat
        Set(value As SetPartnerDelegat)
            Me._SetPartnerCallBack = value
        End Set
    End Property

    Private Sub PrijenosGrupeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This default caption stays only when Posiljalac is Grupe or unset.
        Me.Text = "lorneTra EDI"

        If Me._Posiljalac = Posiljaoc.Artikli Then
            Me.Text = LR(2318, -1)
            Me.lblTIP.Text = LR(1812, -1)
            Me.LookUpKat.Visible = False
        ElseIf Me._Posiljalac = Posiljaoc.Partneri Then
            Me.Text = LR(2318, -1)
            Me.lblTIP.Text = LR(1812, -1)
            Me.LookUpKat.Visible = False
        ElseIf Me._Posiljalac = Posiljaoc.Stalna Then
            Me.Text = LR(2318, -1)
            Me.lblTIP.Text = LR(1812, -1)
            Me.LookUpKat.Visible = False
        End If

        Me.btnOtkazi.Text = LR(15, 0)
        Me.btnSnimi.Text = LR(162, 0)

    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        ' 0 means the new code is free; 1 means it already exists and the user chose to go on. It
        ' is passed to PromjenaSifre.
        Dim Status As Short = 0

        ' Checked before anything else, because without an old code there is nothing to rename.
        If String.IsNullOrWhiteSpace(_StaraSifra) Then
            WarningMessage("Stara šifra je prazna! Nije moguće prešifriranje!")
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        ' The trimmed text is written back so the saved code matches what is shown, e.g. " A12 "
        ' becomes "A12".
        Me.txtSifra.Text = Me.txtSifra.Text.Trim
        'provjerimo da li ima nedozvoljenih znakova
        If Me.txtSifra.Text.ToLower.IndexOfAny(DisallowedUrlChars) >= 0 Then
            WarningMessage(String.Format("{0}{1} - {2}", LR(176, -1), vbCrLf, LR(428, -1) & ": " & String.Join(", ", DisallowedUrlChars)))
            ' DialogResult.None keeps the dialog open so the user can correct the input.
            Me.DialogResult = DialogResult.None
            Exit Sub
        End If

        If Me._Posiljalac = Posiljaoc.Artikli Then
            If Me.txtSifra.Text = "" Then
                WarningMessage(String.Format("{0}{1} - {2}", LR(176, -1), vbCrLf, LR(1812, -1)))
                Me.DialogResult = DialogResult.None
                Exit Sub
            End If
            If Me.txtSifra.Text = Me._StaraSifra Then
                WarningMessage(LR(1813, -1))
                Me.DialogResult = DialogResult.None
                Exit Sub
            End If

            'provjera da li postojeća sifra
            Using oArtikal As New classArtikal(txtSifra.Text)
                If Not oArtikal.Sifra = "" Then
                    ShowYesNo(LR(2164, -1), LR(1811, -1), LR(20, -1), False)

                    ' gYesNo is the answer stored by ShowYesNo.
                    If gYesNo = ENUM_YES_NO.NO Then
                        Status = 0
                        Me.DialogResult = DialogResult.Cancel
                        Me.Close()
                        Exit Sub
                    Else
                        Status = 1
                    End If
                End If
            End Using


            'PromjenaSifreArtikla
            If classArtikal.PromjenaSifre(Me._StaraSifra, Me.txtSifra.Text, Status) = 0 Then
                If Not Me._SetArtikalCallBack Is Nothing Then Me._SetArtikalCallBack(Me.txtSifra.Text, "NijeBitno", Status)
                Me.DialogResult = DialogResult.OK
            Else
                WarningMessage("SYSTEM EROROR-240554!")
                Me.DialogResult = DialogResult.Cancel
            End If


        ElseIf Me._Posiljalac = Posiljaoc.Partneri Then

            If Me.txtSifra.Text = "" Then
                WarningMessage(String.Format("{0}{1} - {2}", LR(176, -1), vbCrLf, LR(1812, -1)))
                Me.DialogResult = DialogResult.None
                Exit Sub
            End If
            If Me.txtSifra.Text = Me._StaraSifra Then
                WarningMessage(LR(1813, -1))
                Me.DialogResult = DialogResult.None
                Exit Sub
            End If

            'provjera da li postojeća sifra
            Dim oPartner As New classPartneri(txtSifra.Text)
            ' Finally disposes oPartner on every exit, including the Exit Sub after a NO answer.
            Try

            ' A partner counts as existing when it loads with a non-empty Naziv.
            If Not oPartner.Naziv = "" Then

                ShowYesNo(LR(1810, -1), LR(1811, -1), LR(20, -1), False)

                If gYesNo = ENUM_YES_NO.NO Then
                    Me.DialogResult = DialogResult.Cancel
                    Me.Close()
                    Exit Sub
                Else
                    Status = 1
                End If
            End If

            'PromjenaSifrePartnera
            If oPartner.PromjenaSifre(Me.txtSifra.Text, Me._StaraSifra, Status) = 0 Then
                If Not Me._SetPartnerCallBack Is Nothing Then Me._SetPartnerCallBack(Me.txtSifra.Text, "NijeBitno")
                Me.DialogResult = DialogResult.OK
            Else
                WarningMessage("SYSTEM ERROR-3514005")
                Me.DialogResult = DialogResult.Cancel
            End If

            Finally
                oPartner.Dispose()
            End Try

        ElseIf Me._Posiljalac = Posiljaoc.Stalna Then

            If Me.txtSifra.Text = "" Then
                WarningMessage(String.Format("{0}{1} - {2}", LR(176, -1), vbCrLf, LR(1812, -1)))
                Me.DialogResult = DialogResult.None
                Exit Sub
            End If
            If Me.txtSifra.Text = Me._StaraSifra Then
                WarningMessage(LR(1813, -1))
                Me.DialogResult = DialogResult.None
                Exit Sub
            End If

            'provjera da li postojeća sifra
            Dim oRow As DataRow = classSSSifrarnik.cacheStalna.Rows.Find(txtSifra.Text)

            If Not oRow Is Nothing Then
                ShowYesNo(LR(3144, -1), LR(1811, -1), LR(20, -1), False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Me.DialogResult = DialogResult.Cancel
                    Me.Close()
                    Exit Sub
                Else
                    Status = 1
                End If
            End If

            ' Same argument order as partners: new code, old code, Status.
            If classSSSifrarnik.PromjenaSifre(Me.txtSifra.Text, Me._StaraSifra, Status) = 0 Then
                ' Reuses the partner callback, since this branch has no callback of its own.
                If Not Me._SetPartnerCallBack Is Nothing Then Me._SetPartnerCallBack(Me.txtSifra.Text, "NijeBitno")
                Me.DialogResult = DialogResult.OK
            Else
                WarningMessage("SYSTEM ERROR-3514025")
                Me.DialogResult = DialogResult.Cancel
            End If

        End If


    End Sub


    Private Sub lblTIP_Click(sender As Object, e As EventArgs) Handles lblTIP.Click

        'ako se radi o artiklu onda izlistaj barkodove
        'kod lorneTra je moguće imati više različitih lika za šifru
        If Me._Posiljalac = Posiljaoc.Artikli Then
            Using oArtikal As New classArtikal(Me._StaraSifra)
            For Each oBK As classArtikalBarkodovi In oArtikal.BarKodovi
                'provjeri ako je barkod tipa ciglice
                If Len(oBK.BarKod) = 13 Then
                    Me.txtSifra.Text = oBK.BarKod
                    ' Leaving through Exit Sub inside Using still disposes oArtikal.
                    Exit Sub
                End If
            Next
            End Using
        End If

    End Sub
End Class
