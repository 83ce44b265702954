' Raises events on five screens (partners, contracts, travel orders, policies, bank statement
' import) and checks what their handlers leave behind. LostFocus and Click invoke Control's
' protected On<Event> methods by reflection, and the travel order test calls BaseView's
' OnHostKeyDown to send Enter. Data reaches the screens through the shared article cache, a grid's
' DataSource or the private pravilaDT field, and each is set before the event is raised. The
' layout 8 test writes a temporary statement file and deletes it in Finally.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Events of the third group of screens reach the handlers written or joined for them. Each test
' raises the event on the control (its protected On<Event> method, as Windows Forms does) and
' checks what the screen's handler gives back; the look-ups read the program's caches.
Public Class Events3Tests

    Private Shared Sub LostFocus(ByVal ctl As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
    End Sub

    ' A button of a form that is not shown takes no PerformClick; its click is raised as Windows Forms raises it.
    Private Shared Sub Click(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub PartneriFormEmployeeTypeGivesTheEmployeesAccountCaptions()
        Using f As New PartneriForm(0)
            ' Checking ceZaposleni must give the first account caption LR's text 1441. Checking
            ' cePravno then gives LR's text 223 followed by a space and 1.
            f.ceZaposleni.Checked = True
            Assert.Equal(modPomocneFunkcije.LR(1441), f.lblRacun1.Text)
            f.cePravno.Checked = True
            Assert.Equal(modPomocneFunkcije.LR(223) & " 1", f.lblRacun1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RealUgovoriFormServiceCodeFillsTheArticleName()
        Dim dt As New DataTable("tblArtikli")
        dt.Columns.Add("ART_SIFRA", GetType(String))
        dt.Columns.Add("ART_NAZIV", GetType(String))
        dt.Rows.Add("U1", "Održavanje")
        dt.PrimaryKey = New DataColumn() {dt.Columns("ART_SIFRA")}
        classArtikal.cacheArtikli = dt
        Using f As New RealUgovoriForm()
            f.txtSifra.Text = "U1"
            LostFocus(f.txtSifra)
            Assert.Equal("Održavanje", f.lbnSifra.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PutniInoFormEnterOnTheListOpensTheOrderInTheEditor()
        Dim dt As New DataTable("PutniIno")
        For Each kolona As String In {"PI_GODINA", "PI_BROJ", "PI_GOSP", "PI_KOJI", "PI_IMA", "PI_POSLU", "PI_NAPUTDAN", "PI_NAPUTSATI", "PI_TRAJATI", "PI_PRAVAC", "PI_PREVOZ",
                                      "PI_OBEZBJEDENI", "PI_DNEVNICA", "PI_DNEVNICA2", "PI_VAL1", "PI_IZNOS1", "PI_VAL2", "PI_IZNOS2", "PI_VAL3", "PI_IZNOS3", "PI_VAL4", "PI_IZNOS4", "PI_DANA"}
            ' Only PI_NAPUTDAN is typed Date, so the date literal below is stored as a date; every
            ' other column is a string.
            dt.Columns.Add(kolona, If(kolona = "PI_NAPUTDAN", GetType(Date), GetType(String)))
        Next
        ' Columns the row does not set stay DBNull.
        Dim red As DataRow = dt.NewRow()
        red("PI_BROJ") = "0007/2026"
        red("PI_GOSP") = "Marko Marić"
        red("PI_PRAVAC") = "Beč"
        red("PI_NAPUTDAN") = #3/2/2026#
        dt.Rows.Add(red)
        Using f As New PutniInoForm()
            f.GControl.DataSource = dt
            f.GView.FocusedRowHandle = 0
            ' The edit button is enabled by hand before Enter is sent. The asserts expect the
            ' row's number, person and route in the editor, with the number field disabled.
            f.btnIzmjeni.Enabled = True
            GetType(DevExpress.XtraGrid.Views.Base.BaseView).GetMethod("OnHostKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy) _
                .Invoke(f.GView, New Object() {New KeyEventArgs(Keys.Enter)})
            Assert.Equal("0007/2026", f.txtPI_BROJ.Text)
            Assert.Equal("Marko Marić", f.txtPI_GOSP.Text)
            Assert.Equal("Beč", f.txtPI_PRAVAC.Text)
            Assert.False(f.txtPI_BROJ.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PolitikeFormNewPolicyStartsEmptyAndActive()
        Using f As New PolitikeForm(0)
            f.POL_NAZIV_2.Text = "Stara akcija"
            ' Both fields start away from what a new policy gives, so the asserts show that
            ' btnNovi reset them.
            f.ceAktivno.Checked = False
            Click(f.btnNovi)
            Assert.Equal("", f.POL_NAZIV_2.Text)
            Assert.True(f.ceAktivno.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub GKImportIzvodaRecalculationGivesTheLineTheLearnedAccount()
        Dim stavke As New DataTable("Izvod")
        For Each kolona As String In {"Konto", "Partner", "NALOGOPRIMAC_1", "NALOGOPRIMAC_2", "NALOGOPRIMAC_3", "KNJIZENJE", "Nauceno"}
            stavke.Columns.Add(kolona, GetType(String))
        Next
        ' One line with a payer text, marked not learned (0), with no account or partner.
        stavke.Rows.Add("", "", "ELEKTROPRIVREDA", "", "", "D", "0")
        Dim pravila As New DataTable("Pravila")
        pravila.Columns.Add("Tip", GetType(Integer))
        pravila.Columns.Add("DugPot", GetType(Integer))
        pravila.Columns.Add("Uslov1", GetType(String))
        pravila.Columns.Add("Konto", GetType(String))
        pravila.Columns.Add("Partner", GetType(String))
        ' The rule's Uslov1 holds the same payer text and gives account 4320 and partner K1.
        ' Recalculation must copy both into the line and set Nauceno to 1.
        pravila.Rows.Add(0, 0, "ELEKTROPRIVREDA", "4320", "K1")
        Using f As New GKImportIzvoda()
            f.cboBanke.Properties.Items.Add("Izvod 0")
            f.cboBanke.SelectedIndex = 0
            ' The grid is bound to a DataView over stavke, so the handler's changes land in
            ' stavke's rows, which the asserts read.
            f.GCC.DataSource = New DataView(stavke)
            GetType(GKImportIzvoda).GetField("pravilaDT", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, pravila)
            Click(f.cmdPreracun)
            Assert.Equal("4320", stavke.Rows(0)("Konto"))
            Assert.Equal("K1", stavke.Rows(0)("Partner"))
            Assert.Equal("1", stavke.Rows(0)("Nauceno"))
        End Using
    End Sub

    ' A statement of layout 8 whose header gives 30,000,000.00 in credit (above the 21,474,836.47 a whole number of
    ' hundredths can hold as Integer) is read: its totals are shown and no error comes up.
    <Fact>
    Public Sub GKImportIzvodaLayout8ReadsAStatementOfThirtyMillion()
        Dim datoteka = IO.Path.Combine(IO.Path.GetTempPath(), "Izvod8_" & Guid.NewGuid().ToString("N") & ".txt")
        ' Amounts are 17-digit fields in hundredths: 00000003000000000 is 3,000,000,000
        ' hundredths, or 30,000,000.00. With 2,500,000.00 beside it, the balance field holds
        ' 27,500,000.00. The date field takes the current year.
        IO.File.WriteAllText(datoteka, "IZ" & "1610000012345678" & New String(" "c, 39) & "00000000250000000" & "00000003000000000" & "00000002750000000" &
                             Now.Year & "0305" & New String(" "c, 10) & "00012" & vbCrLf)
        Dim pravila As New DataTable("Pravila")
        ' The rule table has its columns but no rows, so no line of the statement matches a rule.
        For Each kolona As String In {"Tip", "DugPot", "iID"}
            pravila.Columns.Add(kolona, GetType(Integer))
        Next
        For Each kolona As String In {"Uslov1", "Konto", "Partner"}
            pravila.Columns.Add(kolona, GetType(String))
        Next
        Try
            Using f As New GKImportIzvoda()
                ' Nine items, 0 to 8, are added so that index 8 can be selected.
                For i = 0 To 8
                    f.cboBanke.Properties.Items.Add("Izvod " & i)
                Next
                f.cboBanke.SelectedIndex = 8
                GetType(GKImportIzvoda).GetField("pravilaDT", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, pravila)
                ' The file as Browse gives it, then read as Browse reads it.
                f.txtDatoteka.Text = datoteka
                Dim poruke = JobsGKUpitTests.PorukeOd(Sub() GetType(GKImportIzvoda).GetMethod("PrikaziGridNakonOdabiraFajla", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing))
                ' The gathered messages become the failure text, so a failing run shows what came
                ' up.
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Assert.Equal({30000000D, 2500000D, 27500000D}, {f.lbnUKorist, f.lbnNaTeret, f.lbnSaldo}.Select(Function(l) CDec(l.Text)).ToArray())
                Assert.Equal("1610000012345678", f.txtRacun.Text)
            End Using
        Finally
            ' Deleted in Finally, so the file goes even when an assert fails.
            IO.File.Delete(datoteka)
        End Try
    End Sub

End Class
