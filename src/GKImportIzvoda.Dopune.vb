' Members of GKImportIzvoda that its code uses but none of its pieces declares.

Partial Public Class GKImportIzvoda

    ''' <summary>
    ''' Positions in cboBanke of the statement layouts that ReadFile names; the other positions
    ''' (7, 8, 10, 11, 13 to 18, 21, 22, 24 to 26) are matched by number.
    ''' </summary>
    Private Enum GKbanke
        ID_Izvoda_RaiffeisenBank = 0
        ID_Izvoda_UniCredit_banka = 1
        ID_Izvoda_GintasHalcom_SKB = 2
        ID_Izvoda_HyposNOV_Izvod = 3
        ID_Izvoda_PrivBank = 4
        ID_Izvoda_SparKasse = 5
        ID_Izvoda_PrivBankaMIN = 6
        ID_Izvoda_Sberbank_SBERAIOTXT = 9
        ID_Izvoda_PrivRed_banka_AD_Bem = 12
        ID_Izvoda_Vakuf = 19
        ID_Izvoda_ZapadnaHrvatska = 20
        ID_Izvoda_RaiffeisenSvePrivr = 23
    End Enum

End Class
