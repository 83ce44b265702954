' Drives screen handlers by raising Windows Forms events directly on the screens' controls, then
' checks the labels, captions, tooltips and dates those handlers set. Raise reaches Control's
' protected On<Event> methods through reflection, and Validating and LostFocus wrap it for the two
' events most tests use. Partneri, Konta and ObrJed each replace one shared cache with a one-row
' table, and a test calls the one its screen reads before it builds the screen. The constructor
' signs in and starts a server, and Dispose stops it, so xUnit's new instance per test gives each
' test its own server.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Events of the screens' controls reach the handlers the screens join to them. Each test raises the
' event on the control itself, through the control's protected On<Event> method as Windows Forms
' does, and checks what the screen's handler gives back. The look-ups read the program's caches,
' which the tests fill.
Public Class EventTests
    Implements IDisposable

    ''' <summary>
    ''' Held so that Dispose can stop the server the constructor started.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    ' The screens read the signed-in user (its id and rights), as after the program's sign-in, and some load their
    ' lists from the cloud services while they are built, so the stand-in server runs while a test does.
    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Sub Raise(ByVal ctl As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' The method is looked up on Control with the NonPublic and Instance flags because
        ' On<Event> methods are protected. Invoke dispatches virtually, so a derived editor's
        ' override runs as it would for a real event.
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {e})
    End Sub

    ' Raises Validating and tells whether a handler cancelled it.
    Private Shared Function Validating(ByVal ctl As Control) As Boolean
        ' A new CancelEventArgs starts with Cancel False, so a True afterwards can only come from
        ' a handler run by this raise.
        Dim e As New CancelEventArgs()
        Raise(ctl, "OnValidating", e)
        Return e.Cancel
    End Function

    Private Shared Sub LostFocus(ByVal ctl As Control)
        Raise(ctl, "OnLostFocus", EventArgs.Empty)
    End Sub

    Private Shared Sub Partneri()
        ' One active partner, code K1, with an empty warning. The partner tests type K1 and expect
        ' this row's name back.
        Dim dt As New DataTable("tblPartneri")
        dt.Columns.Add("P_SIFRA", GetType(String))
        dt.Columns.Add("P_NAZIV", GetType(String))
        dt.Columns.Add("P_UPOZORENJE", GetType(String))
        dt.Columns.Add("P_AKTIVNO", GetType(Boolean))
        dt.Rows.Add("K1", "Kupac d.o.o.", "", True)
        ' The key on the code column lets the table be searched by code with Rows.Find. The table
        ' then replaces the shared cache for every later reader.
        dt.PrimaryKey = New DataColumn() {dt.Columns("P_SIFRA")}
        classPartneri.cachePartneri = dt
    End Sub

    Private Shared Sub Konta()
        Dim dt As New DataTable("tblKonta")
        dt.Columns.Add("K_KONTO", GetType(String))
        dt.Columns.Add("K_OPISKONTA", GetType(String))
        dt.Columns.Add("K_OPISKONTA2", GetType(String))
        dt.Columns.Add("K_TIPKONTA", GetType(String))
        dt.Columns.Add("K_Aktivno", GetType(Boolean))
        ' Account 2020 with its description, the text the account tests expect in a label or
        ' tooltip.
        dt.Rows.Add("2020", "Kupci u zemlji", "", "", True)
        dt.PrimaryKey = New DataColumn() {dt.Columns("K_KONTO")}
        classKonta.cacheKonta = dt
    End Sub

    Private Shared Sub ObrJed()
        Dim dt As New DataTable("tblObrJed")
        dt.Columns.Add("OJ_ID", GetType(String))
        dt.Columns.Add("OJ_NAZIV", GetType(String))
        dt.Columns.Add("OJ_GRADID", GetType(Integer))
        ' Unit code 01, stored as a string, with the name that SkladForm is expected to show.
        dt.Rows.Add("01", "Centrala", 1)
        dt.PrimaryKey = New DataColumn() {dt.Columns("OJ_ID")}
        classObrJed.cacheObrJed = dt
    End Sub

    <Fact>
    Public Sub ArtikliFormProducerCodeFillsTheProducerName()
        Partneri()
        Using f As New ArtikliForm()
            f.txtProizvodjac.Text = "K1"
            ' On this screen the producer code is read when the field loses focus, not on
            ' Validating.
            LostFocus(f.txtProizvodjac)
            Assert.Equal("Kupac d.o.o.", f.lbnProizvodjac.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FaktureFormPackageBoxSwitchesTheQuantityCaption()
        Using f As New FaktureForm(VrsteDokumenata.VeleprodajneFakture, VrsteSkladista.VeleprodajnoSkladiste)
            f.chkKolicina.Checked = True
            ' Setting Checked raises CheckedChanged itself, so no helper is needed. Checked gives
            ' the caption LR returns for 2038, and unchecked gives the one for 929.
            Assert.Equal(modPomocneFunkcije.LR(2038), f.lblKolicina.Text)
            f.chkKolicina.Checked = False
            Assert.Equal(modPomocneFunkcije.LR(929), f.lblKolicina.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FaktureServisiFormPaymentDaysGiveTheDueDate()
        Using f As New FaktureServisiForm()
            f.deDatum.EditValue = New Date(2024, 3, 1)
            f.txtDPODani.Text = "10"
            ' The document date is set first, and 10 payment days must then put the due date ten
            ' days after it, with Validating left uncancelled.
            Assert.False(Validating(f.txtDPODani))
            Assert.Equal(New Date(2024, 3, 11), CDate(f.deDPO.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub GKSingleBLFormPartnerCodeFillsThePartnerName()
        Partneri()
        Using f As New GKSingleBLForm()
            f.txtPartner.Text = "K1"
            ' A known code must pass Validating and put the partner's name in the label beside the
            ' field.
            Assert.False(Validating(f.txtPartner))
            Assert.Equal("Kupac d.o.o.", f.lbnPartner.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KontaBudzetFormAccountCodeFillsTheAccountName()
        Konta()
        Using f As New KontaBudzetForm()
            f.txtKonto.Text = "2020"
            Assert.False(Validating(f.txtKonto))
            Assert.Equal("Kupci u zemlji", f.lbnKonto.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MojaFirmaFormGenericPartnerCodeFillsItsName()
        Partneri()
        Using f As New MojaFirmaForm()
            f.txtGenerickiPartner.Text = "K1"
            Assert.False(Validating(f.txtGenerickiPartner))
            Assert.Equal("Kupac d.o.o.", f.lbnGenerickiPartner.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NarudzbeDobavFormSupplierCodeFillsTheSupplierName()
        Partneri()
        Using f As New NarudzbeDobavForm()
            f.txtDobavljac.Text = "K1"
            Assert.False(Validating(f.txtDobavljac))
            Assert.Equal("Kupac d.o.o.", f.lbnDobavljac.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ObracunPlataFormPostingAccountShowsItsName()
        Konta()
        Using f As New ObracunPlataForm()
            f.txtObavezaPIO.Text = "2020"
            LostFocus(f.txtObavezaPIO)
            ' This screen shows the account's description as the field's tooltip instead of in a
            ' label.
            Assert.Equal("Kupci u zemlji", f.txtObavezaPIO.ToolTip)
        End Using
    End Sub

    <Fact>
    Public Sub RMNarudzbeKupacaFormPackageBoxSwitchesTheQuantityCaption()
        Using f As New RMNarudzbeKupacaForm()
            f.chkKolicina.Checked = True
            Assert.Equal(modPomocneFunkcije.LR(2038), f.lblKolicina.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SkladFormUnitCodeFillsTheUnitName()
        ObrJed()
        Using f As New SkladForm()
            f.txtObrJed.Text = "01"
            LostFocus(f.txtObrJed)
            Assert.Equal("Centrala", f.lbnObrJed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UgovoriODFormPartnerCodeFillsThePartnerName()
        Partneri()
        Using f As New UgovoriODForm()
            f.txtPartner.Text = "K1"
            LostFocus(f.txtPartner)
            Assert.Equal("Kupac d.o.o.", f.lbnPartner.Text)
        End Using
    End Sub

End Class
