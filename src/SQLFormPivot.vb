' Lets the user pick a pivot-export procedure, fill in up to six of its parameters and show the
' result in a pivot grid. On load, PopulateCBOProcedure fetches the procedure list and the
' parameter table. Choosing a procedure shows one label and box per parameter and records each
' parameter's type in tipovi. Prikazi sends the parameter table with the typed values, unpacks the
' returned bytes and builds one pivot field per column. Boxes, tipovi and parameter rows are
' matched only by position in the filtered parameter table.
Imports System.ServiceModel

''' <summary>
''' SQL export u pivot: procedure za pivot (CloudCommon.SQLExportPivot_Procedure, tabela 0 lista,
''' tabela 1 parametri), do sest parametara kao u SQLForm, a rezultat
''' (CloudRMServisi3.SQLExportPivot_Procedura_Byte, zipovan ili XML) ide u pivot: tekstualne i
''' datumske kolone u redove, brojcane u podatke.
''' </summary>
Public Class SQLFormPivot

    ''' <summary>
    ''' Parameter rows of every procedure, filtered by sp_name whenever one procedure is needed;
    ''' empty until the service answers.
    ''' </summary>
    Private DTParams As New DataTable
    ''' <summary>
    ''' Type of the parameter behind each of the six boxes, by index; blank for unused boxes.
    ''' </summary>
    Private ReadOnly tipovi(5) As String
    ''' <summary>
    ''' True while Load fills the combo, so assigning its data source does not run the parameter
    ''' handler.
    ''' </summary>
    Private myLoading As Boolean

    Private Sub SQLFormPivot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True
        btnIzlaz.Text = LR(56, 1)
        PopulateCBOProcedure()
        myLoading = False
        SetHourGlass(False)
    End Sub

    Private Function Labele() As DevExpress.XtraEditors.LabelControl()
        Return {lbl1, lbl2, lbl3, lbl4, lbl5, lbl6}
    End Function

    Private Function Polja() As DevExpress.XtraEditors.TextEdit()
        Return {txt1, txt2, txt3, txt4, txt5, txt6}
    End Function

    Friend Sub PopulateCBOProcedure()
        Dim x As New CloudCommon.CloudCommonClient
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
        Dim strMsg As String = ""
        Dim ret As DataSet = Nothing
        Try
            ret = x.SQLExportPivot_Procedure(gFirmaGUID, strMsg)
            x.Close()
        Catch ex As Exception
            ' A fault aborts the channel instead of closing it, and the form is left with an empty
            ' procedure list.
            x.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try
        If strMsg <> "" Then
            WarningMessage(strMsg)
            Exit Sub
        End If
        If ret Is Nothing OrElse ret.Tables.Count < 2 Then Exit Sub
        DTParams = ret.Tables(1).Copy
        cboProcedura.Properties.DataSource = ret.Tables(0).Copy
        cboProcedura.Properties.ValueMember = "NAME"
        cboProcedura.Properties.DisplayMember = "FNAME"
    End Sub

    ''' <summary>Shows one label and box per parameter of the chosen procedure (at most six).</summary>
    Private Sub cboProcedura_EditValueChanged(sender As Object, e As EventArgs) Handles cboProcedura.EditValueChanged
        If myLoading Then Exit Sub
        ' All six boxes are reset first, so a procedure with fewer parameters than the last leaves
        ' no stale box visible or filled.
        For i As Integer = 0 To 5
            Labele()(i).Visible = False
            Polja()(i).Visible = False
            Polja()(i).Text = ""
            tipovi(i) = ""
        Next
        Dim ddv As New DataView(DTParams)
        ' Apostrophes are doubled so that a name containing one still forms a single literal in
        ' the filter expression.
        ddv.RowFilter = "sp_name='" & NullToPrazno(cboProcedura.EditValue).Replace("'", "''") & "'"
        For i As Integer = 0 To Math.Min(ddv.Count, 6) - 1
            ' The caption is p_name without its first character. Parameters past the sixth get no
            ' box.
            Labele()(i).Text = ddv.Item(i)("p_name").ToString.Substring(1) & ":"
            Labele()(i).Visible = True
            Polja()(i).Visible = True
            tipovi(i) = NullToPrazno(ddv.Item(i)("p_type"))
        Next
        ddv.Dispose()
    End Sub

    ''' <summary>Date parameters go as year-month-day, the rest unchanged (as SQLForm sends them).</summary>
    Private Shared Function ReFormatDatumaAkoTreba(ByVal Ulaz As String, ByVal Tip As String) As String
        Ulaz = NullToPrazno(Ulaz)
        ' The type is compared case-insensitively. Text that IsDate cannot parse under the current
        ' culture is sent as typed.
        If NullToPrazno(Tip).ToUpper = "DATE" AndAlso IsDate(Ulaz) Then
            Dim d As Date = CDate(Ulaz)
            Return d.ToString("yyyy-MM-dd")
        End If
        Return Ulaz
    End Function

    ''' <summary>The parameter table of the chosen procedure with the values typed in.</summary>
    Private Function Parametri(ByVal Procedura As String) As DataSet
        Dim ddv As New DataView(DTParams)
        ddv.RowFilter = "sp_name='" & Procedura.Replace("'", "''") & "'"
        ' ToTable copies the matching rows, so filling p_value leaves DTParams untouched. DT and
        ' DS are the table and set names the service receives.
        Dim DT As DataTable = ddv.ToTable
        DT.TableName = "DT"
        ddv.Dispose()
        ' Box i fills row i, in the same filtered order the handler used. Rows past the sixth keep
        ' their p_value from DTParams.
        For i As Integer = 0 To Math.Min(DT.Rows.Count, 6) - 1
            DT.Rows(i)("p_value") = ReFormatDatumaAkoTreba(Polja()(i).Text, tipovi(i))
        Next
        DT.AcceptChanges()
        Dim DS As New DataSet("DS")
        DS.Tables.Add(DT)
        Return DS
    End Function

    ''' <summary>Runs the procedure and shows its first table in the pivot.</summary>
    Friend Function Prikazi(ByVal Procedura As String) As DataTable
        If Procedura = "" Then Return Nothing
        Dim x As New CloudRMServisi3.CloudRMServisi3Client
        x.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        x.ClientCredentials.UserName.Password = gAutoLoginPassword
        x.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Dim strGreske As String = ""
        Dim vIsZip As Boolean = False
        Dim DTRet As DataTable = Nothing
        Try
            ' The service sets vIsZip, which decides below whether the bytes are unzipped or read
            ' as XML.
            Dim tRet As Byte() = x.SQLExportPivot_Procedura_Byte(gFirmaGUID, Procedura, Parametri(Procedura), vIsZip, strGreske)
            x.Close()
            If strGreske <> "" Then
                WarningMessage("sMessage:" & strGreske)
                Return Nothing
            End If
            If tRet IsNot Nothing Then
                Dim ms As New IO.MemoryStream(tRet)
                If vIsZip Then
                    DTRet = UnZip_MS_HDD(ms).Tables(0)
                Else
                    Dim dsRet As New DataSet("DSRet")
                    dsRet.ReadXml(ms)
                    DTRet = dsRet.Tables(0).Copy
                End If
            End If
        Catch ex As Exception
            x.Abort()
            WarningMessage("ex:" & strGreske & vbCrLf & ex.Message)
            Return Nothing
        End Try

        ' This is reached only on success, so after an error or a service message the grid keeps
        ' its previous fields and data. Clearing here drops the fields of the previous procedure.
        Pivot.Fields.Clear()
        If DTRet IsNot Nothing Then
            Dim iRed As Integer = 0, iPod As Integer = 0
            For Each c As DataColumn In DTRet.Columns
                Dim f As New DevExpress.XtraPivotGrid.PivotGridField With {.FieldName = c.ColumnName, .Caption = c.ColumnName, .Name = "pvt" & c.ColumnName}
                ' Decimal, Double and Single columns go to the data area; every other type,
                ' integers included, goes to the row area. AreaIndex counts separately per area.
                ' For example, columns Naziv (text), Iznos (Decimal) and Kol (Int32) become row 0,
                ' data 0 and row 1.
                Select Case Type.GetTypeCode(c.DataType)
                    Case TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                        f.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
                        f.AreaIndex = iPod : iPod += 1
                    Case Else
                        f.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
                        f.AreaIndex = iRed : iRed += 1
                End Select
                Pivot.Fields.Add(f)
            Next
        End If
        Pivot.DataSource = DTRet
        Return DTRet
    End Function

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        SetHourGlass(True)
        ' The returned table is not used here; Prikazi fills the grid itself.
        Prikazi(NullToPrazno(cboProcedura.EditValue))
        SetHourGlass(False)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
