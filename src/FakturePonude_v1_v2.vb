' Shows a caller-supplied DataTable in a grid with one of two column layouts, and lets the user
' export it to Excel, print it with a custom header and footer, and save or discard the layout.
' The constructor restores the saved grid layout and window geometry before Load runs. Load then
' localises the captions, hides columns when ver is 1, binds myDT and fills the options lookup.
' Load reads ver and myDT, so both must be set before the form is shown.
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports LineWin.classUserSettings

Public Class FakturePonude_v1_v2
    
    ''' <summary>
    ''' A value of 1 hides the four last-price comparison columns. The value also goes into the
    ''' export file name.
    ''' </summary>
    Friend ver As Short
    ''' <summary>
    ''' Load binds this table to the grid as it is; this class never fills it.
    ''' </summary>
    Friend myDT As DataTable
    ''' <summary>
    ''' Kept True during Load so that setting up the options lookup cannot trigger a save or delete.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' One layout file in the Windows user's Documents folder, shared by both ver layouts.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_FaktExport_v1_v2.xml"

    Private Sub FakturePonude_v1_v2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        GCC.DataSource = myDT
        PopulateComboOpcije()

        isLoading = False
    End Sub


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub


    Private Sub Resursi()
        btnIzlaz.Text = LR(56, -1)
        btnPrint.Text = LR(160, -1)
        ' Runs after any restored layout, so these columns stay hidden in version 1 even if a
        ' saved layout shows them.
        If ver = 1 Then
            colVPCZadnja.Visible = False
            colVPCZadnja.VisibleIndex = -1
            colPOPUSTZadnji.Visible = False
            colPOPUSTZadnji.VisibleIndex = -1
            colVPCNETOZadnja.Visible = False
            colVPCNETOZadnja.VisibleIndex = -1
            colRazlikaVPC.Visible = False
            colRazlikaVPC.VisibleIndex = -1
        End If


        colRMS_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_JM.Caption = LR(338, -1)
        colAGP_NAZIV.Caption = LR(186, -1)
        colProizvodjac.Caption = LR(344, -1)
        colART_MARKA.Caption = LR(436, -1)
        colART_RANG.Caption = LR(437, -1)
        colART_BREND.Caption = LR(137, -1)
        colRMS_VPC.Caption = LR(1215, -1)
        colRMS_MPC.Caption = LR(1216, -1)
        colRMS_POPUSTPOS.Caption = LR(1077, -1) & " %"
        colSKC_CIJENABEZ.Caption = LR(1215, -1) & " (" & LR(824, -1).ToLower() & ")"
        colSKC_CIJENASA.Caption = LR(1216, -1) & " (" & LR(824, -1).ToLower() & ")"
        colDATDOK_NABAVA.Caption = LR(405, -1)
        colDATDOK.Caption = LR(939, -1)
        colSTANJE.Caption = LR(921, -1)
        colART_DATUMPRIJAVE.Caption = LR(2257, -1)

        ' These assignments overwrite the captions set a few lines above, so the price columns end
        ' up with the "(Fakt)" suffix.
        colRMS_VPC.Caption = LR(1215, -1) & " (Fakt)"
        colRMS_MPC.Caption = LR(1216, -1) & " (Fakt)"
        colVPCZadnja.Caption = LR(1215, -1) & " (Zadnja)"
        colVPCNETOZadnja.Caption = LR(1215, -1) & " (Neto zadnja)"
        colPOPUSTZadnji.Caption = LR(1077, -1) & " (Zadnja)"
        colDATDOK.Caption = LR(939, -1)
        colRazlikaVPC.Caption = "Razlika VPC % "
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' For example, ver 2 gives "Ponuda_v2".
        Dim FName As String = "Ponuda_v" & CInt(ver)
        Export_GV_Excel(gView, FName, False)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim Header As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim SubHead As String = Me.Text
        Dim SubHead2 As String = ""
        Dim Footer As String = My.Application.Info.Copyright
        Dim PageInfo As String = "[Page # of Pages #]"
        Dim UserInfo As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "


        ' This recomputes UserInfo; when DatumNaDokumentima is set, the current date and time are
        ' appended.
        If GetFirma.DatumNaDokumentima Then
            UserInfo = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            UserInfo = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim ph As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Both areas are cleared first so that repeated prints do not pile up entries; the three
        ' strings then fill the left, centre and right sections.
        ph.Header.Content.Clear()
        ph.Footer.Content.Clear()

        ph.Header.Content.AddRange(New String() {Header, SubHead, SubHead2})
        ph.Footer.Content.AddRange(New String() {Footer, PageInfo, UserInfo})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Builds a two-entry command list: ID 0 saves the settings and ID 1 deletes them, as handled
    ''' in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim newRow As DataRow = dt.NewRow()
        newRow("ID") = 0
        newRow("Naziv") = LR(61, -1)
        dt.Rows.Add(newRow)

        newRow = dt.NewRow()
        newRow("ID") = 1
        newRow("Naziv") = LR(62, -1)
        dt.Rows.Add(newRow)


        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"


        ' Only the Naziv column is shown in the drop-down.
        Dim col As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col)

    End Sub


    ''' <summary>
    ''' Works as a command menu: picking an entry runs it, then the value is reset to Nothing. That
    ''' reset raises this event again, but it exits at the Nothing check.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If Not isLoading Then
            Dim opcija = cboOpcije.EditValue
            If opcija Is Nothing Then Exit Sub
            Select Case opcija.ToString()
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
            End Select
            cboOpcije.EditValue = Nothing
        End If
    End Sub
    Private Sub LoadUserSettings()
        ' Window size and position are restored only when the layout file exists, so deleting the
        ' file also stops them being applied.
        If File.Exists(putDoXML) Then
            GCC.ForceInitialize()
            gView.RestoreLayoutFromXml(putDoXML)

            ' Settings are keyed as "UserID|FormName|Setting". Any lookup or conversion error is
            ' swallowed, leaving the designer defaults in place.
            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Location").Value2)
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Writes the grid layout to the XML file, then saves three per-user window settings.
        gView.SaveLayoutToXml(putDoXML)
        Dim Settings As New classUserSettings(GetUser.UserID, Me.Name.ToString())

        Settings.SettingName = "Size"
        Settings.Value1 = Me.ClientSize.Width
        Settings.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(Settings, GetUser.UserID & "|" & Me.Name.ToString() & "|Size")

        Settings = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        Settings.SettingName = "Location"
        Settings.Value1 = Me.Location.X
        Settings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(Settings, GetUser.UserID & "|" & Me.Name.ToString() & "|Location")

        Settings = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        Settings.SettingName = "StartUp"
        ' 0 is FormStartPosition.Manual, which makes the saved Location take effect on the next
        ' load.
        Settings.Value1 = 0
        Settings.Value2 = 0
        GetUser.UserSettings.Save(Settings, GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp")

    End Sub

    ''' <summary>
    ''' Only the layout file is removed; the stored size and location remain but are ignored while
    ''' the file is absent. Closing the form means the next instance opens with the designer layout.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

End Class
