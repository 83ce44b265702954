' Sets the expiry date of one document line (myID). It shows the document, its date and the in and
' out quantities, and lists the item's existing expiry dates in warehouse mySklad. The caller
' fills the fields before showing the form. Double-clicking a listed date copies it into the date
' editor. Saving sends the editor's date as a short-date string, or "" when it is empty, through
' ROK_Update. On success that string and myID go back through SetRokCallBack and the form closes.
Imports System.ServiceModel

''' <summary>
''' Rok trajanja jedne stavke (myID) dokumenta myDok: rokovi artikla mySifra na skladistu mySklad
''' (ROK_PopulateROKSingle) se mogu izabrati dvoklikom, Snimi upisuje rok (ROK_Update) i javlja ga
''' pozivaocu kroz SetRokCallBack.
''' </summary>
Public Class KnjigaRokovaSingle
    Friend myID As Integer
    Friend myZagID As Integer
    Friend myVD As Short
    Friend mySifra As String = ""
    Friend mySerBr As String = ""
    Friend mySklad As Short
    Friend myDok As String = ""
    Friend myDatDok As Date
    Friend MyUlaz As Decimal
    Friend MyIzlaz As Decimal
    Friend MyROK As String = ""
    Friend myTip As String = ""
    ''' <summary>
    ''' Called only after a successful save, with myID and the saved string; when it is Nothing,
    ''' nobody is notified.
    ''' </summary>
    Friend SetRokCallBack As RokSingleDelegat

    Private Sub KnjigaRokovaSingle_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        lblTip.Text = myTip
        lblKolicine.Text = String.Format("{0}  {1}   Ulaz: {2}   Izlaz: {3}", myDok, FormatDateTime(myDatDok, DateFormat.ShortDate), FMDec(MyUlaz), FMDec(MyIzlaz))
        ' If MyROK is not a valid date, the editor starts empty, and saving then sends "".
        If IsDate(MyROK) Then dtRok.DateTime = CDate(MyROK) Else dtRok.EditValue = Nothing
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Each call builds a new client with the auto-login credentials and the CloudAlati address.
    ''' </summary>
    Private Function Klijent() As CloudAlati.CloudAlatiClient
        Dim ws As New CloudAlati.CloudAlatiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Return ws
    End Function

    ''' <summary>Rokovi artikla na skladistu; tip 0 za ulaznu, 1 za izlaznu stavku.</summary>
    Friend Sub PopulateGrid()
        Try
            Dim ws As CloudAlati.CloudAlatiClient = Klijent()
            ' Type 0 whenever MyUlaz is nonzero, else 1. For example, Ulaz 5 gives 0; Ulaz 0 with
            ' Izlaz 3 gives 1; both zero also gives 1.
            Dim ds As DataSet = ws.ROK_PopulateROKSingle(gFirmaGUID, mySifra, mySklad, CShort(If(MyUlaz <> 0, 0, 1)))
            ws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then gcRokovi.DataSource = ds.Tables(0)
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("ROK_PopulateROKSingle", ex.ToString)
        End Try
    End Sub

    ''' <summary>Dvoklik na rok u listi ga prenosi u polje roka (prva kolona s datumom).</summary>
    Private Sub gcRokovi_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles gcRokovi.DoubleClick
        Dim dr As DataRow = gvRokovi.GetFocusedDataRow()
        If dr Is Nothing Then Exit Sub
        For Each col As DataColumn In dr.Table.Columns
            ' The first Date-typed column with a value wins, so when there are several, the column
            ' order decides.
            If col.DataType Is GetType(Date) AndAlso Not IsDBNull(dr(col)) Then
                dtRok.DateTime = CDate(dr(col))
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Upisuje rok stavke; vraca poruku servisa ("" kad je upisano).</summary>
    Friend Function Snimi(ByVal rok As String) As String
        ' Snimi catches nothing, so service errors reach btnSnimi_Click, which reports them and
        ' keeps the form open.
        Dim ws As CloudAlati.CloudAlatiClient = Klijent()
        Dim sMess As String = ws.ROK_Update(gFirmaGUID, myID, rok)
        ws.Close()
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimi.Click
        ' The date is written in the short-date format of the current culture.
        Dim rok As String = If(dtRok.EditValue Is Nothing, "", FormatDateTime(dtRok.DateTime, DateFormat.ShortDate))
        Dim sMess As String
        Try
            sMess = Snimi(rok)
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("ROK_Update", ex.ToString)
            Exit Sub
        End Try
        ' A message from the service is shown and the form stays open without calling back.
        If sMess <> "" Then
            WarningMessage(sMess)
            Exit Sub
        End If
        If SetRokCallBack IsNot Nothing Then SetRokCallBack.Invoke(myID, rok)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
