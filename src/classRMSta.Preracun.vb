''' <summary>
''' The price recalculation of one line: the screens copy their editors into the fields, name
''' the editor the user changed, and read the fields back. Margin is VPC less NC (in percent of
''' NC), tax is the rate on VPC, MPC is VPC with tax; line values are unit values times quantity.
''' </summary>
Partial Public Class classRMSta

    Private Shared Function ImeIzvora(ByVal Polje As String) As String
        Return NullToPrazno(Polje).ToLower
    End Function

    ''' <summary>Margin from NC and VPC, tax and MPC from VPC.</summary>
    Private Sub MarzaIPorezIzVPC()
        P10_RMS_MARZA = P11_RMS_VPC - P09_RMS_NC
        If P09_RMS_NC <> 0 Then
            F10_RMS_MARZAPOS = P10_RMS_MARZA / P09_RMS_NC * 100
        Else
            F10_RMS_MARZAPOS = 100
        End If
        P19_RMS_POREZ = P11_RMS_VPC * P18_RMS_POREZPOS / 100
        P12_RMS_MPC = P11_RMS_VPC + P19_RMS_POREZ
    End Sub

    ''' <summary>VPC taken back out of MPC (the retail price holds).</summary>
    Private Sub VPCIzMPC()
        P11_RMS_VPC = P12_RMS_MPC / (1 + P18_RMS_POREZPOS / 100)
    End Sub

    ''' <summary>
    ''' Calculation (receipt) line. FC is the supplier's price, POPUSTPOS/POPUSTV his discount,
    ''' IZLAZNV the net FC, IZLAZMARZAV the net FC at the rate IZLAZPOREZV, IZLAZVPV the net FC of the
    ''' line; NC is that plus the dependent costs. The prices hold unless the margin or a price
    ''' was edited; in a retail warehouse the MPC holds.
    ''' </summary>
    Public Sub PreracunKalkSta(ByVal Polje As String, ByVal VrstaSkladista As VrsteSkladista)
        Dim ime As String = ImeIzvora(Polje)
        Dim kurs As Decimal = P28_RMS_IZLAZPOREZV
        If kurs = 0 Then kurs = 1

        If ime <> "cenca" Then
            Select Case ime
                Case "cepopusta", "cepopust"
                    If P07_RMS_FC <> 0 Then P13_RMS_POPUSTPOS = P14_RMS_POPUSTV / P07_RMS_FC * 100
                Case "cenetofca", "cenetofc"
                    P14_RMS_POPUSTV = P07_RMS_FC - P25_RMS_IZLAZNV
                    If P07_RMS_FC <> 0 Then P13_RMS_POPUSTPOS = P14_RMS_POPUSTV / P07_RMS_FC * 100
                Case "netofcstavka"
                    If P04_RMS_ULAZ <> 0 Then P25_RMS_IZLAZNV = P27_RMS_IZLAZVPV / P04_RMS_ULAZ
                    P14_RMS_POPUSTV = P07_RMS_FC - P25_RMS_IZLAZNV
                    If P07_RMS_FC <> 0 Then P13_RMS_POPUSTPOS = P14_RMS_POPUSTV / P07_RMS_FC * 100
                Case Else
                    P14_RMS_POPUSTV = P07_RMS_FC * P13_RMS_POPUSTPOS / 100
            End Select
            P25_RMS_IZLAZNV = P07_RMS_FC - P14_RMS_POPUSTV
            P26_RMS_IZLAZMARZAV = P25_RMS_IZLAZNV * kurs
            P27_RMS_IZLAZVPV = P25_RMS_IZLAZNV * P04_RMS_ULAZ
            P09_RMS_NC = P26_RMS_IZLAZMARZAV + P08_RMS_ZAVISNI_NIV
        End If

        Select Case ime
            Case "cemarzaposa", "cemarzapos"
                P11_RMS_VPC = P09_RMS_NC * (1 + F10_RMS_MARZAPOS / 100)
            Case "cemarzaa", "cemarza"
                P11_RMS_VPC = P09_RMS_NC + P10_RMS_MARZA
            Case "cevpca", "cevpc"
            Case "cempca", "cempc"
                VPCIzMPC()
            Case Else
                If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then VPCIzMPC()
        End Select
        MarzaIPorezIzVPC()

        P20_RMS_ULAZNV = P09_RMS_NC * P04_RMS_ULAZ
        P21_RMS_ULAZMARZAV = P10_RMS_MARZA * P04_RMS_ULAZ
        P22_RMS_ULAZVPV = P11_RMS_VPC * P04_RMS_ULAZ
        P23_RMS_ULAZPOREZV = P19_RMS_POREZ * P04_RMS_ULAZ
        P24_RMS_ULAZMPV = P12_RMS_MPC * P04_RMS_ULAZ
    End Sub

    ''' <summary>
    ''' Invoice (issue) line. The discount is taken off VPC in a wholesale warehouse and off MPC in
    ''' a retail one; IzlaznaCijenaVPC/MPC come back as the unit prices after the discount (the
    ''' VPC after discount is also an input when "ceVPCPopust" was edited). POREZ is the unit tax
    ''' on the discounted price, IZLAZVPV/IZLAZPOREZV/IZLAZMPV the line values.
    ''' </summary>
    Public Sub PreracunFaktSta(ByVal Polje As String, ByVal VrstaSkladista As VrsteSkladista, ByRef IzlaznaCijenaVPC As Decimal, ByRef IzlaznaCijenaMPC As Decimal)
        Dim ime As String = ImeIzvora(Polje)
        Dim faktor As Decimal = 1 + P18_RMS_POREZPOS / 100
        Dim maloprodaja As Boolean = (VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste)

        Select Case ime
            Case "cemarzapos"
                P11_RMS_VPC = P09_RMS_NC * (1 + F10_RMS_MARZAPOS / 100)
                P12_RMS_MPC = P11_RMS_VPC * faktor
            Case "cemarza"
                P11_RMS_VPC = P09_RMS_NC + P10_RMS_MARZA
                P12_RMS_MPC = P11_RMS_VPC * faktor
            Case "cevpc"
                P12_RMS_MPC = P11_RMS_VPC * faktor
            Case Else
                If maloprodaja Then P11_RMS_VPC = P12_RMS_MPC / faktor Else P12_RMS_MPC = P11_RMS_VPC * faktor
        End Select
        P10_RMS_MARZA = P11_RMS_VPC - P09_RMS_NC
        If P09_RMS_NC <> 0 Then
            F10_RMS_MARZAPOS = P10_RMS_MARZA / P09_RMS_NC * 100
        Else
            F10_RMS_MARZAPOS = 100
        End If

        Dim osnova As Decimal = If(maloprodaja, P12_RMS_MPC, P11_RMS_VPC)
        Select Case ime
            Case "cepopust"
            Case "cevpcpopust"
                If maloprodaja Then
                    P14_RMS_POPUSTV = P12_RMS_MPC - IzlaznaCijenaVPC * faktor
                Else
                    P14_RMS_POPUSTV = P11_RMS_VPC - IzlaznaCijenaVPC
                End If
            Case Else
                P14_RMS_POPUSTV = osnova * P13_RMS_POPUSTPOS / 100
        End Select
        If osnova <> 0 Then P13_RMS_POPUSTPOS = P14_RMS_POPUSTV / osnova * 100

        If maloprodaja Then
            IzlaznaCijenaMPC = P12_RMS_MPC - P14_RMS_POPUSTV
            IzlaznaCijenaVPC = IzlaznaCijenaMPC / faktor
        Else
            IzlaznaCijenaVPC = P11_RMS_VPC - P14_RMS_POPUSTV
            IzlaznaCijenaMPC = IzlaznaCijenaVPC * faktor
        End If
        P19_RMS_POREZ = IzlaznaCijenaMPC - IzlaznaCijenaVPC

        P25_RMS_IZLAZNV = P09_RMS_NC * P05_RMS_IZLAZ
        P26_RMS_IZLAZMARZAV = (IzlaznaCijenaVPC - P09_RMS_NC) * P05_RMS_IZLAZ
        P27_RMS_IZLAZVPV = IzlaznaCijenaVPC * P05_RMS_IZLAZ
        P28_RMS_IZLAZPOREZV = P19_RMS_POREZ * P05_RMS_IZLAZ
        P29_RMS_IZLAZMPV = P27_RMS_IZLAZVPV + P28_RMS_IZLAZPOREZV
    End Sub

    ''' <summary>
    ''' Other documents: a unit price or a line value was edited; the other unit prices follow
    ''' (in a retail warehouse the MPC holds), and the input and output line values are the unit
    ''' prices times the input and output quantities.
    ''' </summary>
    Public Sub PreracunOstaliSta(ByVal Polje As String, ByVal VrstaSkladista As VrsteSkladista)
        Select Case ImeIzvora(Polje)
            Case "ceulaznv"
                If P04_RMS_ULAZ <> 0 Then P09_RMS_NC = P20_RMS_ULAZNV / P04_RMS_ULAZ
            Case "ceizlaznv"
                If P05_RMS_IZLAZ <> 0 Then P09_RMS_NC = P25_RMS_IZLAZNV / P05_RMS_IZLAZ
            Case "ceulazmpv"
                If P04_RMS_ULAZ <> 0 Then P12_RMS_MPC = P24_RMS_ULAZMPV / P04_RMS_ULAZ
                VPCIzMPC()
            Case "ceizlazmpv"
                If P05_RMS_IZLAZ <> 0 Then P12_RMS_MPC = P29_RMS_IZLAZMPV / P05_RMS_IZLAZ
                VPCIzMPC()
            Case "cempc"
                VPCIzMPC()
            Case "cevpc"
            Case Else
                If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then VPCIzMPC()
        End Select
        MarzaIPorezIzVPC()

        P20_RMS_ULAZNV = P09_RMS_NC * P04_RMS_ULAZ
        P21_RMS_ULAZMARZAV = P10_RMS_MARZA * P04_RMS_ULAZ
        P22_RMS_ULAZVPV = P11_RMS_VPC * P04_RMS_ULAZ
        P23_RMS_ULAZPOREZV = P19_RMS_POREZ * P04_RMS_ULAZ
        P24_RMS_ULAZMPV = P12_RMS_MPC * P04_RMS_ULAZ
        P25_RMS_IZLAZNV = P09_RMS_NC * P05_RMS_IZLAZ
        P26_RMS_IZLAZMARZAV = P10_RMS_MARZA * P05_RMS_IZLAZ
        P27_RMS_IZLAZVPV = P11_RMS_VPC * P05_RMS_IZLAZ
        P28_RMS_IZLAZPOREZV = P19_RMS_POREZ * P05_RMS_IZLAZ
        P29_RMS_IZLAZMPV = P12_RMS_MPC * P05_RMS_IZLAZ
    End Sub

End Class
