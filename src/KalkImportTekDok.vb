''' <summary>
''' A dialog that imports calculation items from a chosen file, in one of two modes selected by
''' myPosiljalac. In "CLOUD" mode it loads an XML file into a DataSet. In the other mode it reads a
''' CSV file as text, together with a chosen manufacturer. The caller must set the Friend fields
''' before the form loads, because Load reads myPosiljalac to label the form and decide whether to
''' fill the manufacturer list. On accept, the data and those fields go to a classServisiRM import
''' call; the returned string is an error message, where empty means success.
''' </summary>
Public Class KalkImportTekDok

    ''' <summary>
    ''' Set by the caller and passed unchanged to the import calls; myDatum and myValuta reach only
    ''' the CSV path.
    ''' </summary>
    Friend myZagID As Int32 = 0
    Friend mySkladiste As Int32 = 0
    Friend myVS As Int32 = 0
    Friend myDatum As Date = Nothing
    Friend myValuta As String = ""
    Friend myPosiljalac As String = ""

    ''' <summary>
    ''' Optional; when set, it is invoked after an import so the caller can reload its data.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing

    Private Sub KalkImportTekDok_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Resursi()
        ' The list is filled only when the value is exactly "TEKDOK"; any other non-CLOUD value
        ' leaves it empty.
        If myPosiljalac = "TEKDOK" Then Call PopulateCBOProizvodjac()
    End Sub

    Private Sub Resursi()

        Me.btnIzlaz.Text = LR(15)
        Me.btnPrihvati.Text = LR(16)

        If myPosiljalac = "CLOUD" Then
            Me.lblOdabirDatoteke.Text = "XML:"
            Me.LabelControl1.Visible = False
            Me.cboProizvodjac.Visible = False
            Me.Text = "Import Cloud XML"
        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        '--- filanje dialoga
        If myPosiljalac = "CLOUD" Then
            OpenFD.DefaultExt = "xml"
            OpenFD.Filter = "XML Files (*.xml)|*.xml"
            OpenFD.Title = "Import Cloud Fakture.."
            OpenFD.AddExtension = True
            OpenFD.FileName = ""
        Else
            OpenFD.DefaultExt = "csv"
            OpenFD.Filter = "CSV Files (*.csv)|*.csv"
            OpenFD.Title = "Import TekDok.."
            OpenFD.AddExtension = True
            OpenFD.FileName = ""
        End If

        '---
        If OpenFD.ShowDialog() = 1 Then
            txtDatoteka.Text = OpenFD.FileName
        Else
            txtDatoteka.Text = ""
        End If

    End Sub

    '---
    Private Sub PopulateCBOProizvodjac()

        Dim dt As New DataTable
        dt = classPartneri.PartneriKaoProizvodjaci_LINQ()

        Me.cboProizvodjac.Properties.DataSource = dt
        ' With P_SIFRA as the value member, EditValue yields the code while the name is shown.
        Me.cboProizvodjac.Properties.ValueMember = "P_SIFRA"
        Me.cboProizvodjac.Properties.DisplayMember = "P_NAZIV"

        Dim ColName As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("P_NAZIV", "P_NAZIV", 100)
        Me.cboProizvodjac.Properties.Columns.Add(ColName)

        dt.Dispose()

    End Sub

    '---
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrihvati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrihvati.Click
        KreirajStavke()
    End Sub

    Private Sub KreirajStavke()

        If txtDatoteka.Text = "" Then Exit Sub

        '--- cloud fakture
        If myPosiljalac = "CLOUD" Then
            Cursor.Current = Cursors.WaitCursor

            Dim ds As New DataSet("Fakture")
            Try
                ds.ReadXml(txtDatoteka.Text, XmlReadMode.Auto)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox(ex.Message)
                Exit Sub
            End Try

            Dim myErr As String = ""
            ' gNC and gZ are passed through as they are; an empty result means the import
            ' succeeded.
            myErr = classServisiRM.ImportKalkulacija_CloudFaktura(myZagID, ds, mySkladiste, myVS, gNC, gZ)

            Cursor.Current = Cursors.Default

            '---
            If myErr <> "" Then
                ' Messages with this prefix open in MyNotePad; any other text goes to a warning
                ' box.
                If myErr.StartsWith("Sljedeći") Then
                    MyNotePad(myErr)
                Else
                    Call WarningMessage(myErr)
                End If
            End If

            '--- refresh skripta
            If Not myCallBack Is Nothing Then myCallBack.Invoke()

            '---
            Me.Close()
            ' In CLOUD mode the form refreshes the caller and closes even after an error, unlike
            ' the CSV path below.
            Exit Sub
        End If

        '--- tekdok
        If cboProizvodjac.Text = "" Then Exit Sub

        Cursor.Current = Cursors.WaitCursor

        Dim txtSadrzaj As String = ""
        Try
            ' The whole CSV is read as one string and parsed by the service, not here.
            txtSadrzaj = System.IO.File.ReadAllText(txtDatoteka.Text)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try

        '---
        Dim myErrTekDok As String = ""
        ' Only an empty result refreshes the caller and closes the form. Otherwise the dialog
        ' stays open and the error is shown in a warning box.
        myErrTekDok = classServisiRM.ImportKalkulacija_TekDok(myZagID, txtSadrzaj, mySkladiste, myVS, gNC, gZ, Me.cboProizvodjac.EditValue, myDatum, myValuta)

        Cursor.Current = Cursors.Default

        '---
        If myErrTekDok = "" Then
            '--- refresh skripta
            If Not myCallBack Is Nothing Then myCallBack.Invoke()

            '---
            Me.Close()
        Else
            Call WarningMessage(myErrTekDok)
        End If

    End Sub

End Class
