''' <summary>
''' NSC fiscal printers take text command files. Every call builds its file in TEMP and then copies
''' it into the printer's out folder: Prodaja.txt for a receipt, Komande.txt for every other
''' command. Each line is one command, "code,1,______,_,__;" followed by its fields separated by
''' ";", the same layout as the F-Link files (classFLink) with the printer's numeric command codes.
''' The printer answers in Odgovor.txt in the in folder; TouchPOSForm and FakturePrintForm read
''' the receipt number from the reply to command 56 there.
''' Both files have fixed names, so calls must not overlap. Everything but the periodic report and
''' the duplicates is sent as for Config printers (classConfig).
''' </summary>
Public Class classNSCtxt
    Inherits classConfig

    ''' <summary>
    ''' Periodic report between two dates, both given as ddMMyy.
    ''' </summary>
    Friend Overloads Sub PeriodicniIzvjestaj(ByVal OutFolder As String, ByVal OdDatuma As String, ByVal DoDatuma As String, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_PERIODICNI & OdDatuma & ";" & DoDatuma & ";")
        PosaljiPrinteru(OutFolder, FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Duplicate of the fiscal receipt with number BrojBF (firmware 3.14 and later take the number).
    ''' </summary>
    Friend Sub PrintajDuplikatRacuna_Firmware314(ByVal BrojBF As Integer, ByRef strErr As String)
        PrintajDuplikatRacuna(BrojBF, strErr)
    End Sub

    ''' <summary>
    ''' Duplicate of the refund receipt with number BrojRF.
    ''' </summary>
    Friend Sub PrintajDuplikatReklamiranogRacuna_Firmware314(ByVal BrojRF As Integer, ByRef strErr As String)
        PrintajDuplikatReklamiranogRacuna(BrojRF, strErr)
    End Sub

End Class
