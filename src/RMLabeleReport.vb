' Builds a price-label report from rows returned by the CloudRM service. The rows are fetched
' either for a document id or for a caller-supplied table of items. The constructor sets up the
' client, fetches the data, and may swap the two price columns. Items the service did not return
' are added from the cached shelf prices, and rows are repeated so that one label prints per
' package or per unit. The result is bound to the report's RmIzvjestaji1 dataset. Any service
' error stops the constructor before the data is bound.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport

    ''' <summary>
    ''' Everything runs in the constructor, in a fixed order. The price swap must come before the
    ''' missing items are added, because added rows get their prices already in swapped order. Rows
    ''' must be duplicated before the final copy into RmIzvjestaji1.
    ''' </summary>
    Sub New(RMZ_ID As Integer, VS As Byte, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the designer. 
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call. 
        Dim Ds As New DataSet("Izvjestaji1")
        Dim cc As New CloudRM.CloudRMClient
        Dim strError As String = String.Empty

        ' The client logs in with the global auto-login credentials, and its endpoint address is
        ' looked up by the service name "CloudRM".
        cc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cc.ClientCredentials.UserName.Password = gAutoLoginPassword
        cc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' With no item table, the rows come from the document RMZ_ID. Whatever EncryptString
        ' leaves in ts is placed before the encrypted sort text, and the combined string is sent.
        If DT Is Nothing Then
            Try
                Dim st, ts As String
                st = ""
                ts = ""
                st = EncryptString(Sort, ts)
                st = ts + st

                Ds = cc.PrintReports(gFirmaGUID, RMZ_ID, st, strError)
                cc.Close()

                ' When the service reports an error, a warning is shown and the constructor
                ' returns, so no data is bound to the report.
                If Not String.IsNullOrEmpty(strError) Then WarningMessage(strError) : Exit Sub
            Catch ex As Exception
                ' Abort is used rather than Close because a WCF channel that faulted during the
                ' call cannot be closed cleanly.
                cc.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                ' The caller's table is copied before it is renamed and added to DS1. This leaves
                ' the original unchanged, and a DataTable can belong to only one DataSet.
                Dim DS1 As New DataSet("DS")
                Dim DT1 As New DataTable
                DT1 = DT.Copy()
                DT1.TableName = "DT"
                DS1.Tables.Add(DT1)
                Ds = cc.PrintReports_Labele(gFirmaGUID, DS1, Sklad, VS, strError)
                cc.Close()
                DS1.Dispose()
                If Not String.IsNullOrEmpty(strError) Then WarningMessage(strError) : Exit Sub
            Catch ex As Exception
                cc.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim i As Integer
        ' For VS 2, only the VPC format changes. Otherwise, unless KaoMPC is set, RMS_VPC and
        ' RMS_MPC are swapped in every row and the captions follow. For example, a row with VPC 10
        ' and MPC 12.3 ends with RMS_VPC 12.3 and RMS_MPC 10.
        Select Case VS
            Case 2 'valuta
                DirectCast(fldVPC, XRLabel).DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                If KaoMPC Then
                Else
                    Dim tmp As Decimal = 0
                    Dim s1, s2 As String
                    s1 = lblMPC.Text
                    s2 = lblVPC.Text
                    For i = 0 To Ds.Tables(0).Rows.Count - 1
                        tmp = CDec(Ds.Tables(0).Rows(i).Item("RMS_VPC"))
                        Ds.Tables(0).Rows(i).Item("RMS_VPC") = Ds.Tables(0).Rows(i).Item("RMS_MPC")
                        Ds.Tables(0).Rows(i).Item("RMS_MPC") = tmp

                        lblVPC.Text = s1
                        lblMPC.Text = s2
                    Next
                    ' Marks the swapped values as unchanged so the table carries no pending edits.
                    Ds.AcceptChanges()
                    DirectCast(fldVPC, XRLabel).DataBindings(0).FormatString = "{0:n2}"
                    DirectCast(fldMPC, XRLabel).DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        If Not DT Is Nothing Then
            Dim bPostoji As Boolean = False
            Dim argValues(1) As Object
            Dim foundRowSC As DataRow
            Dim novired As DataRow
            ' Each supplied item with no returned row matching its code is added from the cached
            ' shelf prices, with a pack size of 1 and blank document fields.
            For i = 0 To DT.Rows.Count - 1
                bPostoji = False
                For j As Integer = 0 To Ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = Ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        bPostoji = True
                        Exit For
                    End If
                Next
                If bPostoji = False Then
                    argValues(0) = Sklad
                    argValues(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find takes the key values in order (warehouse, then code), so the cached
                    ' table's primary key must have exactly those two columns in that order.
                    foundRowSC = classCjenovnik.cacheSkladCijene.Rows.Find(argValues)
                    If Not foundRowSC Is Nothing Then
                        novired = Ds.Tables(0).NewRow
                        novired("RMS_SIFRA") = foundRowSC("SKC_SIFRA")
                        novired("RMZ_DOK") = " "
                        novired("ART_NAZIV") = foundRowSC("ART_NAZIV")
                        novired("RMZ_TKM") = " "
                        novired("RMS_UNESENIBARKOD") = " "
                        novired("ART_PAKOVANJE") = 1
                        novired("ART_JM") = foundRowSC("ART_JM")
                        ' Rows added here come after the swap loop, so their prices are placed
                        ' directly in the order the swap produced: the SKC_CIJENASA price goes to
                        ' RMS_VPC exactly when the swap ran.
                        novired("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, foundRowSC("SKC_CIJENASA"), foundRowSC("SKC_CIJENABEZ"))
                        novired("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, foundRowSC("SKC_CIJENABEZ"), foundRowSC("SKC_CIJENASA"))
                        Ds.Tables(0).Rows.Add(novired)
                    End If
                End If
            Next
        End If

        'pripremi visestruke redove za paketicme
        If isPaketi Then
            Dim i1, i2 As Integer
            ' VB evaluates the For bound once, so copies appended by ImportRow are not revisited
            ' here. A zero pack size is set to 1 first to avoid dividing by zero. Example: entry
            ' 12, pack 4 gives 12/4 = 3 labels (2 copies). The quotient is rounded up, so 10/4 = 2.5
            ' gives 3 labels.
            For i1 = 0 To Ds.Tables(0).Rows.Count - 1
                If (NullToNula(Ds.Tables(0).Rows(i1).Item("RMS_ULAZ")) + NullToNula(Ds.Tables(0).Rows(i1).Item("RMS_IZLAZ"))) <> 0D Then
                    If Ds.Tables(0).Rows(i1).Item("ART_PAKOVANJE") = 0D Then
                        Ds.Tables(0).Rows(i1).Item("ART_PAKOVANJE") = 1
                    End If
                    ' The loop starts at 2 because the existing row is the first label, so only
                    ' the remaining labels are added as copies.
                    For i2 = 2 To CInt(Math.Ceiling((CInt(Ds.Tables(0).Rows(i1).Item("RMS_ULAZ") + Ds.Tables(0).Rows(i1).Item("RMS_IZLAZ"))) / Ds.Tables(0).Rows(i1).Item("ART_PAKOVANJE")))
                        Ds.Tables(0).ImportRow(Ds.Tables(0).Rows(i1))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                ' For VD 72, the number of labels comes from RMS_ZAVISNI_NIV. A value of 3 adds 2
                ' copies, and 0 or less adds none.
                If VD = 72 Then
                    For i = 0 To Ds.Tables(0).Rows.Count - 1        ' napravi duple redove za kolicinske
                        If CInt(Ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For i2 = 2 To CInt(Ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                                Ds.Tables(0).ImportRow(Ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Else
                    For i = 0 To Ds.Tables(0).Rows.Count - 1        ' napravi duple redove za kolicinske
                        ' Otherwise, each row prints ULAZ plus IZLAZ labels. An entry of 5 adds 4
                        ' copies, and a sum below 2 adds nothing.
                        If (Ds.Tables(0).Rows(i).Item("RMS_ULAZ") + Ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                            For i2 = 2 To CInt(Ds.Tables(0).Rows(i).Item("RMS_ULAZ") + Ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                                Ds.Tables(0).ImportRow(Ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                End If
            Else
                ' With supplied items, each returned row is repeated KOL times for every DT row
                ' with the same code. A code listed twice in DT therefore adds copies for both
                ' entries. The outer bound is fixed when the loop starts, so appended copies are
                ' not repeated again.
                For i = 0 To Ds.Tables(0).Rows.Count - 1        ' napravi duple redove za kolicinske
                    For i1 = 0 To DT.Rows.Count - 1
                        If Ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(i1)("SKC_SIFRA") Then
                            For i2 = 2 To DT.Rows(i1)("KOL")
                                Ds.Tables(0).ImportRow(Ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        Ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' A copy is bound because Ds is disposed next, and a table cannot belong to two datasets.
        ' Only the table named RobnoTablica reaches the report.
        RmIzvjestaji1.Tables.Add(Ds.Tables("RobnoTablica").Copy)
        Ds.Dispose()

        ' The currency caption comes from the firm's domestic currency, and pack sizes are shown
        ' without decimals.
        DirectCast(lblKM, XRLabel).Text = GetFirma().DomVal
        DirectCast(fldPakovanje, XRLabel).DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta clears the borders on the listed labels and fields so they print without frame
        ' lines.
        If BezCrta Then
            DirectCast(XrLabel1, XRLabel).Borders = 0
            DirectCast(XrLabel2, XRLabel).Borders = 0
            DirectCast(XrLabel3, XRLabel).Borders = 0
            DirectCast(XrLabel6, XRLabel).Borders = 0
            DirectCast(lblTKM, XRLabel).Borders = 0
            DirectCast(lblKM, XRLabel).Borders = 0
            DirectCast(fldMPC, XRLabel).Borders = 0
            DirectCast(fldPakovanje, XRLabel).Borders = 0
            DirectCast(fldVPC, XRLabel).Borders = 0
        End If

    End Sub

End Class
