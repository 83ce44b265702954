' Lets the user pick a semicolon-separated file, reads it into a two-column table of code and
' decimal quantity, and sends that table to a remote service to import into the record given by
' myZagID. Browsing enables the accept button once a file is chosen, and accepting runs parsing,
' then the service call, then the callback and close. rgEncoding selects how the file is decoded
' and rgVrsta selects the import kind passed to the service. Service credentials come from the
' global auto-login values.
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Public Class RMImportCSV

    ''' <summary>
    ''' Optional; invoked only after a successful import, with the rgVrsta value as a string and
    ''' True.
    ''' </summary>
    Friend _SetCallback As GenericSaveDelegat = Nothing

    ''' <summary>
    ''' Passed unchanged to the service as the target record, so the opener must set it before
    ''' accepting; otherwise 0 is sent.
    ''' </summary>
    Friend myZagID As Integer = 0

    Private Sub RMImportCSV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
    End Sub

    Private Sub Resursi()
        btnIzlaz.Text = LR(15, 0)
        btnPrihvati.Text = LR(16, 0)

        lblOdabirDatoteke.Text = "Datoteka (Delimiter ;   Decimalni simbol ,   Encoding UTF-8):"
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName
            btnPrihvati.Enabled = True
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrihvati_Click(sender As Object, e As EventArgs) Handles btnPrihvati.Click
        PrihvatiFajl()
    End Sub

    Private Sub PrihvatiFajl()

        If String.IsNullOrEmpty(txtDatoteka.Text) Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim dataTable As DataTable = New DataTable("Stavke")
        With dataTable.Columns
            .Add("sifra", GetType(String))
            .Add("kolicina", GetType(Decimal))
        End With


        If String.IsNullOrEmpty(txtDatoteka.Text) Then
            WarningMessage(LR(2079, -1))
            Exit Sub
        End If


        Dim dataRow As DataRow
        Dim sifra As String = ""
        Dim sKolicina As String = ""

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Dim CSVStreamReader As New clsCSVParse()

        CSVStreamReader.FieldSeperator = ";"
        CSVStreamReader.Filename = txtDatoteka.Text

        ' 0 selects UTF-8, 1 the system default code page, and any other value UTF-16
        ' little-endian.
        If rgEncoding.EditValue = 0 Then
            CSVStreamReader.EncodingToUse = System.Text.Encoding.UTF8
        ElseIf rgEncoding.EditValue = 1 Then
            CSVStreamReader.EncodingToUse = System.Text.Encoding.Default
        Else
            CSVStreamReader.EncodingToUse = System.Text.Encoding.Unicode
        End If

        ' Checked after the file and encoding are set, so a false status ends before any line is
        ' read.
        If CSVStreamReader.Status = False Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage("Error encoding")
            Exit Sub
        End If
        While CSVStreamReader.LoadNextLine


            dataRow = dataTable.NewRow()
            sifra = ""

            ' Rows whose first field is empty are skipped without a warning.
            sifra = NullToPrazno(CSVStreamReader.GetField(1))

            If sifra <> "" Then
                dataRow("sifra") = NullToPrazno(CSVStreamReader.GetField(1))


                sKolicina = ""
                sKolicina = NullToPrazno(CSVStreamReader.GetField(2))

                Try
                    ' The string is converted when stored in the Decimal column, so a bad quantity
                    ' throws here; the message shows that row and the whole import stops,
                    ' discarding rows already read.
                    dataRow("kolicina") = sKolicina
                    dataTable.Rows.Add(dataRow)
                Catch ex As Exception
                    MsgBox("Neispravan format/encoding:" & vbCrLf &
                           sifra & vbCrLf &
                           sKolicina)
                    Exit Sub
                End Try
            End If

        End While


        CSVStreamReader = Nothing

        If dataTable.Rows.Count > 0 Then

            Dim ds As DataSet = New DataSet("dataset")
            ds.Tables.Add(dataTable)

            Dim lMsg As String

            Dim bp As New CloudRMServisi3.CloudRMServisi3Client
            lMsg = ""

            bp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            bp.ClientCredentials.UserName.Password = gAutoLoginPassword
            bp.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

            ' Stays false on a service-reported error or an exception, so Finally aborts the
            ' client in those cases; Close is reached only on a normal return.
            Dim success As Boolean = False
            Try
                lMsg = bp.PomDok_ImportCSV(gFirmaGUID, myZagID, CShort(rgVrsta.EditValue), ds)
                bp.Close()
                ' A non-empty reply is treated as a service error, and the form stays open.
                If Not lMsg = "" Then
                    WarningMessage(lMsg)
                    Exit Sub
                Else
                    success = True
                End If
            Catch ex As Exception
                GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString())
                Exit Sub
            Finally
                If Not success Then
                    bp.Abort()
                End If
            End Try


        Else
            WarningMessage("Nema podataka")
            Exit Sub
        End If

        ' Reached only after the service returned an empty message.
        If _SetCallback IsNot Nothing Then
            _SetCallback.Invoke(CStr(rgVrsta.EditValue), True)
        End If

        Me.Close()
    End Sub
End Class
