''' <summary>
''' The header of a payroll calculation (PLZ_*): loaded by id through SolreRel, with the list of
''' calculations, the month list and the e-mail report of a calculation, as classPlateSTA does for
''' the payroll lines. A property maps to the column named after its "Pnn" prefix
''' (P02PLZ_MJESEC to PLZ_MJESEC).
''' </summary>
Public Class classPlateZAG
    Implements IDisposable

    Public Property P01PLZ_ID As Integer
    Public Property P02PLZ_MJESEC As Short
    Public Property P03PLZ_GODINA As Short
    Public Property P04PLZ_DIO As Decimal
    Public Property P05PLZ_FOND As Decimal
    Public Property P06PLZ_OSNOV As Decimal
    Public Property P07PLZ_ZDRR_POSTO As Decimal
    Public Property P08PLZ_ZDRF_POSTO As Decimal
    Public Property P09PLZ_PIOR_POSTO As Decimal
    Public Property P10PLZ_PIOF_POSTO As Decimal
    Public Property P11PLZ_NEZR_POSTO As Decimal
    Public Property P12PLZ_NEZF_POSTO As Decimal
    Public Property P13PLZ_POREZ_POSTO As Decimal
    Public Property P14PLZ_POREZN_POSTO As Decimal
    Public Property P15PLZ_POREZV_POSTO As Decimal
    Public Property P16PLZ_LICNI_ODBITAK As Decimal
    Public Property P17PLZ_ENTITET As Short
    Public Property P19PLZ_DATUMISPLATE As Date
    Public Property P20PLZ_VrstaIsplate As Short
    ' Shown by ObracunPlataForm beside the rates above; their names lack the column's leading P
    ' (P18LZ_DJER_POSTO is PLZ_DJER_POSTO), and the second communal amount is PLZ_KOM_IZNOS2.
    Public Property P18LZ_DJER_POSTO As Decimal
    Public Property P29LZ_INVAL_IZNOS As Decimal
    Public Property P30LZ_KOM_IZNOS As Decimal
    Public Property P31LZ_KOM_IZNOS As Decimal
    Public Property P32LZ_DOBIT As Decimal
    Public Property P33LZ_TURISTICKE As Decimal
    Public Property P34LZ_SUME As Decimal

    Public Sub New()
    End Sub

    ''' <summary>Loads the calculation's header; failures are reported and leave the defaults.</summary>
    Public Sub New(ByVal ZagID As Integer)
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim xMessage As String = String.Empty
        Try
            Dim xDS As DataSet = CPC.LoadZag(gFirmaGUID, ZagID, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
            ElseIf xDS IsNot Nothing AndAlso xDS.Tables.Count > 0 AndAlso xDS.Tables(0).Rows.Count > 0 Then
                Dim r As DataRow = xDS.Tables(0).Rows(0)
                For Each p As System.Reflection.PropertyInfo In Me.GetType().GetProperties()
                    Dim kolona As String = p.Name.Substring(3)
                    If kolona.StartsWith("LZ_") Then kolona = "P" & kolona
                    If p.Name = "P31LZ_KOM_IZNOS" Then kolona = "PLZ_KOM_IZNOS2"
                    If Not r.Table.Columns.Contains(kolona) OrElse IsDBNull(r(kolona)) Then Continue For
                    p.SetValue(Me, Convert.ChangeType(r(kolona), p.PropertyType), Nothing)
                Next
            End If
        Catch wex As System.Net.WebException
            CPC.Abort()
            GlobalServiceMessage("classPlateZAG-LoadZag", wex.ToString)
        Catch ex As Exception
            CPC.Abort()
            WarningMessage(xMessage & " " & ex.ToString)
        End Try
    End Sub

    ''' <summary>The months as ID (801 to 812, the month's value the payroll screens and reports take less 800) and Tip (the month's name, LR 801 to 812).</summary>
    Friend Shared Function GetMjeseci() As DataTable
        Dim dt As New DataTable("Mjeseci")
        dt.Columns.Add("ID", GetType(Short))
        dt.Columns.Add("Tip", GetType(String))
        For m As Short = 1 To 12
            dt.Rows.Add(800 + m, LR(800 + m, -1))
        Next
        Return dt
    End Function

    ''' <summary>The payroll calculations (Filter as the service takes it), table 0 of its answer.</summary>
    Friend Shared Function PopulateGridZag(ByVal Filter As Short) As DataTable
        Dim xDT As New DataTable
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim xMessage As String = String.Empty
        Try
            xDT = CPC.PopulateGridZag(gFirmaGUID, Filter, xMessage).Tables(0)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then WarningMessage(xMessage)
        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classPlateZAG-PopulateGridZag", ex.ToString)
        End Try
        Return xDT
    End Function

    ''' <summary>
    ''' The e-mails sent and not sent for a calculation (or month key) as text, one row per line,
    ''' for the note-pad report.
    ''' </summary>
    Friend Shared Function ListaPoslanihEmailova(ByVal ZagID As Integer) As String
        Dim sb As New Text.StringBuilder
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            Dim ds As DataSet = CPC.Place_ListaPoslanihNeposlanihEmailovia(gFirmaGUID, ZagID)
            CPC.Close()
            If ds IsNot Nothing Then
                For Each t As DataTable In ds.Tables
                    For Each r As DataRow In t.Rows
                        sb.AppendLine(String.Join(" - ", r.ItemArray.Select(Function(v) NullToPrazno(v))))
                    Next
                Next
            End If
        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classPlateZAG-ListaPoslanihEmailova", ex.ToString)
        End Try
        Return sb.ToString
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
