' Drives five screens through button clicks, grid keys and bar items, then checks what reaches the
' shared caches, the server and the screens that open. Enter sends a key to a grid view through
' BaseView's protected OnHostKeyDown, KlikStavke runs a bar item's non-public PerformClick, and
' OdgovoriDa answers the question boxes a call opens. Each test fills its screen's data (a cache,
' a grid's DataSource or private fields) before raising the event. The constructor signs in and
' starts a server, and Dispose stops it after each test.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Events of the fourth group of screens reach the handlers written for them. Each test raises the
' event on the control as Windows Forms does (its protected On<Event> method; a bar item's click, a grid's key)
' and checks what the job rests on: what the stand-in cloud server (in-process, 127.0.0.1) was sent and gives
' back, the line taken into the editor, the screen opened.
Public Class Events4Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Sub Enter(ByVal view As DevExpress.XtraGrid.Views.Base.BaseView)
        ' BaseView is given as the type, so the protected method is found for any view that
        ' derives from it. Invoke still dispatches to the view's own override.
        GetType(DevExpress.XtraGrid.Views.Base.BaseView).GetMethod("OnHostKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy) _
            .Invoke(view, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Sub KlikStavke(ByVal item As DevExpress.XtraBars.BarItem)
        ' The non-public PerformClick takes one argument, and Nothing is passed for it.
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, New Object() {Nothing})
    End Sub

    ''' <summary>Runs the call and answers Yes to each question box it asks; gives how many were answered.</summary>
    Private Shared Function OdgovoriDa(ByVal poziv As Action) As Integer
        Dim broj As Integer = 0
        ' A Windows Forms timer ticks on the UI thread only while messages are pumped. A modal
        ' box's own message loop pumps them, so ticks run while poziv is blocked inside the box.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' Takes the last modal, visible form in OpenForms. With none
                                   ' open, the tick does nothing and counts nothing.
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If f Is Nothing Then Exit Sub
                                   ' Yes is found by its DialogResult or by the text Yes with the
                                   ' & mnemonic marker removed. A box with neither is closed
                                   ' instead, and both cases add one to the count.
                                   Dim da = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then f.Close() Else da.PerformClick()
                                   broj += 1
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

    <Fact>
    Public Sub PartneriFormBrisiDeletesTheFocusedPartner()
        Dim dt As New DataTable("tblPartneri")
        dt.Columns.Add("P_SIFRA", GetType(String))
        dt.Columns.Add("P_NAZIV", GetType(String))
        dt.Columns.Add("P_AKTIVNO", GetType(Boolean))
        dt.Rows.Add("K1", "Kupac d.o.o.", True)
        dt.Rows.Add("K2", "Kupac dva d.o.o.", True)
        dt.PrimaryKey = New DataColumn() {dt.Columns("P_SIFRA")}
        classPartneri.cachePartneri = dt
        Using f As New PartneriForm(0)
            GetType(PartneriForm).GetMethod("PopulateGrid", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
            f.GView.FocusedRowHandle = f.GView.LocateByValue(0, f.colP_SIFRA, "K2")
            ' Exactly one box must come up during the delete, and it is answered Yes.
            Assert.Equal(1, OdgovoriDa(Sub() Klik(f.btnBrisi)))
            ' Rows.Find uses the cache's key: K2 must be gone, K1 must remain, and the grid must
            ' be down to one row.
            Assert.Null(classPartneri.cachePartneri.Rows.Find("K2"))
            Assert.NotNull(classPartneri.cachePartneri.Rows.Find("K1"))
            Assert.Equal(1, f.GView.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub PolitikeFormSnimiSendsThePolicy()
        classPolitike.QueuePolitike_Stream(1)
        ' The stand-in's schema names only the columns the list reads; the policy has the others the wizard sends too.
        For Each k In {"POL_TIPPARTNERA", "POL_PARTNER", "POL_PROIZVODJAC", "POL_GRUPA", "POL_SIFRA", "POL_SKLADISTE", "POL_MARKA", "POL_RANG", "POL_KATEGORIJA"}
            ' Added only when missing, because adding a name a DataTable already has throws
            ' DuplicateNameException.
            If Not classPolitike.cachePolitike.Columns.Contains(k) Then classPolitike.cachePolitike.Columns.Add(k, GetType(String))
        Next
        For Each k In {"POL_VP", "POL_MP", "POL_PRO", "POL_PRIORITET"}
            If Not classPolitike.cachePolitike.Columns.Contains(k) Then classPolitike.cachePolitike.Columns.Add(k, GetType(Decimal))
        Next
        For Each k In {"POL_TIP", "POL_SUPERPOLJE"}
            If Not classPolitike.cachePolitike.Columns.Contains(k) Then classPolitike.cachePolitike.Columns.Add(k, GetType(Integer))
        Next
        For Each k In {"POL_VRIJEDIOD", "POL_VRIJEDIDO", "POL_DATUM_VRIJEME"}
            If Not classPolitike.cachePolitike.Columns.Contains(k) Then classPolitike.cachePolitike.Columns.Add(k, GetType(Date))
        Next
        Using f As New PolitikeForm(0)
            Klik(f.btnNovi)
            f.POL_NAZIV_2.Text = "Akcija 10%"
            f.POL_VP_2.EditValue = 10D
            f.POL_SIFRA_2.EditValue = "A1"
            f.POL_VRIJEDIOD_2.EditValue = #1/1/2026#
            f.POL_VRIJEDIDO_2.EditValue = #12/31/2026#
            Klik(f.btnSnimi)
        End Using
        Sacekaj(10)
        classPolitike.QueuePolitike_Stream(1)
        ' Single fails the test unless exactly one policy with that name came back.
        Dim red = classPolitike.cachePolitike.Rows.Cast(Of DataRow)().Single(Function(r) Convert.ToString(r("POL_NAZIV")) = "Akcija 10%")
        ' The stand-in gives back the columns of its schema: the kind of policy (customers) and its activity.
        Assert.Equal(0, CInt(red("POL_KUPACDOBAVLJAC")))
        Assert.Equal(1, CInt(red("POL_AKTIVNO")))
    End Sub

    <Fact>
    Public Sub NarudzbeDobavZbirnaEnterOnAnOrderedLineOpensItForAChange()
        Dim stavke As New DataTable("Stavke")
        For Each k In {"NAS_ID", "NAS_SIFRA", "ART_NAZIV", "ART_ORGBROJ", "NAS_KOLICINA", "NAS_NARUCITI", "NAS_PRENOS", "NAS_ZAOSTATAK", "NAS_ODBIJENO"}
            ' NAS_ID is Integer, every other NAS_ column except NAS_SIFRA is Decimal, and the rest
            ' are String. For example, NAS_KOLICINA becomes Decimal and ART_NAZIV becomes String.
            stavke.Columns.Add(k, If(k = "NAS_ID", GetType(Integer), If(k.StartsWith("NAS_") AndAlso k <> "NAS_SIFRA", GetType(Decimal), GetType(String))))
        Next
        stavke.Rows.Add(7, "A1", "Artikal", "", 10D, 4D, 0D, 0D, 0D)
        Dim naruceno As New DataTable("Naruceno")
        naruceno.Columns.Add("NAS_ID", GetType(Integer))
        naruceno.Columns.Add("NASX_DOBAV", GetType(String))
        naruceno.Columns.Add("P_NAZIV", GetType(String))
        naruceno.Columns.Add("NASX_KOLICINA", GetType(Decimal))
        naruceno.Columns.Add("NASX_NC", GetType(Decimal))
        ' The ordered line for NAS_ID 7: supplier D1, quantity 4, price 12. The asserts expect
        ' these in the editor, with article A1 taken from the lines grid.
        naruceno.Rows.Add(7, "D1", "Dobavljac d.o.o.", 4D, 12D)
        Using f As New NarudzbeDobavZbirna()
            f.GCSta.DataSource = stavke
            f.GVSta.FocusedRowHandle = 0
            f.GCNaruceno.DataSource = naruceno
            f.gvNaruceno.FocusedRowHandle = 0
            ' Enter goes to the ordered-lines grid, not to the article lines grid.
            Enter(f.gvNaruceno)
            Assert.Equal("D1", f.lblDobavljac.Text)
            Assert.Equal("A1", f.lbnSifraCjen.Text)
            Assert.Equal("7", f.lblNASID.Text)
            Assert.Equal(12D, CDec(f.ceNC.EditValue))
            Assert.Equal(4D, CDec(f.ceKolicina.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub RMNarudzbeKupacaFormOdUgovoraOpensTheContractsLines()
        Dim zag As New DataTable("Zag")
        zag.Columns.Add("RMZ_ID", GetType(Integer))
        zag.Columns.Add("RMZ_SKLADISTE", GetType(Short))
        zag.Columns.Add("RMZ_REAL_UGOVORID", GetType(Integer))
        zag.Rows.Add(21, 3S, 5)
        Using f As New RMNarudzbeKupacaForm()
            ' Bound offline: the focused order's contract lines (read for the order's partner) are not the test's.
            gOnlineOffLine = 0
            f.GCZag.DataSource = zag
            f.GVZag.FocusedRowHandle = 0
            gOnlineOffLine = 1
            KlikStavke(f.btnOdUgovora)
            ' Single needs exactly one open NarudzbeOdUgovoraForm. Finally closes it so that a
            ' later test's Single does not find it as well.
            Dim u = Application.OpenForms.OfType(Of NarudzbeOdUgovoraForm)().Single()
            Try
                ' Contract 5, order 21 and store 3 come from the focused order row, and the screen
                ' opens for a customer (1).
                Assert.Equal(5, u.myUgovorID)
                Assert.Equal(21, u.myZagID)
                Assert.Equal(3, u.mySkladID)
                Assert.Equal(1S, u.myIsKupac)
            Finally
                u.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FaktureScheduleNovoZaglavljeStartsATemplateUnderANewJob()
        Using f As New FaktureSchedule()
            Dim polje = Function(ime As String) GetType(FaktureSchedule).GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance)
            ' _Konto is set to 1 before the click. The asserts then expect the customer and the
            ' note cleared, payment days 0 and ceOmogucen checked.
            polje("_Konto").SetValue(f, 1S)
            f.txtKupac.Text = "K1"
            f.txtNapomena.Text = "stara"
            Klik(f.btnNovoZaglavlje)
            Assert.Equal("", f.txtKupac.Text)
            Assert.Equal("", f.txtNapomena.Text)
            Assert.Equal("0", f.txtDpoDani.Text)
            Assert.True(f.ceOmogucen.Checked)
            ' A new template carries a non-empty jobID and has isNew set to True.
            Assert.NotEqual(Guid.Empty, CType(polje("jobID").GetValue(f), Guid))
            Assert.True(CBool(polje("isNew").GetValue(f)))
        End Using
    End Sub

End Class
