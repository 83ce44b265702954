' Keeps per-user grid layouts and window geometry for the CRM form, and handles the context-menu
' commands of the partner grid and the task grid. Most partner commands read the focused partner's
' code from colP_SIFRA and hand it to another MDI child form, a report preview or an e-mailed
' account card. Task commands open a CRMSingle or CRMSingle2 editor and pass it _TaskCallBack,
' which copies the saved task back into the grid's DataTable and then calls ProcessImages to
' refill the cotDocFlag column. Layout loading, saving and deleting all share the four putDoXML
' paths, and the first of them acts as the marker for the whole set.
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class CRMForm

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Restores the four grid layouts and then the form geometry, but only when the first layout
    ''' file exists. SaveUserSettings writes all four files together, so that one file stands for
    ''' the whole set, and without it the designer defaults stay.
    ''' </summary>
    Private Sub LoadUserSettings()

        If System.IO.File.Exists(putDoXML1) Then

            ' ForceInitialize makes each grid build its views and columns first, so the restored
            ' layout has columns to apply to.
            GCPartneri.ForceInitialize()
            GVPartneri.RestoreLayoutFromXml(putDoXML1)
            GCJournal.ForceInitialize()
            GVJournal.RestoreLayoutFromXml(putDoXML2)
            GCKontakti.ForceInitialize()
            GVKontakti.RestoreLayoutFromXml(putDoXML3)
            GCTasks.ForceInitialize()
            GVTasks.RestoreLayoutFromXml(putDoXML4)

            Try
                ' Every key has the form UserID|FormName|SettingName, so a form named CRMForm
                ' reads "<UserID>|CRMForm|StartUp". These reads share one Try, so a missing key or
                ' a failed conversion skips every later step. For example, with no StartUp record,
                ' size, location and splitter are not restored either.
                Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|StartUp").Value1, Integer)

                ' Size is read from the pair saved by SaveUserSettings: Value1 holds the client
                ' width and Value2 the client height.
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value1), _
                                                       CInt(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value2))

                ' Location only takes effect because StartPosition was set just above. The saved
                ' value 0 casts to FormStartPosition.Manual, which makes the form use this point.
                Me.Location = New Point(CInt(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value1), _
                                        CInt(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value2))

                ' Restores the divider of the split container between the form's panels, taken
                ' from Value1 of its record.
                SCC.SplitterPosition = CType(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|SplitterPosition").Value1, Integer)
            Catch

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the four grid layouts to their XML paths and then four classUserSettings records:
    ''' Size, Location, StartUp and SplitterPosition. Each record gets its own new object, and each
    ''' is saved under the same key that LoadUserSettings later reads.
    ''' </summary>
    Private Sub SaveUserSettings()

        GVPartneri.SaveLayoutToXml(putDoXML1)
        GVJournal.SaveLayoutToXml(putDoXML2)
        GVKontakti.SaveLayoutToXml(putDoXML3)
        GVTasks.SaveLayoutToXml(putDoXML4)
        Dim uSettings As classUserSettings
        '-------  Form Size
        uSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        ' The SettingName set here matches the last part of the key passed to Save.
        uSettings.SettingName = "Size"
        uSettings.Value1 = Me.ClientSize.Width
        uSettings.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(uSettings, GetUser.UserID + "|" + Me.Name.ToString + "|Size")
        '-------  Form Location
        uSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uSettings.SettingName = "Location"
        uSettings.Value1 = Me.Location.X
        uSettings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(uSettings, GetUser.UserID + "|" + Me.Name.ToString + "|Location")
        '-------  Form startup
        uSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uSettings.SettingName = "StartUp"
        ' The value 0 is cast back to FormStartPosition in LoadUserSettings, and 0 is
        ' FormStartPosition.Manual, so the saved Location is honoured on the next open.
        uSettings.Value1 = 0 ' Windows Default Location
        uSettings.Value2 = 0
        GetUser.UserSettings.Save(uSettings, GetUser.UserID + "|" + Me.Name.ToString + "|StartUp")

        '-------  Splitter Container Size
        uSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString) With {.SettingName = "SplitterPosition",
                                                                                  .Value1 = Me.SCC.SplitterPosition,
                                                                                  .Value2 = 0}
        ' Only Value1 carries data for the splitter. Value2 is stored as 0 so the record has the
        ' same two-value shape as the others.
        GetUser.UserSettings.Save(uSettings, GetUser.UserID + "|" + Me.Name.ToString + "|SplitterPosition")
    End Sub

    ''' <summary>
    ''' Removes the four layout files and closes the form, but only when the first file exists;
    ''' otherwise the method does nothing. The geometry records stay in UserSettings. They are still
    ''' ignored on the next open, because LoadUserSettings is gated by the first layout file.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML1) Then
            File.Delete(putDoXML1)
            File.Delete(putDoXML2)
            File.Delete(putDoXML3)
            File.Delete(putDoXML4)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Walks row handles 0 through RowCount - 1 of the task view. For each row it turns the type
    ''' name in cotTIPNAZIV into a type ID through classCRM.CRM_TipID and writes that ID into
    ''' cotDocFlag. Because the flag is derived and not loaded, this must run again whenever task
    ''' rows are added or changed.
    ''' </summary>
    Private Sub ProcessImages()

        Dim i As Integer

        For i = 0 To GVTasks.RowCount - 1
            GVTasks.SetRowCellValue(i, cotDocFlag, classCRM.CRM_TipID(CStr(GVTasks.GetRowCellValue(i, cotTIPNAZIV))))
        Next

    End Sub

    Private Sub ProcesBoje()

        Dim r As Integer

        r = NullToNula(GVPartneri.FocusedRowHandle)

    End Sub

#Region "Commands -> Partner"
    ''' <summary>
    ''' Opens the article info form filtered by the focused partner, with an empty article code so
    ''' that no single article is preselected. Nothing opens when no partner is focused.
    ''' </summary>
    Private Sub cm_Partneri_UlazDob_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_UlazDob.Click

        Dim ArtiklSifra As String = ""
        ArtiklSifra = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

        If ArtiklSifra <> "" Then
            SetHourGlass(True)
            Dim UlazDobForma As New RMArtikalInfoForm
            UlazDobForma.VrstaPoziva = VrstaPozivaEnum.Sifra
            UlazDobForma.prosljedjenaSifra = ""
            UlazDobForma.ProsljedjeniPartner = ArtiklSifra
            UlazDobForma.MdiParent = Me.MdiParent
            UlazDobForma.Show()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the supplier variant above, this opens the sales form even when no partner is
    ''' focused, passing an empty partner code and an empty article code.
    ''' </summary>
    Private Sub cm_Partneri_ProdKup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_ProdKup.Click
        Dim KupacSifra As String = ""


        KupacSifra = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

        SetHourGlass(True)
        Dim ProdKupForma As New RMProdajaArtiklaForm
        ProdKupForma.prosljedjeniPartner = KupacSifra
        ProdKupForma.prosljedjenaSifra = ""
        ProdKupForma.MdiParent = Me.MdiParent
        ProdKupForma.Show()
    End Sub

    ''' <summary>
    ''' Builds the partner's account card as a supplier ("Dobavljaci") and shows it in a ribbon
    ''' print preview. The card is not shown when the focused row has no partner code.
    ''' </summary>
    Private Sub cm_Partneri_Kartica_Dobavljaca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Kartica_Dobavljaca.Click
        Dim partnerSifra As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))
        Dim partnerNaziv As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_NAZIV))
        Dim Datum As Date
        Dim KKReport As XtraReport
        Dim PrintTool As ReportPrintTool

        ' The start date is the first day of the current year, made by joining the year with
        ' "-01-01" and parsing the result with CDate.
        Datum = CDate(Year(Now) & "-01-01")
        If partnerSifra <> "" Then
            ' Only the category string differs from the customer handler below; the trailing
            ' positional arguments are fixed values.
            KKReport = New KarticaReport("Dobavljaci", partnerSifra, Datum, partnerNaziv, GetFirma.DomVal, False, False, Date.MinValue, 0, False, False, False, 0)
            PrintTool = New ReportPrintTool(KKReport)
            PrintTool.ShowRibbonPreview()
            ' BringToFront runs after ShowRibbonPreview, once PreviewRibbonForm exists, so the
            ' preview appears above the MDI windows.
            PrintTool.PreviewRibbonForm.BringToFront()
        End If
    End Sub


    ''' <summary>
    ''' Same flow as the supplier card, with the category "Kupci".
    ''' </summary>
    Private Sub cm_Partneri_Kartica_Kupaca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Kartica_Kupaca.Click
        Dim partnerSifra As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))
        Dim partnerNaziv As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_NAZIV))
        Dim Datum As Date
        Dim KKReport As XtraReport
        Dim PrintTool As ReportPrintTool

        Datum = CDate(Year(Now) & "-01-01")
        If partnerSifra <> "" Then
            KKReport = New KarticaReport("Kupci", partnerSifra, Datum, partnerNaziv, GetFirma.DomVal, False, False, Date.MinValue, 0, False, False, False, 0)
            PrintTool = New ReportPrintTool(KKReport)
            PrintTool.ShowRibbonPreview()
            PrintTool.PreviewRibbonForm.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' E-mails the supplier account card of the focused partner to the partner's own address. If
    ''' the cached partner has no e-mail, a warning is shown instead.
    ''' </summary>
    Private Sub cm_Partneri_Email_Kartica_Dobavljaca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Email_Kartica_Dobavljaca.Click
        Dim partnerSifra As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))
        Dim partnerNaziv As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_NAZIV))
        Dim Datum As Date
        Dim DOBKUP As String

        Dim EMail As String = ""

        Datum = CDate(Year(Now) & "-01-01")
        If partnerSifra <> "" Then
            Dim DomVal As String = GetFirma.DomVal
            DOBKUP = "Dobavljaci"

            ' Rows.Find looks the partner up by primary key, so cachePartneri needs a primary key
            ' on the partner code.
            EMail = NullToPrazno(classPartneri.cachePartneri.Rows.Find(partnerSifra)!P_EMAIL)

            If Not String.IsNullOrEmpty(EMail) Then
                ' The positional report arguments travel to Slanje_Emaila_Reporta together with
                ' the report name "KarticaReport". This list holds eleven values, unlike the
                ' thirteen passed in the print handlers.
                Dim _ref As Object() = New Object() {DOBKUP, partnerSifra, Datum, partnerNaziv, DomVal, Nothing, 0, False, False, False, False}
                ' The attachment name joins the trimmed code and the name with spaces turned into
                ' underscores. For example, code "123" and name "Alfa Beta" give
                ' "Kartica_123_Alfa_Beta".
                Dim attName As String = String.Format("Kartica_{0}_{1}", partnerSifra.Trim(), partnerNaziv.Trim().Replace(" ", "_"))
                classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", _ref, attName, EMail, String.Format("{0} {1}", "Kartica Dobavljača", partnerNaziv), "Poštovani, u prilogu je kartica ", "", False)
            Else
                ' Shown when the partner record holds no e-mail address.
                WarningMessage(LR(1327, -1))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the supplier e-mail handler, with the category "Kupci" and the subject "Kartica
    ''' Kupca".
    ''' </summary>
    Private Sub cm_Partneri_Email_Kartica_Kupca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Email_Kartica_Kupca.Click
        Dim partnerSifra As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))
        Dim partnerNaziv As String = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_NAZIV))
        Dim Datum As Date
        Dim DOBKUP As String

        Dim EMail As String = ""

        Datum = CDate(Year(Now) & "-01-01")
        If partnerSifra <> "" Then
            Dim DomVal As String = GetFirma.DomVal
            DOBKUP = "Kupci"

            EMail = NullToPrazno(classPartneri.cachePartneri.Rows.Find(partnerSifra)!P_EMAIL)

            If Not String.IsNullOrEmpty(EMail) Then
                Dim _ref As Object() = New Object() {DOBKUP, partnerSifra, Datum, partnerNaziv, DomVal, Nothing, 0, False, False, False, False}
                Dim attName As String = String.Format("Kartica_{0}_{1}", partnerSifra.Trim(), partnerNaziv.Trim().Replace(" ", "_"))
                classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", _ref, attName, EMail, String.Format("{0} {1}", "Kartica Kupca", partnerNaziv), "Poštovani, u prilogu je kartica ", "", False)
            Else
                WarningMessage(LR(1327, -1))
            End If
        End If
    End Sub

    '----------------------------------------------------------------------
    '-------------- KLIK NA DUGME COLUMN CUSTOMIZATION --------------------
    '----------------------------------------------------------------------
    Private Sub cm_Partneri_Kolone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Kolone.Click

        ' The customization window's X is the grid width plus the form's left edge. Its Y is the
        ' form's top plus the grid's top plus 300 pixels.
        GVPartneri.ColumnsCustomization(New Point(GCPartneri.Width + Me.Left, Me.Top + GCPartneri.Top + 300))

    End Sub

    '----------------------------------------------------------------------
    '-------------- KLIK NA DUGME NOVI ------------------------------------
    '----------------------------------------------------------------------
    Private Sub cm_Partneri_Novi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Novi.Click

        MsgBox("Under Construction")

    End Sub

    '----------------------------------------------------------------------
    '-------------- KLIK NA DUGME IZMJENI ---------------------------------
    '----------------------------------------------------------------------
    Private Sub cm_Partneri_Izmjeni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Izmjeni.Click

        MsgBox("Under Construction")

    End Sub

    '----------------------------------------------------------------------
    '-------------- KLIK NA DUGME Printaj Listu ---------------------------
    '----------------------------------------------------------------------
    Private Sub cm_Partneri_Printaj_Listu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Partneri_Printaj_Listu.Click
        ' Prints the partner grid through PCL_Partneri with a three-part header and footer. v5 is
        ' the printing system's page-number placeholder, and v6 is the user's first name plus the
        ' first letter of the surname. For example, first name "A" and surname "Bcd" give "A B. ",
        ' with the current time added when DatumNaDokumentima is set.
        Dim v1, v2, v3, v4, v5 As String

        v1 = "lorneTra EDI - " + GetFirma.FirmaIme
        v2 = "CRM"
        v3 = ""
        v4 = My.Application.Info.Copyright
        v5 = "[Page # of Pages #]"
        Dim v6 As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "

        If GetFirma.DatumNaDokumentima = True Then
            v6 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            v6 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If

        ' The header and footer object belongs to the printable link and persists between prints.
        Dim header As PageHeaderFooter = TryCast(PCL_Partneri.PageHeaderFooter, PageHeaderFooter)

        v3 = LR(110, -1)
        ' Both collections are cleared before AddRange so repeated prints do not pile up extra
        ' entries. The three strings fill the left, centre and right areas.
        header.Header.Content.Clear()
        header.Footer.Content.Clear()
        header.Header.Content.AddRange(New String() {v1, v2, v3})
        header.Footer.Content.AddRange(New String() {v4, v5, v6})

        ' CreateDocument runs after the header is set, so the preview is built with the new texts.
        PCL_Partneri.CreateDocument()

        ' Shows the standard print preview form
        PCL_Partneri.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

#End Region

#Region "Tasks"

#Region "COMMANDS"

    ''' <summary>
    ''' Each task menu item passes a fixed number, 0 to 6, which _NoviTask casts straight to
    ''' CRMSingle.enTip.
    ''' </summary>
    Private Sub cm_Tasks_Korespodencija_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Korespodencija.Click
        _NoviTask(0)
    End Sub

    Private Sub cm_Tasks_Sastanci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Sastanci.Click
        _NoviTask(1)
    End Sub

    Private Sub cm_Tasks_Zadaci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Zadaci.Click
        _NoviTask(2)
    End Sub

    Private Sub cm_Tasks_Dokumenti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Dokumenti.Click
        _NoviTask(3)
    End Sub

    Private Sub cm_Tasks_Kampanje_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Kampanje.Click
        _NoviTask(4)
    End Sub

    Private Sub cm_Tasks_Proizvodi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Proizvodi.Click
        _NoviTask(5)
    End Sub

    Private Sub cm_Tasks_Zabiljeske_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Zabiljeske.Click
        _NoviTask(6)
    End Sub

    ''' <summary>
    ''' Opens an empty CRMSingle editor for a new task. Tip is cast directly to CRMSingle.enTip, so
    ''' the numbers used by the menu handlers must match that enum's underlying values. The new task
    ''' is tied to the focused partner, or to an empty code when no partner is focused.
    ''' </summary>
    Private Sub _NoviTask(ByVal Tip As Short)

        'Delegate message from child form
        Dim CF As New CRMSingle
        CF.myTip = CType(Tip, CRMSingle.enTip)
        CF.myIsNew = True
        CF.myUserID = New System.Guid(GetUser.UserID)

        Dim ArtiklSifra As String = ""
        ArtiklSifra = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

        CF.myPartner = ArtiklSifra

        ' The editor calls _TaskCallBack with the saved ID and a new-or-edit flag, so this grid is
        ' updated in place without a reload.
        CF.SetCallBack = AddressOf _TaskCallBack
        CF.MdiParent = Me.MdiParent

        CF.Show()

    End Sub

    Private Sub CmTaskCopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmTaskCopyToolStripMenuItem.Click
        _CopyTaks()
    End Sub

    ''' <summary>
    ''' Opens a copy of the focused task in CRMSingle, with myIsCopy set and myIsNew cleared. When
    ''' no row is focused, the cell value is Nothing and CInt makes it 0, so the editor does not
    ''' open.
    ''' </summary>
    Private Sub _CopyTaks()

        Dim cID As Integer

        cID = CInt(GVTasks.GetFocusedRowCellValue(cotCRM_ID))
        If cID > 0 Then
            Dim CF As New CRMSingle
            CF.myID = cID
            ' The editor type comes from the grid's type name through CRM_TipID, the same lookup
            ' ProcessImages uses.
            CF.myTip = CType(classCRM.CRM_TipID(CStr(GVTasks.GetFocusedRowCellValue(cotTIPNAZIV))), CRMSingle.enTip)
            CF.myIsNew = False
            CF.myIsCopy = True
            CF.myUserID = New System.Guid(GetUser.UserID)

            Dim ArtiklSifra As String = ""
            ArtiklSifra = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

            CF.myPartner = ArtiklSifra

            CF.SetCallBack = AddressOf _TaskCallBack
            CF.MdiParent = Me.MdiParent

            CF.Show()
        End If
    End Sub

    Private Sub cm_Tasks_Izmjeni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Izmjeni.Click
        _IzmjeniTask()
    End Sub

    ''' <summary>
    ''' Opens the focused task for editing. Type IDs 1 and 2 go to CRMSingle2 and every other type
    ''' to CRMSingle; for example, a task whose type name maps to 2 opens in CRMSingle2. NullToNula
    ''' turns an empty cell into 0, so nothing opens when no task is focused.
    ''' </summary>
    Private Sub _IzmjeniTask()

        Dim cId As Integer = 0
        cId = NullToNula(GVTasks.GetFocusedRowCellValue(cotCRM_ID))
        If cId > 0 Then
            Dim tipID As Integer = classCRM.CRM_TipID(CStr(GVTasks.GetFocusedRowCellValue(cotTIPNAZIV)))
            If cId > 0 Then
                If tipID = 1 Or tipID = 2 Then
                    Dim CF As New CRMSingle2
                    CF.myId = cId
                    CF.myTip = CType(classCRM.CRM_TipID(CStr(GVTasks.GetFocusedRowCellValue(cotTIPNAZIV))), CRMSingle2.enTip)
                    CF.myUserID = New System.Guid(GetUser.UserID)

                    Dim ArtiklSifra As String = ""
                    ArtiklSifra = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

                    CF.myPartner = ArtiklSifra

                    CF.SetCallBack = AddressOf _TaskCallBack
                    CF.MdiParent = Me.MdiParent

                    CF.Show()
                Else
                    Dim CF As New CRMSingle
                    CF.myId = cId
                    CF.myTip = CType(classCRM.CRM_TipID(CStr(GVTasks.GetFocusedRowCellValue(cotTIPNAZIV))), CRMSingle.enTip)
                    CF.myIsNew = False
                    CF.myUserID = New System.Guid(GetUser.UserID)

                    Dim ArtiklSifra As String = ""
                    ArtiklSifra = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

                    CF.myPartner = ArtiklSifra

                    CF.SetCallBack = AddressOf _TaskCallBack
                    CF.MdiParent = Me.MdiParent

                    CF.Show()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Receives the ID of a task saved by an editor and copies that task's fresh database row into
    ''' the grid's DataTable. It appends a new row for new tasks and overwrites the matching row for
    ''' edits. If CRM_TaskGetRow finds nothing, the grid is left unchanged.
    ''' </summary>
    Private Sub _TaskCallBack(ByVal ID As String, ByVal isNew As Boolean)
        '---- CRM_ID, TIPNAZIV, VR_NAZIV, CRM_SIFRA, CRM_SERBR, CRM_DATUM, CRM_NAPOMENA, USERNAME, STATUSNAZIV, CRM_OTACID, CRM_DDC, P_NAZIV
        Dim theDataRow As DataRow = classCRM.CRM_TaskGetRow(ID)
        If theDataRow Is Nothing Then Exit Sub

        Dim r As DataRow

        If isNew Then
            r = DirectCast(Me.GCTasks.DataSource, DataTable).NewRow
        Else
            ' update edited row in cache
            r = DirectCast(Me.GCTasks.DataSource, DataTable).Rows.Find(ID)
            ' AcceptChanges marks the row Unchanged before the column assignments below, which
            ' then leave it Modified with only this edit pending.
            r.AcceptChanges()
        End If

        r("CRM_ID") = theDataRow("CRM_ID")
        r("TIPNAZIV") = theDataRow("TIPNAZIV")
        r("VR_NAZIV") = theDataRow("VR_NAZIV")
        r("CRM_SIFRA") = theDataRow("CRM_SIFRA")
        r("CRM_SERBR") = theDataRow("CRM_SERBR")
        r("CRM_DATUM") = theDataRow("CRM_DATUM")
        r("CRM_NAPOMENA") = theDataRow("CRM_NAPOMENA")
        r("USERNAME") = theDataRow("USERNAME")
        r("STATUSNAZIV") = theDataRow("STATUSNAZIV")
        r("CRM_OTACID") = theDataRow("CRM_OTACID")
        r("CRM_DDC") = theDataRow("CRM_DDC")
        r("P_NAZIV") = theDataRow("P_NAZIV")


        If isNew Then
            ' The row is added only after every column is filled, so it enters the table complete.
            DirectCast(Me.GCTasks.DataSource, DataTable).Rows.Add(r)
        End If

        ' cotDocFlag is not among the copied columns, so ProcessImages recomputes it for all rows
        ' after the change.
        ProcessImages()

    End Sub

    Private Sub cm_Tasks_Brisi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Brisi.Click
        _BrisiTask()
    End Sub

    ''' <summary>
    ''' Prints the task grid with the same footer as the partner list. The header's third part is
    ''' the focused partner's name, or the user's full name when no partner row is focused.
    ''' </summary>
    Private Sub cm_Tasks_Print_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_Print.Click

        Dim v1, v2, v3, v4, v5 As String

        v1 = "lorneTra EDI - " + GetFirma.FirmaIme
        v2 = "CRM"
        v3 = ""
        v4 = My.Application.Info.Copyright
        v5 = "[Page # of Pages #]"
        Dim v6 As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "

        If GetFirma.DatumNaDokumentima = True Then
            v6 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            v6 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If

        Dim header As PageHeaderFooter = TryCast(PCL_Tasks.PageHeaderFooter, PageHeaderFooter)

        ' A FocusedRowHandle below 0 means there is no focused data row, for example when no row
        ' or a group row is focused.
        If CInt(NullToNula(GVPartneri.FocusedRowHandle)) < 0 Then
            v3 = GetUser.Ime + " " + GetUser.Prezime
        Else
            v3 = CType(GVPartneri.GetFocusedRowCellValue(colP_NAZIV), String)
        End If


        header.Header.Content.Clear()
        header.Footer.Content.Clear()
        header.Header.Content.AddRange(New String() {v1, v2, v3})
        header.Footer.Content.AddRange(New String() {v4, v5, v6})

        PCL_Tasks.CreateDocument()

        ' Shows the standard print preview form
        PCL_Tasks.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub cm_Tasks_EMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_EMail.Click

        MsgBox("Under Construction")

    End Sub

    ''' <summary>
    ''' Opens article info for the focused task's article code, filtered by the focused partner, and
    ''' only when both codes are present.
    ''' </summary>
    Private Sub cm_Tasks_UlaziDob_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_UlaziDob.Click
        Dim ArtiklSifra As String = ""
        Dim Dobavljac As String = ""

        ArtiklSifra = NullToPrazno(GVTasks.GetFocusedRowCellValue(cotCRM_SIFRA))
        Dobavljac = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

        If ArtiklSifra <> "" AndAlso Dobavljac <> "" Then

            SetHourGlass(True)
            Dim UlazDobForma As New RMArtikalInfoForm
            UlazDobForma.VrstaPoziva = VrstaPozivaEnum.Sifra
            UlazDobForma.prosljedjenaSifra = ArtiklSifra
            UlazDobForma.ProsljedjeniPartner = Dobavljac
            UlazDobForma.MdiParent = Me.MdiParent
            UlazDobForma.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens the sales form with the task's article code and the focused partner code, without
    ''' checking either; an empty value is passed as an empty string.
    ''' </summary>
    Private Sub cm_Tasks_ProdajaKup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_ProdajaKup.Click
        Dim ArtiklSifra As String = ""
        Dim Kupac As String = ""

        ArtiklSifra = NullToPrazno(GVTasks.GetFocusedRowCellValue(cotCRM_SIFRA))
        Kupac = NullToPrazno(GVPartneri.GetFocusedRowCellValue(colP_SIFRA))

        SetHourGlass(True)
        Dim ProdKupForma As New RMProdajaArtiklaForm
        ProdKupForma.prosljedjeniPartner = Kupac
        ProdKupForma.prosljedjenaSifra = ArtiklSifra
        ProdKupForma.MdiParent = Me.MdiParent
        ProdKupForma.Show()

    End Sub

    Private Sub cm_Tasks_DM_Prikazi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_DM_Prikazi.Click

        ' Works on the grid's currently focused view, which need not be the main task view. It
        ' returns early when that view is empty or has no focused data row.
        Dim view As Views.Base.ColumnView = DirectCast(Me.GCTasks.FocusedView, Views.Base.ColumnView)
        If view.RowCount = 0 OrElse view.FocusedRowHandle < 0 Then Return
        Dim ddc As String
        ddc = NullToPrazno(view.GetRowCellValue(view.FocusedRowHandle, cotCRM_DDC))
        ' A task with no linked document has an empty CRM_DDC value, and then nothing is opened.
        If ddc <> "" Then
            classDocumentManager.Open(ddc)
        End If
    End Sub
    Private Sub cm_Tasks_DM_Brisi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Tasks_DM_Brisi.Click
        _BrisiTask()
    End Sub


#End Region
#End Region

End Class
