' Declares numbered identifiers for thirty tables, one of them under two names, for use across the
' helper module.
Imports System.Web
Imports System.ServiceModel
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Partial Module modPomocneFunkcije


    ''' <summary>
    ''' Values run from 1 to 30 with no zero member, so a variable of this type left at its default
    ''' holds 0, which matches no name.
    ''' </summary>
    Public Enum cacheTablice
        tblKonta = 1
        tblObrJed = 2
        tblPartneri = 3
        tblGradovi = 4
        tblKantoni = 5
        tblDrzave = 6
        tblPolitike = 7
        tblKursnaLista = 8
        tblVrsteNaloga = 9
        tblOpisi = 10
        tblSheme = 11
        tblArtikli = 12
        tblArtikalBarKodovi = 13
        ''' <summary>
        ''' This is an alias, so both names equal 13, and code comparing or switching on the value
        ''' cannot tell them apart.
        ''' </summary>
        tblArtikliBarKodovi = tblArtikalBarKodovi
        tblSklad = 14
        tblSkladCijene = 15
        tblSkladUserRights = 16
        tblSkladPOS = 17
        tblArtGrupe = 18
        tblArtKategorije = 19
        tblTarife = 20
        tblNapomene = 21
        tblNaciniPlacanja = 22
        tblGKMaster = 23
        tblTroskovi = 24
        tblStalnaSredstva = 25
        tblSitni = 26
        tblNomGrupe = 27
        tblSSMaster = 28
        tblTarifeCarina = 29
        tblSkladKasaGrupaPrint = 30

    End Enum


End Module
