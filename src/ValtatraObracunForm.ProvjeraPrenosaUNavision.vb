' Builds trial ledger posting lines from one payroll run and shows them for review. First it
' recomputes each worker's employer contributions and levies in ZaNavision. Then it reconciles the
' Kljucevi distribution keys with those payroll rows: a full-share key is added for workers
' without one, and keys of workers without payroll are dropped. A DataRelation links each payroll
' row to its keys, and gross, net, tax and contributions are apportioned over them. The keys are
' then summed per cost centre and carrier, and again per X value; flags read from xmlKonta choose,
' account by account, which sum is posted, and deductions are added per payroll row. Snapshots
' taken along the way go to ValtatraExcelForm, and the passed DataSet stays changed in place.
#Region "Imports"
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.SharedClass
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.ServiceModel.Description
Imports System.Threading.Thread
Imports System.Web.Services.Description
Imports System.Windows.Forms.AxHost

#End Region

Partial Public Class ValtatraObracunForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Raspodjela po datasetu -- NE UKLJUCUJEMO DATAGRID!!!"
    ''' <summary>
    ''' Expects DS to hold ZaNavision, Kljucevi, Koristi and TOPREVOZ with the columns read below;
    ''' zaMjesec, zaGodinu and zaDio are only stamped on each posting line. DS is altered in place:
    ''' ZaNavision gets recomputed amounts and Oznacen, Kljucevi gets rows added and removed plus
    ''' ten new columns, and a relation named ZaglavljaStavke is added. Adding a column or relation
    ''' name that already exists throws DuplicateNameException, so one DataSet can pass through this
    ''' method only once.
    ''' </summary>
    Private Sub ProvjeraPrenosaUNavision(ByVal DS As DataSet, ByVal zaMjesec As Int16, ByVal zaGodinu As Int16, ByVal zaDio As Int16)

        Dim i, j As Integer
        Dim ImaKljuceva As Boolean

        ' Collects one line per key row removed in the reconciliation step; it is shown as a
        ' warning just before the review form opens.
        Dim greska As String = ""

        ' Stays an empty table unless the xmlKonta file exists and holds at least one table; every
        ' posting decision below reads its first row.
        Dim dtShema As New DataTable("Shema")
        Dim drRaspored As DataRow

        Dim dcRadnik, dcKljuc As DataColumn
        Dim relKljuceviPoRadniku As DataRelation

        'privremene promjenjive 16.01.2007
        Dim dtNavisionSirovi As New DataTable("NavisionSirovi")
        ' The three tables declared here are replaced by copies taken at fixed points, so each one
        ' freezes the data as it stood at that stage.
        Dim dtNavisionPopunjen As New DataTable("NavisionPopunjen")
        Dim dtKljucevi As New DataTable("Kljucevi")
        Dim dtKljuceviDopunjeni As New DataTable("KljuceviDopunjeni")

        ' Copied before the recompute loop below, so this snapshot still has the contribution and
        ' levy columns exactly as they arrived.
        dtNavisionSirovi = DS.Tables("ZaNavision").Copy
        Dim UkupnoBrutoCisti, UkupnoNetoCisti As Decimal
        Dim Popunjen As Boolean

        With DS.Tables("ZaNavision")

            For i = 0 To .Rows.Count - 1

                ' PIOF, ZDRF and NEZF are BRUTO1 times their percentage column divided by 100:
                ' with BRUTO1 1000 and PLZ_PIOF_POSTO 10, PIOF becomes 100, and a zero rate gives
                ' a zero amount. The computed values overwrite whatever the row held.
                UkupnoBrutoCisti = 0

                '******************************   PRVO **************************************
                '*******   RACUNAJU SE DOPRINOSI, A PORAVNAJU ISTI U SlUCAJU 0 STOPE
                .Rows(i)("PIOF") = (.Rows(i)("BRUTO1") * .Rows(i)("PLZ_PIOF_POSTO")) / 100
                .Rows(i)("ZDRF") = (.Rows(i)("BRUTO1") * .Rows(i)("PLZ_ZDRF_POSTO")) / 100
                .Rows(i)("NEZF") = (.Rows(i)("BRUTO1") * .Rows(i)("PLZ_NEZF_POSTO")) / 100

                ' The two levies use NETO as their base rather than BRUTO1: NETO 700 at a
                ' PLZ_POREZN_POSTO of 0.5 gives PORN 3.5.
                .Rows(i)("PORN") = (.Rows(i)("NETO") * .Rows(i)("PLZ_POREZN_POSTO")) / 100
                .Rows(i)("PORV") = (.Rows(i)("NETO") * .Rows(i)("PLZ_POREZV_POSTO")) / 100

                ' DOPRINOSIF holds only the three employer contributions, passed through FMDec
                ' with 2; PORN and PORV are left out of it and are apportioned separately as Voda
                ' and Nepogode.
                .Rows(i)("DOPRINOSIF") = FMDec(.Rows(i)("PIOF") + .Rows(i)("ZDRF") + .Rows(i)("NEZF"), 2)

                ' BRUTOII is BRUTO1 plus all five amounts computed above: 1000 + 100 + 40 + 5 +
                ' 3.5 + 3.5 = 1152.
                UkupnoBrutoCisti = .Rows(i)("BRUTO1") + .Rows(i)("PIOF") + .Rows(i)("ZDRF") + .Rows(i)("NEZF") + .Rows(i)("PORN") + .Rows(i)("PORV")

                ' FMDec is applied to the finished total only, so the individual parts stored
                ' above are not passed through it.
                UkupnoBrutoCisti = FMDec(UkupnoBrutoCisti, 2)
                .Rows(i)("BRUTOII") = UkupnoBrutoCisti

                ' MASA adds DODACI on top of BRUTOII.
                .Rows(i)("MASA") = UkupnoBrutoCisti + .Rows(i)("DODACI")

                ' Each total joins the employer part computed here with the worker part already
                ' stored in the matching _IZNOS column. These totals later become the PIO, ZDR and
                ' NEZ credit lines.
                .Rows(i)("PIOTotal") = .Rows(i)("PIOF") + .Rows(i)("PIOR_IZNOS")
                .Rows(i)("ZDRTotal") = .Rows(i)("ZDRF") + .Rows(i)("ZDRR_IZNOS")
                .Rows(i)("NEZTotal") = .Rows(i)("NEZF") + .Rows(i)("NEZR_IZNOS")

            Next
        End With

        ' AcceptChanges makes the recomputed values the rows' current unchanged state, so the copy
        ' below carries no pending edits.
        DS.Tables("ZaNavision").AcceptChanges()
        ' Snapshot of payroll after the recompute, shown in the review form next to the raw copy.
        dtNavisionPopunjen = DS.Tables("ZaNavision").Copy

        '***** ZAKLJUCAK: Sirovi podaci žive u dtNavisionSirovi,
        '**********       a popunjeni podaci u dtNavisionPopunjen

        Popunjen = False

        '***Prvo dodajemo radnike sa obračunatom plaćom u Elvilin-u, a kojih uopšte nema u ključevima 

        With DS.Tables("ZaNavision")
            ' Each payroll row without a usable key gets a default key row, so that every worker
            ' has at least one child row when the relation is built.
            For i = 0 To .Rows.Count - 1
                ' Reset per worker, because the flag from the previous worker must not carry over.
                Popunjen = False
                ' The bound is evaluated when this inner loop starts, so rows added for earlier
                ' workers are searched too.
                For j = 0 To DS.Tables("Kljucevi").Rows.Count - 1
                    ' A key counts only when OrigRaspored is nonzero; a worker whose keys all have
                    ' share 0 gets a full-share row added beside them, and the zero-share rows
                    ' stay.
                    If DS.Tables("Kljucevi").Rows(j)("OrigRaspored") <> 0 Then
                        ' Compares the two codes as Objects, so the values must be comparable
                        ' under late binding.
                        If .Rows(i)("SifraRadnika") = DS.Tables("Kljucevi").Rows(j)("SifraDelavca") Then
                            Popunjen = True
                            Exit For
                        End If
                    End If
                Next

                If Not Popunjen Then
                    Dim tempRed As DataRow

                    ' The default key puts the whole share on the worker's own SDU, used both as
                    ' cost centre and as cost carrier.
                    tempRed = DS.Tables("Kljucevi").NewRow
                    ' X is "1" on every default key, so all of them fall into the same X group
                    ' when Kljucevi is summed by X.
                    tempRed("X") = "1"
                    tempRed("SifraDelavca") = DS.Tables("ZaNavision").Rows(i)("SifraRadnika")
                    tempRed("SifraStroskovnegaMesta") = DS.Tables("ZaNavision").Rows(i)("SDU")
                    tempRed("SifraStroskovnegaNosilca") = DS.Tables("ZaNavision").Rows(i)("SDU")
                    ' A share of 1 takes the whole remaining gross. BRUTOCISTI set just below is
                    ' replaced in the apportion loop by the remaining gross times this share.
                    tempRed("OrigRaspored") = 1
                    tempRed("BRUTOCISTI") = DS.Tables("ZaNavision").Rows(i)("BRUTO1")

                    ' The OTI, bonus and commission parts start at zero, so their levels come out
                    ' as 0 and the key's levels reduce to NIVCISTI alone.
                    tempRed("OTIBRUTO") = 0
                    tempRed("BONUSBRUTO") = 0
                    tempRed("COMBRUTO") = 0
                    tempRed("NIVCISTI") = 1
                    tempRed("NIVOTI") = 0
                    tempRed("NIVBONUS") = 0
                    tempRed("NIVCOM") = 0
                    tempRed("NETOCISTI") = 0
                    tempRed("OTINETO") = 0
                    tempRed("BONUSNETO") = 0
                    tempRed("COMNETO") = 0

                    ' The row is added straight away, so if the same worker code appears twice in
                    ' ZaNavision the second occurrence finds this row and no second default key is
                    ' made.
                    DS.Tables("Kljucevi").Rows.Add(tempRed)
                End If


            Next
        End With

        '***Zatim uklanjamo radnike u ključevima, a kojih uopšte nema u obračunu Elvilin,  
        '****i bilježimo ih sa greskom "Za Radnika (Šifra) postoje ključevi ali nije obrađen u Elvilin-u"

        For i = DS.Tables("Kljucevi").Rows.Count - 1 To 0 Step -1
            ' The loop runs from the last row down because RemoveAt shifts later rows up; going
            ' forward would skip the row after each removal.
            ImaKljuceva = False
            For j = 0 To DS.Tables("ZaNavision").Rows.Count - 1
                ' Any payroll row with the same code keeps the key, whatever its OrigRaspored, so
                ' keys with share 0 survive this step.
                If DS.Tables("ZaNavision").Rows(j)("SifraRadnika") = DS.Tables("Kljucevi").Rows(i)("SifraDelavca") Then
                    ImaKljuceva = True
                    Exit For
                End If
            Next
            If Not ImaKljuceva Then
                ' One message per removed key row: a worker with three keys and no payroll
                ' produces three lines.
                greska = greska & "Za radnika: " & DS.Tables("Kljucevi").Rows(i)("SifraDelavca") & " postoje ključevi raspodjele ali ne postoji obračun plaće u ElviLin-u." & vbCrLf
                ' Removal happens before the relation exists, so every key row left has a parent
                ' payroll row and will be filled in the apportion loop.
                DS.Tables("Kljucevi").Rows.RemoveAt(i)
            End If
        Next

        ' Snapshot of the reconciled keys before the apportion columns are added and filled.
        dtKljucevi = DS.Tables("Kljucevi").Copy

        '****POSTAVLJAJU SE RELACIJE U DATASETU

        'odvojena veza po radniku izmedju Rasporeda i ...
        dcRadnik = DS.Tables("ZaNavision").Columns("SifraRadnika")
        dcKljuc = DS.Tables("Kljucevi").Columns("SifraDelavca")
        ' createConstraints is False, so no unique constraint is put on the payroll codes and
        ' duplicate codes do not throw. The two columns must still share one DataType, or the
        ' DataRelation constructor throws.
        relKljuceviPoRadniku = New DataRelation("ZaglavljaStavke", dcRadnik, dcKljuc, False)

        ' Registering the relation makes GetChildRows return, for each payroll row, the key rows
        ' whose SifraDelavca equals its SifraRadnika.
        DS.Relations.Add(relKljuceviPoRadniku)

        '****AZURIRAJUCI RASPORED: OBRACUN

        Dim ImaBruto, ZbirBruto, ZbirNeto, Bruto, NivoCistoBruto, NivoBrutoCisti, NivoNetoCisti, OstatakBrutoCisti, OstalaSumaBrutoCist As Decimal

        ImaBruto = 0
        ZbirBruto = 0
        ZbirNeto = 0
        Bruto = 0
        OstatakBrutoCisti = 0
        OstalaSumaBrutoCist = 0

        '****PREBACUJES POREZ/DOPRINOSE, OSTALO NIJE POTREBNO I TO ZA ODGOVARAJUCE NIVOE
        DS.Tables("Kljucevi").Columns.Add("POREZ", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("DoprinosiFirma", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("DoprinosiRadnik", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("PIOTotal", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("ZDRTotal", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("NEZTotal", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("Voda", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("Nepogode", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("Dodatak1", System.Type.GetType("System.Double"))
        DS.Tables("Kljucevi").Columns.Add("Dodatak2", System.Type.GetType("System.Double"))

        ' SveBonuse, OtiZaRadnika and PoreskaOsnovica are declared once; the loop below assigns
        ' SveBonuse and PoreskaOsnovica afresh for each worker.
        Dim SveBonuse, OtiZaRadnika, PoreskaOsnovica As Decimal

        SveBonuse = 0
        OtiZaRadnika = 0
        PoreskaOsnovica = 0

        With DS.Tables("ZaNavision")
            For i = 0 To .Rows.Count - 1

                drRaspored = DS.Tables("ZaNavision").Rows(i)

                ' After reconciliation this array has at least one key for each payroll row,
                ' because a default key was added wherever none with a nonzero share existed.
                Dim kljuceviRadnika As DataRow() = drRaspored.GetChildRows(relKljuceviPoRadniku)

                ' GetSveBonuseZaRadnika reads the bonus amount for this worker from the keys
                ' table; it is the part of gross taken out of the plain-gross share below.
                SveBonuse = GetSveBonuseZaRadnika(DS.Tables("Kljucevi"), DS.Tables("ZaNavision").Rows(i)("SifraRadnika"))
                Bruto = DS.Tables("ZaNavision").Rows(i)("BRUTO1")

                ' Worked example: BRUTO1 1000 and SveBonuse 200 give NivoCistoBruto 1000,
                ' NivoBrutoCisti 800 / 1000 = 0.8, and Bruto 800.
                NivoCistoBruto = Bruto
                ' NivoBrutoCisti first holds gross without bonuses, and the next line turns it
                ' into a fraction of the full gross.
                NivoBrutoCisti = Bruto - SveBonuse
                NivoBrutoCisti = NivoBrutoCisti / Bruto
                ' From here on Bruto means gross without bonuses, while NivoCistoBruto keeps the
                ' full BRUTO1 for the OTI, bonus and commission levels.
                Bruto = Bruto - SveBonuse

                '****NETO RACUNAM KAO UDIO SA NIVOM BRUTO CISTI sto osigurava da se bonusi
                '****zbrajaju sa OTI bonusima, a da bi vratili onaj odbijeni dio moramo videti
                '****koliki je to neto za samo bonuse, odnosno dodatke
                '****problem moze nastati jer se moze desiti da rasporeditelj zeli da bonus isplati
                '****kao NETO a ne da mu se isplati bruto a da racunovodja vrati ILI ne isplati
                PoreskaOsnovica = DS.Tables("ZaNavision").Rows(i)("NETO")
                ' NivoNetoCisti keeps the full NETO for the extra parts, while PoreskaOsnovica is
                ' cut to the plain-gross share: NETO 700 × 0.8 = 560.
                NivoNetoCisti = PoreskaOsnovica
                PoreskaOsnovica = PoreskaOsnovica * NivoBrutoCisti


                ' GetBrutoKoristi reads an amount for this worker from the Koristi table, and that
                ' amount is taken off before the gross is split over the keys.
                OstatakBrutoCisti = GetBrutoKoristi(DS.Tables("Koristi"), DS.Tables("ZaNavision").Rows(i)("SifraRadnika"))

                ' Continuing the example: Bruto 800 minus a Koristi amount of 100 leaves 700 to
                ' spread over the keys.
                OstalaSumaBrutoCist = Bruto - OstatakBrutoCisti


                For Each aRed As DataRow In kljuceviRadnika
                    ' Each key receives its share of the remainder: OrigRaspored 0.5 gives
                    ' BRUTOCISTI 350.
                    aRed("BRUTOCISTI") = OstalaSumaBrutoCist * aRed("OrigRaspored")
                    '
                    Dim BrutoCisti As Decimal = CType(OstalaSumaBrutoCist * aRed("OrigRaspored"), Decimal)
                    ' NIVCISTI is measured against gross without bonuses (350 / 800 = 0.4375),
                    ' while the three levels below are measured against the full BRUTO1 (OTIBRUTO
                    ' 50 / 1000 = 0.05).
                    aRed("NIVCISTI") = aRed("BRUTOCISTI") / Bruto
                    aRed("NIVOTI") = aRed("OTIBRUTO") / NivoCistoBruto
                    aRed("NIVBONUS") = aRed("BONUSBRUTO") / NivoCistoBruto
                    aRed("NIVCOM") = aRed("COMBRUTO") / NivoCistoBruto
                    ' Net plain pay uses the reduced base (0.4375 × 560 = 245), while the OTI,
                    ' bonus and commission nets use the full NETO (0.05 × 700 = 35).
                    aRed("NETOCISTI") = aRed("NIVCISTI") * PoreskaOsnovica
                    aRed("OTINETO") = aRed("NIVOTI") * NivoNetoCisti
                    aRed("BONUSNETO") = aRed("NIVBONUS") * NivoNetoCisti
                    aRed("COMNETO") = aRed("NIVCOM") * NivoNetoCisti

                    ' BrutoCisti is zero when the key's share is 0 or when nothing remains after
                    ' the Koristi amount. In that case the worker totals are split by the sum of
                    ' the four levels alone, without the NivoBrutoCisti factor.
                    If BrutoCisti = 0 Then
                        ' Each amount is the worker's total times the key's summed levels: with
                        ' POR_IZNOS 100 and levels 0.4375 + 0.05, POREZ is 48.75.
                        aRed("POREZ") = drRaspored("POR_IZNOS") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("DoprinosiFirma") = drRaspored("DOPRINOSIF") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("DoprinosiRadnik") = drRaspored("DOPRINOSIR") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("PIOTotal") = drRaspored("PIOTotal") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("ZDRTotal") = drRaspored("ZDRTotal") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("NEZTotal") = drRaspored("NEZTotal") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("Voda") = drRaspored("PORV") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("Nepogode") = drRaspored("PORN") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        ' Keys taken by this branch carry no meal or transport amount.
                        aRed("Dodatak1") = 0D
                        aRed("Dodatak2") = 0D
                    Else
                        ' Same split scaled by NivoBrutoCisti: 0.8 × 100 × 0.4875 = 39 for the
                        ' example key.
                        aRed("POREZ") = NivoBrutoCisti * drRaspored("POR_IZNOS") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("DoprinosiFirma") = NivoBrutoCisti * drRaspored("DOPRINOSIF") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("DoprinosiRadnik") = NivoBrutoCisti * drRaspored("DOPRINOSIR") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("PIOTotal") = NivoBrutoCisti * drRaspored("PIOTotal") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("ZDRTotal") = NivoBrutoCisti * drRaspored("ZDRTotal") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("NEZTotal") = NivoBrutoCisti * drRaspored("NEZTotal") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("Voda") = NivoBrutoCisti * drRaspored("PORV") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        aRed("Nepogode") = NivoBrutoCisti * drRaspored("PORN") * (aRed("NIVCISTI") + aRed("NIVOTI") + aRed("NIVBONUS") + aRed("NIVCOM"))
                        ' IznosTO_Prevoz reads the amount for this worker under code "204" from
                        ' TOPREVOZ, and the key takes its OrigRaspored share of it; Dodatak2 does
                        ' the same with code "203".
                        aRed("Dodatak1") = IznosTO_Prevoz(DS.Tables("TOPREVOZ"), drRaspored("SifraRadnika"), "204") * aRed("OrigRaspored")
                        aRed("Dodatak2") = IznosTO_Prevoz(DS.Tables("TOPREVOZ"), drRaspored("SifraRadnika"), "203") * aRed("OrigRaspored")
                    End If

                Next

            Next
        End With


        '***** KRAJ: Raspored je uradjen s relacijom, rezultati se nalaze u dtKljuceviDopunjeni

        DS.Tables("Kljucevi").AcceptChanges()
        ' Snapshot of the keys with all apportioned values; the two grouped sums below are built
        ' from the same table.
        dtKljuceviDopunjeni = DS.Tables("Kljucevi").Copy

        '---------------------------------------------

        Dim dtGB As New DataTable
        Dim dtSDS As New DataTable

        ' DataSetHelper.SelectGroupByInto builds each summary table from a field list with SUM
        ' aliases and a group-by list; the aliases name the columns read in the posting sections.
        Dim myHlpr As New DataSetHelper

        ' dtGB holds one row per cost-centre and carrier pair. Later lookups use lower-case names,
        ' which DataTable column lookup still resolves because it ignores case when only one
        ' column matches.
        dtGB = myHlpr.SelectGroupByInto("Projekti", _
                                      DS.Tables("Kljucevi"), _
                                      "SifraStroskovnegaMesta,SifraStroskovnegaNosilca," & _
                                      "SUM(NETOCISTI) NETO,SUM(OTINETO) OTI, SUM(BONUSNETO) BONUS,SUM(COMNETO) COMM," & _
                                      "SUM(POREZ) POREZ,SUM(DoprinosiFirma) DoprinosiFirma,SUM(DoprinosiRadnik) DoprinosiRadnik," & _
                                      "SUM(PIOTotal) PIOTotal,SUM(ZDRTotal) ZDRTotal,SUM(NEZTotal) NEZTotal," & _
                                      "SUM(Voda) VODA,SUM(Nepogode) Nepogode,SUM(Dodatak1) Dodatak1,SUM(Dodatak2) Dodatak2", "", _
                                      "SifraStroskovnegaMesta,SifraStroskovnegaNosilca")

        ' dtSDS sums the same values grouped only by X, so the default keys (X "1") land in one
        ' group together with any other keys having that X.
        dtSDS = myHlpr.SelectGroupByInto("Projekti", _
                                      DS.Tables("Kljucevi"), _
                                      "X,SUM(NETOCISTI) NETO,SUM(OTINETO) OTI, SUM(BONUSNETO) BONUS,SUM(COMNETO) COMM," & _
                                      "SUM(POREZ) POREZ,SUM(DoprinosiFirma) DoprinosiFirma,SUM(DoprinosiRadnik) DoprinosiRadnik," & _
                                      "SUM(PIOTotal) PIOTotal,SUM(ZDRTotal) ZDRTotal,SUM(NEZTotal) NEZTotal," & _
                                      "SUM(Voda) VODA,SUM(Nepogode) Nepogode,SUM(Dodatak1) Dodatak1,SUM(Dodatak2) Dodatak2", "", _
                                      "X")

        '---------------------
        Dim dtResult As New DataTable
        ' Each posting line has an account, cost carrier and centre, an amount, a side (DUGUJE or
        ' POTRAZUJE), a TROSAK or OBAVEZA tag, a worker code and the period.
        With dtResult
            .Columns.Clear()
            .Columns.Add("Konto", Type.GetType("System.String"))
            .Columns.Add("sifrastroskovneganosilca", Type.GetType("System.String"))
            .Columns.Add("sifrastroskovnegamesta", Type.GetType("System.String"))
            .Columns.Add("Iznos", Type.GetType("System.Double"))
            .Columns.Add("DugujePotrazuje", Type.GetType("System.String"))
            .Columns.Add("KontrolaTrosakObaveza", Type.GetType("System.String"))
            .Columns.Add("SifraRadnika", Type.GetType("System.String"))
            .Columns.Add("Mjesec", Type.GetType("System.Int16"))
            .Columns.Add("Dio", Type.GetType("System.Int16"))
            .Columns.Add("Godina", Type.GetType("System.Int16"))
        End With

        ' xmlKonta supplies the account numbers and one cb flag per account; if the file is
        ' missing, dtShema has no rows and the first posting check cannot read Rows(0).
        If File.Exists(xmlKonta) Then
            Dim ds1 As New DataSet("schema")
            ds1.ReadXml(xmlKonta)
            ' Only the first table of the XML is used, and only its first row is read below.
            If ds1.Tables.Count > 0 Then dtShema = ds1.Tables(0).Copy
        End If


        ' One DataRow variable is reused: each NewRow result is filled and added before the next
        ' one is created.
        Dim drNavision As DataRow

        '-----GB---------------------------------------------------

        With dtGB

            ' Each account whose cb flag is True is posted here per cost-centre pair; the SDS
            ' section posts the same account when its flag is False. Every flag is tested as True
            ' in one section and as False in the other, so each account ends up in exactly one of
            ' them.
            For i = 0 To dtGB.Rows.Count - 1
                'Novi Bruto
                If dtShema.Rows(0)("cbnetoT") = True And dtGB.Rows(i)("NETO") <> 0 Then
                    ' Debit of plain net; like most debit lines in this section it is skipped when
                    ' the summed amount is zero.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("netoT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("NETO")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    ' SifraRadnika is "-1" on every line built from grouped sums, since each sum
                    ' mixes workers.
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)

                End If
                'Novi Bruto-oti
                If dtShema.Rows(0)("cbOtiOvtiT") = True And dtGB.Rows(i)("OTI") <> 0 Then
                    ' The OTI, bonus and commission debits follow the same pattern, each with its
                    ' own flag and its own account.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("OtiOvtiT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("OTI")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Bonus-bruto
                If dtShema.Rows(0)("cbBonusT") = True And dtGB.Rows(i)("BONUS") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("bonusT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("BONUS")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Commision-bruto
                If dtShema.Rows(0)("cbCommisionT") = True And dtGB.Rows(i)("COMM") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("commisionT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("COMM")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Novi Neto
                If dtShema.Rows(0)("cbnetoO") = True Then
                    ' The net liability credit has no zero check, so a line is posted even when it
                    ' is 0.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("netoO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    ' The credit is NETO + OTI + BONUS + COMM. When all four debits are posted in
                    ' this section too, the two sides balance: 245 + 35 + 0 + 0 = 280.
                    drNavision("Iznos") = dtGB.Rows(i)("NETO") + dtGB.Rows(i)("OTI") + dtGB.Rows(i)("BONUS") + dtGB.Rows(i)("COMM")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Porez-tros
                If dtShema.Rows(0)("cbporezT") = True And dtGB.Rows(i)("POREZ") <> 0 Then
                    ' Tax is posted as a cost debit and as a liability credit of the same amount,
                    ' each under its own flag; here both are skipped when the tax is zero.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("porezT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("POREZ")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                'Porez-obv
                If dtShema.Rows(0)("cbporezO") = True And dtGB.Rows(i)("POREZ") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("porezO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("POREZ")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dop.-tros
                If dtShema.Rows(0)("cbDopNaPlate") = True And dtGB.Rows(i)("DoprinosiFirma") <> 0 Then
                    ' DoprinosiFirma carries only the employer part that was built from
                    ' DOPRINOSIF, and it is booked as a cost.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("naPlace")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("DoprinosiFirma")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Dop.-Rad
                If dtShema.Rows(0)("cbDopIzPlata") = True And dtGB.Rows(i)("DoprinosiRadnik") <> 0 Then
                    ' Worker contributions are also posted as a debit with the TROSAK tag, under
                    ' the izPlaca account.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("izPlaca")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("DoprinosiRadnik")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Dop.-PIO
                If dtShema.Rows(0)("cbPIO") = True Then
                    ' The PIO, ZDR and NEZ credits carry the combined totals built in the first
                    ' loop, and are posted even when zero.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("PIO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("PIOTotal")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dop.-ZDR
                If dtShema.Rows(0)("cbZDR") = True Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("ZDR")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("ZDRTotal")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Dop.-NEZ
                If dtShema.Rows(0)("cbNEZ") = True Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("NEZ")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("NEZTotal")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dopr.Voda-tros
                If dtShema.Rows(0)("cbVodaT") = True Then '
                    ' The water levy comes as a cost and liability pair of equal amount; the
                    ' Nepogode pair below works the same way, and neither has a zero check.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("vodaT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Voda")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dopr.Voda-obv
                If dtShema.Rows(0)("cbVodaO") = True Then '
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("vodaO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Voda")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Nepogode-tros
                If dtShema.Rows(0)("cbNepT") = True Then '
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("nepogodeT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Nepogode")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Nepogode-obv
                If dtShema.Rows(0)("cbNepO") = True Then '
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("nepogodeO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Nepogode")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Topli obrok
                If dtShema.Rows(0)("cbTopliT") = True And dtGB.Rows(i)("Dodatak1") <> 0 Then
                    ' Meal allowance (Dodatak1) and transport (Dodatak2) pairs are skipped when
                    ' zero, both here and in the SDS section.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("topliT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Dodatak1")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                ' Liability side of the meal pair; it has its own flag, so the two sides can land
                ' in different sections.
                If dtShema.Rows(0)("cbTopliO") = True And dtGB.Rows(i)("Dodatak1") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("topliO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Dodatak1")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Prevoz
                If dtShema.Rows(0)("cbPrevozT") = True And dtGB.Rows(i)("Dodatak2") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("prevozT")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Dodatak2")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                ' Liability side of the transport pair, again under its own flag.
                If dtShema.Rows(0)("cbPrevozO") = True And dtGB.Rows(i)("Dodatak2") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("prevozO")
                    drNavision("sifrastroskovneganosilca") = dtGB.Rows(i)("sifrastroskovneganosilca")
                    drNavision("sifrastroskovnegamesta") = dtGB.Rows(i)("sifrastroskovnegamesta")
                    drNavision("Iznos") = dtGB.Rows(i)("Dodatak2")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

            Next
        End With

        '-----SDS--------------------------------------------------

        With dtSDS

            ' One line per X group, posted for accounts whose flag is False; the cost codes are
            ' "-1" because X groups span cost centres.
            For i = 0 To dtSDS.Rows.Count - 1
                'Novi Bruto
                If dtShema.Rows(0)("cbnetoT") = False And dtSDS.Rows(i)("NETO") <> 0 Then
                    ' Same debit as in the GB section, chosen by the opposite flag value.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("netoT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("NETO")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)

                End If
                'Novi Bruto-oti
                If dtShema.Rows(0)("cbOtiOvtiT") = False And dtSDS.Rows(i)("OTI") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("OtiOvtiT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("OTI")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Bonus-bruto
                If dtShema.Rows(0)("cbBonusT") = False And dtSDS.Rows(i)("BONUS") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("bonusT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("BONUS")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Commision-bruto
                If dtShema.Rows(0)("cbCommisionT") = False And dtSDS.Rows(i)("COMM") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("commisionT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("COMM")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Novi Neto
                If dtShema.Rows(0)("cbnetoO") = False Then
                    ' Unlike the GB section, this credit and the following tax, contribution,
                    ' water and Nepogode lines have no zero check, so zero-amount lines can appear
                    ' here.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("netoO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    ' The credit again equals the sum of the four net debits for the same X group.
                    drNavision("Iznos") = dtSDS.Rows(i)("NETO") + dtSDS.Rows(i)("OTI") + dtSDS.Rows(i)("BONUS") + dtSDS.Rows(i)("COMM")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Porez-tros
                If dtShema.Rows(0)("cbporezT") = False Then
                    ' Tax in this section is posted even when zero, whereas the GB section skips
                    ' it in that case.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("porezT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("POREZ")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                'PorezObv
                If dtShema.Rows(0)("cbporezO") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("porezO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("POREZ")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dop.-Firma
                If dtShema.Rows(0)("cbDopNaPlate") = False Then
                    ' Contributions debits follow the same rule: posted whenever the flag is
                    ' False, whatever the amount.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("naPlace")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("DoprinosiFirma")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Dop.-Radnik
                If dtShema.Rows(0)("cbDopIzPlata") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("izPlaca")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("DoprinosiRadnik")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If


                'Dop.-PIO
                If dtShema.Rows(0)("cbPIO") = False Then
                    ' PIO, ZDR and NEZ totals per X group; their flags decide between this section
                    ' and the GB one.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("PIO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("PIOTotal")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                'Dop.-ZDR
                If dtShema.Rows(0)("cbZDR") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("ZDR")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("ZDRTotal")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)


                End If
                'Dop.-NEZ
                If dtShema.Rows(0)("cbNEZ") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("NEZ")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("NEZTotal")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dopr.Voda-tros
                If dtShema.Rows(0)("cbVodaT") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("vodaT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Voda")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Dopr.Voda-obv
                If dtShema.Rows(0)("cbVodaO") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("vodaO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Voda")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Nepogode-tros
                If dtShema.Rows(0)("cbNepT") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("nepogodeT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Nepogode")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Nepogode-obv
                If dtShema.Rows(0)("cbNepO") = False Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("nepogodeO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Nepogode")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Topli obrok
                If dtShema.Rows(0)("cbTopliT") = False And dtSDS.Rows(i)("Dodatak1") <> 0 Then
                    ' Meal and transport lines keep their zero checks in this section too.
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("topliT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Dodatak1")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                If dtShema.Rows(0)("cbTopliO") = False And dtSDS.Rows(i)("Dodatak1") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("topliO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Dodatak1")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

                'Prevoz
                If dtShema.Rows(0)("cbPrevozT") = False And dtSDS.Rows(i)("Dodatak2") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("prevozT")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Dodatak2")
                    drNavision("DugujePotrazuje") = "DUGUJE"
                    drNavision("KontrolaTrosakObaveza") = "TROSAK"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If
                If dtShema.Rows(0)("cbPrevozO") = False And dtSDS.Rows(i)("Dodatak2") <> 0 Then
                    drNavision = dtResult.NewRow
                    drNavision("Konto") = dtShema.Rows(0)("prevozO")
                    drNavision("sifrastroskovneganosilca") = "-1"
                    drNavision("sifrastroskovnegamesta") = "-1"
                    drNavision("Iznos") = dtSDS.Rows(i)("Dodatak2")
                    drNavision("DugujePotrazuje") = "POTRAZUJE"
                    drNavision("KontrolaTrosakObaveza") = "OBAVEZA"
                    drNavision("SifraRadnika") = "-1"
                    drNavision("Mjesec") = zaMjesec
                    drNavision("Dio") = zaDio
                    drNavision("Godina") = zaGodinu
                    dtResult.Rows.Add(drNavision)
                End If

            Next

        End With
        '----------------------------------

        Dim drReturn, drOstatak As DataRow

        With DS.Tables("ZaNavision")

            ' Deductions are posted per payroll row, outside the GB and SDS split, so they appear
            ' whatever the other flags say.
            For i = 0 To .Rows.Count - 1
                ' Every payroll row gets Oznacen set to 1. Because AcceptChanges ran earlier, this
                ' leaves each row in DS in the Modified state.
                drReturn = DS.Tables("ZaNavision").Rows(i)
                'Provjera
                drReturn("Oznacen") = 1

                ' Rows with a zero deduction add no posting lines.
                If drReturn("Obustave") <> 0 Then
                    '*****OBUSTAVE SE ZBRAJAJU NA NETO**********

                    drOstatak = dtResult.NewRow
                    ' The deduction is credited to the obustaveO liability account.
                    drOstatak("Konto") = dtShema.Rows(0)("obustaveO")
                    drOstatak("sifrastroskovneganosilca") = "-1"
                    drOstatak("sifrastroskovnegamesta") = "-1"
                    drOstatak("Iznos") = drReturn("Obustave")
                    drOstatak("DugujePotrazuje") = "POTRAZUJE"
                    drOstatak("KontrolaTrosakObaveza") = "OBAVEZA"

                    ' cbobustaveO chooses between keeping the worker's code on the line and "-1";
                    ' only this line can carry a real worker code.
                    If dtShema.Rows(0)("cbobustaveO") = True Then
                        drOstatak("SifraRadnika") = drReturn("SifraRadnika")
                    Else
                        drOstatak("SifraRadnika") = "-1"
                    End If

                    drOstatak("Mjesec") = zaMjesec
                    drOstatak("Dio") = zaDio
                    drOstatak("Godina") = zaGodinu
                    dtResult.Rows.Add(drOstatak)

                    '****AKO JE ON TROSAK NA NETO
                    drOstatak = dtResult.NewRow
                    ' A debit of the same amount on netoO offsets the credit, moving the deduction
                    ' out of net pay: Obustave 50 gives POTRAZUJE obustaveO 50 and DUGUJE netoO
                    ' 50.
                    drOstatak("Konto") = dtShema.Rows(0)("netoO")
                    drOstatak("sifrastroskovneganosilca") = "-1"
                    drOstatak("sifrastroskovnegamesta") = "-1"
                    drOstatak("Iznos") = drReturn("Obustave")
                    drOstatak("DugujePotrazuje") = "DUGUJE"
                    drOstatak("KontrolaTrosakObaveza") = "TROSAK"
                    drOstatak("SifraRadnika") = "-1"
                    drOstatak("Mjesec") = zaMjesec
                    drOstatak("Dio") = zaDio
                    drOstatak("Godina") = zaGodinu
                    dtResult.Rows.Add(drOstatak)

                End If

            Next

        End With

        ' All seven tables are only handed to ValtatraExcelForm for review; nothing in this method
        ' writes them to a database. They are, in order: raw payroll, filled payroll, keys,
        ' apportioned keys, dtGB, dtSDS and the posting lines.
        Dim f As New ValtatraExcelForm With {.myPosiljalac = "TEST", _
                                            .dtSource = dtNavisionSirovi, _
                                            .drugiDTzaRBB = dtNavisionPopunjen, _
                                            .dtTest3 = dtKljucevi, _
                                            .dtTest4 = dtKljuceviDopunjeni, _
                                            .dtTest5 = dtGB, _
                                            .dtTest6 = dtSDS, _
                                            .dtTest7 = dtResult}
        ' The warning is shown before the review form, so the removed-key messages appear first.
        If greska <> "" Then WarningMessage(greska)
        ' The review form opens modally with this form as owner, and it is disposed as soon as it
        ' closes.
        f.ShowDialog(Me)
        f.Dispose()

    End Sub

#End Region


End Class
