' Builds a printable work order: the constructor fetches the order's rows from the
' CloudServisiVozila service and binds them to the report's dataset, then loads a header logo from
' the user's Documents folder. Data flows from the service into a detached table, the partner
' descriptions are flattened to one line, and the table replaces every table in DS_VozilaReport1.
' The warehouse ID used for the logo file name depends on VS and on the values held by the
' warehouse variables after the service call. If the service call fails, the exception text is
' shown in lblKorisnik and the logo and band steps are skipped.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports System.IO
Imports System.ServiceModel

Partial Public Class VozilaRadniNalogReportT
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents DS_VozilaReport1 As DS_VozilaReport
    Friend WithEvents PBTop As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblKorisnik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel151 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel152 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel144 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel145 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel146 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel143 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel141 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel142 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel140 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel139 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel138 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel137 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel136 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel135 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel158 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel157 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel156 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel155 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel154 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel153 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel159 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel160 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' ZagID and the optional flag are forwarded to the service; VS = 2 chooses the destination
    ''' warehouse for the logo, and a flag of -1 hides the detail band.
    ''' </summary>
    Public Sub New(ByVal ZagID As Integer, ByVal VS As Short, Optional ByVal Izdatnica_Nula_RN_MinusJedan_Prijemni As Short = 0)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Dim MasterDataTable As New DataTable

        Dim Client As New CloudServisiVozila.CloudServisiVozilaClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint is replaced before any call, so requests go to the address returned for
        ' "CloudServisiVozila".
        Client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Dim SkladID As Integer = 0
        Dim SkladID_Dest As Integer = 0
        Dim SkladBrojac As Integer = 0
        Dim SkladID_Negative As Integer = 0

        Try
            ' Copy detaches the first table from the returned DataSet, since a DataTable can
            ' belong to only one DataSet; the three warehouse variables all start at zero.
            MasterDataTable = Client.Report_RadniNalog(gFirmaGUID, ZagID, Izdatnica_Nula_RN_MinusJedan_Prijemni, gLanguage, gServisiVozilaObjekatID, SkladID, SkladID_Dest, SkladBrojac).Tables(0).Copy
            Client.Close()
        Catch ex As Exception
            lblKorisnik.Text = ex.ToString
            ' Abort is used on failure because a faulted channel may throw on Close.
            Client.Abort()
            Return
        End Try

        Select Case gK
            Case 1
            Case 2
            Case 3
        End Select

        For i As Integer = 0 To MasterDataTable.Rows.Count - 1
            ' Only CR+LF pairs are replaced, so "A" CR LF "B" becomes "A B"; a lone LF stays.
            MasterDataTable.Rows(i).Item("PARTNEROPIS") = NullToPrazno(MasterDataTable.Rows(i).Item("PARTNEROPIS")).Replace(Chr(13) & Chr(10), " ")
        Next

        ' The report's bindings look up the data under this table name.
        MasterDataTable.TableName = "DT_RadniNalog"

        DS_VozilaReport1.Tables.Clear()
        ' A second copy is added because the local table is disposed on the next line.
        DS_VozilaReport1.Tables.Add(MasterDataTable.Copy)
        MasterDataTable.Dispose()

        ' For example, VS = 2 with SkladID_Dest = 5 gives 5; any other VS uses SkladID.
        If VS = 2 Then SkladID_Negative = SkladID_Dest Else SkladID_Negative = SkladID

        ' CShort throws for IDs above 32767.
        Dim curSkl As New classSklad(CShort(SkladID_Negative))

        'Here I have to load the logo

        Dim ms As New MemoryStream()
        Dim FilePath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        ' The separator is appended once so the file names below join into a valid path.
        If Not FilePath.EndsWith(IO.Path.DirectorySeparatorChar) Then
            FilePath &= IO.Path.DirectorySeparatorChar
        End If

        Try
            If curSkl.SKH_InUse Then
                ' The name is the first 10 characters of gFirmaGUID, "_H_", the warehouse ID and
                ' "_HQ", e.g. warehouse 5 gives prefix_H_5_HQ plus the firm's image extension;
                ' only this high-quality file is stretched.
                If File.Exists(FilePath & gFirmaGUID.Substring(0, 10) & "_H_" & CStr(SkladID_Negative) & "_HQ" & GetFirma().ImageExtenzija) Then
                    PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
                    ms = New MemoryStream(File.ReadAllBytes(FilePath & gFirmaGUID.Substring(0, 10) & "_H_" & CStr(SkladID_Negative) & "_HQ" & GetFirma().ImageExtenzija))
                    ms.Position = 0
                ElseIf File.Exists(FilePath & gFirmaGUID.Substring(0, 10) & "_H_" & CStr(SkladID_Negative) & GetFirma().ImageExtenzija) Then
                    ms = New MemoryStream(File.ReadAllBytes(FilePath & gFirmaGUID.Substring(0, 10) & "_H_" & CStr(SkladID_Negative) & GetFirma().ImageExtenzija))
                    ms.Position = 0
                End If
            Else
                ' Without a warehouse header in use, one firm-wide file ending in "_H" is tried.
                If File.Exists(FilePath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija) Then
                    ms = New MemoryStream(File.ReadAllBytes(FilePath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija))
                    ms.Position = 0
                End If
            End If

            ' The stream stays empty when no file matched, leaving PBTop unchanged; any error,
            ' including a GUID shorter than 10 characters, is swallowed and leaves no logo.
            If ms.Length > 0 Then PBTop.Image = Image.FromStream(ms)

        Catch

        End Try

        ' A flag of -1 hides the detail band.
        If Izdatnica_Nula_RN_MinusJedan_Prijemni = -1 Then
            Me.Detail.Visible = False
        End If

    End Sub

End Class
