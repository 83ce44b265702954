''' <summary>
''' Dialog that applies a date change to a filtered set of records. On load it fills two lookups
''' from cached tables: article codes (only those with ART_DANITRAJANJA above zero) and warehouses.
''' Promjeni checks the required inputs and converts the dates with DatToStr. It then passes
''' everything to classROK.PromjeniRok and reports the result. The form stays open on any failure
''' and closes only after a successful change.
''' </summary>
Public Class KnjigaRokovaProjena

    ''' <summary>
    ''' Run only after a successful change, just before closing, so the form that opened this one
    ''' can refresh. When it is Nothing, nobody is notified.
    ''' </summary>
    Friend myCallback As RefreshDelegat = Nothing

    Private Sub KnjigaRokovaProjena_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateCBOSifra()
        PopulateCBOSkladiste()
    End Sub

    Private Sub PopulateCBOSifra()
        Dim myDT As New DataTable
        ' The filter works on a copy, so the shared cache is not changed. ToTable then gives the
        ' lookup its own table, holding only the filtered article rows.
        myDT = classArtikal.cacheArtikli.Copy

        Dim myDV As New DataView(myDT)
        myDV.RowFilter = "ART_DANITRAJANJA>0"

        cboSifra.Properties.DataSource = myDV.ToTable
        cboSifra.Properties.ValueMember = "ART_SIFRA"
        cboSifra.Properties.DisplayMember = "ART_SIFRA"

        Dim myCItm1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ART_SIFRA", "ART_SIFRA", 100)
        cboSifra.Properties.Columns.Add(myCItm1)

        myDV.Dispose()
        myDT.Dispose()
    End Sub

    Private Sub PopulateCBOSkladiste()
        Dim myDT As New DataTable
        myDT = classSklad.cacheSklad

        cboSkladiste.Properties.DataSource = myDT
        cboSkladiste.Properties.ValueMember = "SKL_ID"
        cboSkladiste.Properties.DisplayMember = "SKL_NAZIV"

        Dim myCItm1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 100)
        cboSkladiste.Properties.Columns.Add(myCItm1)

        myDT.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPromjeni_Click(sender As Object, e As EventArgs) Handles btnPromjeni.Click
        Promjeni()
    End Sub

    Private Sub Promjeni()

        ' Each empty required field adds one line, so the user sees every missing input in a
        ' single warning. deIzRoka is not required and is not checked here.
        Dim myPoruka As String = ""
        If cboSifra.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli Šifru " & vbNewLine
        End If
        If deURok.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli U Rok " & vbNewLine
        End If
        If cboSkladiste.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli Skladište " & vbNewLine
        End If
        If deOdDatumaDokumenta.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli od Datuma Dokumenta " & vbNewLine
        End If
        If deDoDatumaDokumenta.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli do Datuma Dokumenta " & vbNewLine
        End If
        If txtOdBrojaDokumenta.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli od Broja Dokumenta " & vbNewLine
        End If
        If txtDoBrojaDokumenta.Text = "" Then
            myPoruka = myPoruka & " Niste unjeli do Broja Dokumenta " & vbNewLine
        End If

        If myPoruka <> "" Then
            MsgBox(myPoruka, vbExclamation + vbOKOnly, "UPOZORENJE")
            Exit Sub
        End If

        Dim errMessage As String = ""

        Dim IzRoka As String = ""
        Dim URoka As String = modPomocneFunkcije.DatToStr(deURok.EditValue)
        Dim UPDATECount As Integer = 0

        ' An empty deIzRoka is passed on as an empty string instead of being converted.
        ' PromjeniRok decides what that means.
        If deIzRoka.Text = "" Then
            IzRoka = ""
        Else
            IzRoka = modPomocneFunkcije.DatToStr(deIzRoka.EditValue)
        End If

        errMessage = classROK.PromjeniRok(cboSifra.EditValue, IzRoka, URoka, cboSkladiste.EditValue,
                                          deOdDatumaDokumenta.EditValue, deDoDatumaDokumenta.EditValue, txtOdBrojaDokumenta.Text, txtDoBrojaDokumenta.Text, UPDATECount)
        ' A non-empty message from PromjeniRok stops the change. The form stays open and the
        ' callback is not run.
        If errMessage <> "" Then
            modPomocneFunkcije.WarningMessage(errMessage)
            Exit Sub
        End If

        MsgBox("Promjenjeno " & UPDATECount & " zapisa.", vbInformation + vbOKOnly, "ZAVRŠENO")
        If myCallback IsNot Nothing Then myCallback()
        Me.Close()
    End Sub


End Class
