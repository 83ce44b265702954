' Turns the selected payment orders into fixed-column text for a dot-matrix printer, opens related
' forms, copies a grid row into the editors, and saves the output of the bank export routines.
' PrintajEpson reads the port, header and footer settings from the registry. It then builds one
' text block per selected row, laying fields out with the Spejsiraj helpers, and transliterates
' everything except the ESC "$" position bytes. The result is written to a Latin-1 temp file,
' which is copied onto the port. The export routines share the SFD dialog and write the bytes
' returned by classVirmani, and the supplier dialog returns its rows through a callback that
' merges them into the grid's table.
Imports LineWin
Imports DevExpress.BonusSkins
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.IO
Imports Microsoft.Win32
Imports System.ServiceModel
Imports System.Text

Partial Public Class VirmaniForm
    Inherits XtraForm

    ''' <summary>
    ''' Spreads a value one character per cell. Every character is followed by a space, and indexes
    ''' 2 and 5 get one extra, so "1234567" becomes "1 2 3  4 5 6  7 " with a trailing space. An
    ''' empty value gives an empty string.
    ''' </summary>
    Private Function SpejsirajBUORG(ByVal Ulaz As String) As String
        Dim Rez As String = ""
        Ulaz = NullToPrazno(Ulaz)
        For i As Integer = 0 To Ulaz.Length - 1
            Rez = Rez & Ulaz.Substring(i, 1) & " "
            If i = 2 Then
                Rez = Rez & " "
            ElseIf i = 5 Then
                Rez = Rez & " "
            End If
        Next i

        SpejsirajBUORG = Rez
    End Function
    ''' <summary>
    ''' Groups characters without per-character spacing: a space follows indexes 3, 6 and 9. Twelve
    ''' characters "123456789012" become "1234 567 890 12", in groups of four, three and three, then
    ''' the rest.
    ''' </summary>
    Private Function SpejsirajBPO(ByVal Ulaz As String) As String
        Dim Rez As String = ""
        Ulaz = NullToPrazno(Ulaz)
        For i As Integer = 0 To Ulaz.Length - 1
            Rez = Rez & Ulaz.Substring(i, 1)
            If i = 3 Then
                Rez = Rez & " "
            ElseIf i = 6 Then
                Rez = Rez & " "
            ElseIf i = 9 Then
                Rez = Rez & " "
            End If
        Next i

        SpejsirajBPO = Rez
    End Function
    ''' <summary>
    ''' Adds a space after indexes 2 and 5, so "12345678" becomes "123 456 78". Everything after the
    ''' sixth character stays one group, so "123456789" gives "123 456 789".
    ''' </summary>
    Private Function SpejsirajPNB(ByVal Ulaz As String) As String
        Dim Rez As String = ""
        Ulaz = NullToPrazno(Ulaz)
        For i As Integer = 0 To Ulaz.Length - 1
            Rez = Rez & Ulaz.Substring(i, 1)
            If i = 2 Then
                Rez = Rez & " "
            ElseIf i = 5 Then
                Rez = Rez & " "
            End If
        Next i

        SpejsirajPNB = Rez
    End Function

    ''' <summary>
    ''' Builds one fixed-column text block per selected grid row and sends all of them as a single
    ''' file to the configured printer port. Nothing is built or printed when no row is selected.
    ''' </summary>
    Private Sub PrintajEpson()

        Dim selRows As Integer = 0
        selRows = selektiranO.SelectedCount

        If selRows = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim i As Integer = 0
        Dim myRow As DataRow
        Dim FISKData As New StringBuilder
        Dim myData As String = ""
        Dim sData As String = ""
        Dim SubStrData As String = ""

        Dim DanT As String = ""
        Dim MjesecT As String = ""
        Dim GodinaT As String = ""

        Dim myPort As String = ""
        Dim myHeader As Integer = 0
        Dim myFooter As Integer = 0

        ' Each of the three settings reopens the same key. If the key is missing, OpenSubKey
        ' returns Nothing and GetValue throws, so the catch supplies the same default GetValue
        ' would: port LPT1, no header lines and two footer lines.
        Dim myReg As RegistryKey = Nothing
        Dim strValue As String = "0"
        Try
            myReg = Registry.CurrentUser.OpenSubKey("Software\lorneTra\BelneRio", False)
            strValue = myReg.GetValue("VirmaniDOS_Port", "LPT1")
        Catch ex As Exception
            strValue = "LPT1"
        End Try

        myPort = strValue

        ' The key is closed before each reopen, so at most one handle from this method is open at
        ' a time.
        If myReg IsNot Nothing Then myReg.Close()
        Try
            myReg = Registry.CurrentUser.OpenSubKey("Software\lorneTra\BelneRio", False)
            strValue = myReg.GetValue("VirmaniDOS_Header", "0")
        Catch ex As Exception
            strValue = "0"
        End Try

        myHeader = CShort(strValue)


        If myReg IsNot Nothing Then myReg.Close()
        Try
            myReg = Registry.CurrentUser.OpenSubKey("Software\lorneTra\BelneRio", False)
            strValue = myReg.GetValue("VirmaniDOS_Footer", "2")
        Catch ex As Exception
            strValue = "2"
        End Try

        myFooter = CShort(strValue)


        If myReg IsNot Nothing Then myReg.Close()
        GView.ClearColumnsFilter()

        ' Each record runs in this order: header blank lines, three payer lines, two purpose
        ' lines, the amount, three recipient lines, the place and date line, the period and type
        ' lines, the municipality and organisation line, the reference line, then footer blank
        ' lines.
        For i = 0 To selektiranO.SelectedCount - 1
            myRow = CType(selektiranO.GetSelectedRow(i), DataRowView).Row
            myData = ""
            For CRLF = 1 To myHeader
                myData = myData & vbCrLf
            Next
            ' Long texts are cut into 30-character slices over up to three lines. A 70-character
            ' payer gives characters 0–29, 30–59 and 60–69, the last padded to 30; anything past
            ' character 90 is dropped.
            SubStrData = NullToPrazno(myRow.Item("VI_UPLATIO"))
            If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_UPLATIO"))
            If SubStrData.Length > 30 Then
                SubStrData = SubStrData.Substring(30)
                If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            Else
                SubStrData = ""
            End If
            ' The first account is placed by absolute printer positions from SpejsirajRN_Epson, so
            ' the twelve spaces before it do not decide its column.
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & "            " & SpejsirajRN_Epson(myRow.Item("VI_RAC1")) & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_UPLATIO"))
            If SubStrData.Length > 60 Then
                SubStrData = SubStrData.Substring(60)
                If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            Else
                SubStrData = ""
            End If
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & "            " & vbCrLf


            SubStrData = NullToPrazno(myRow.Item("VI_SVRHA"))
            If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            ' The second account uses SpejsirajRN, not the positioned Epson variant, so its column
            ' follows from the 30-character purpose slice plus twelve spaces.
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & "            " & SpejsirajRN(myRow.Item("VI_RAC2")) & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_SVRHA"))
            If SubStrData.Length > 30 Then
                SubStrData = SubStrData.Substring(30)
                If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            Else
                SubStrData = ""
            End If
            ' The purpose gets only two slices, so characters past 60 are dropped, and an extra
            ' line break leaves a blank line before the amount.
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & vbCrLf & vbCrLf

            ' The " = " prefix and the formatted amount are padded together, so the amount's last
            ' character falls at column 70.
            SubStrData = " = " & FormatNumber(NullToNula(myRow.Item("VI_KM")), -1)
            myData = myData & SubStrData.PadLeft(70) & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_PRIM"))
            If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_PRIM"))
            If SubStrData.Length > 30 Then
                SubStrData = SubStrData.Substring(30)
                If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            Else
                SubStrData = ""
            End If
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_PRIM"))
            If SubStrData.Length > 60 Then
                SubStrData = SubStrData.Substring(60)
                If SubStrData.Length > 30 Then SubStrData = SubStrData.Substring(0, 30)
            Else
                SubStrData = ""
            End If

            ' The BPO grouping from SpejsirajBPO follows the third recipient slice after fourteen
            ' spaces, on the same line.
            myData = myData & SubStrData.ToString.PadRight(30).ToUpper & "              " & SpejsirajBPO(NullToPrazno(myRow.Item("VI_BPO"))) & vbCrLf

            myData = myData & vbCrLf

            ' The place is upper-cased before it is cut to 15 characters, indented by ten spaces
            ' and padded to 15, so the date always starts at column 26.
            SubStrData = NullToPrazno(myRow.Item("VI_MJESTO")).ToUpper
            If SubStrData.Length > 15 Then SubStrData = SubStrData.Substring(0, 15)
            myData = myData & "          " & SubStrData.PadRight(15)

            ' An empty date keeps eight spaces in its place. Otherwise it prints as day, two
            ' spaces, month, one space, then the year's last two digits; day 5 and month 3 give
            ' "05  03 " followed by those two digits.
            SubStrData = NullToPrazno(myRow.Item("VI_DATUM"))
            If SubStrData = "" Then
                SubStrData = "        "
            Else
                DanT = DateAndTime.Day(myRow.Item("VI_DATUM")).ToString.PadLeft(2, "0")
                MjesecT = Month(myRow.Item("VI_DATUM")).ToString.PadLeft(2, "0")
                GodinaT = Year(myRow.Item("VI_DATUM")).ToString.Substring(2, 2)

                SubStrData = DanT & "  " & MjesecT & " " & GodinaT
            End If

            myData = myData & SubStrData

            ' When VI_OD is empty the value stays empty and PadLeft(41) prints 41 spaces, keeping
            ' the line length fixed. The same holds for VI_DO with 75.
            SubStrData = NullToPrazno(myRow.Item("VI_OD"))
            If SubStrData <> "" Then
                DanT = DateAndTime.Day(myRow.Item("VI_OD")).ToString.PadLeft(2, "0")
                MjesecT = Month(myRow.Item("VI_OD")).ToString.PadLeft(2, "0")
                GodinaT = Year(myRow.Item("VI_OD")).ToString.Substring(2, 2)

                SubStrData = DanT & "  " & MjesecT & " " & GodinaT
            End If
            myData = myData & SubStrData.PadLeft(41) & vbCrLf

            ' The payment type from SpejsirajVP gets a line of its own, right-aligned to end at
            ' column 58.
            SubStrData = SpejsirajVP(NullToPrazno(myRow.Item("VI_VRSTAP")))
            SubStrData = SubStrData.PadLeft(58)
            myData = myData & SubStrData & vbCrLf

            SubStrData = NullToPrazno(myRow.Item("VI_DO"))
            If SubStrData <> "" Then
                DanT = DateAndTime.Day(myRow.Item("VI_DO")).ToString.PadLeft(2, "0")
                MjesecT = Month(myRow.Item("VI_DO")).ToString.PadLeft(2, "0")
                GodinaT = Year(myRow.Item("VI_DO")).ToString.Substring(2, 2)

                SubStrData = DanT & "  " & MjesecT & " " & GodinaT
            End If
            SubStrData = SubStrData.PadLeft(75)
            myData = myData & SubStrData & vbCrLf

            myData = myData & vbCrLf

            ' Municipality and organisation share one line, right-aligned in fields of 51 and 27
            ' characters.
            SubStrData = Spejsiraj(NullToPrazno(myRow.Item("VI_OPCINA")))
            myData = myData & SubStrData.PadLeft(51)

            SubStrData = SpejsirajBUORG(NullToPrazno(myRow.Item("VI_BUORG")))
            myData = myData & SubStrData.PadLeft(27) & vbCrLf

            myData = myData & vbCrLf
            ' A blank line comes first, then the reference number grouped by SpejsirajPNB and
            ' right-aligned to end at column 56.
            SubStrData = SpejsirajPNB(NullToPrazno(myRow.Item("VI_PNB")))
            myData = myData & SubStrData.PadLeft(56) & vbCrLf

            For CRLF = 1 To myFooter
                myData = myData & vbCrLf
            Next

            ' AppendLine adds one more line end after the footer breaks, so consecutive records
            ' are separated by myFooter blank lines plus one.
            FISKData.AppendLine(myData)

        Next i

        Dim tmpFile As String
        ' If the old temp file cannot be deleted, a second name built with nNow() is used instead
        ' of overwriting it.
        tmpFile = Path.GetTempPath() & "Virman_loc.txt"
        If File.Exists(tmpFile) = True Then
            Try
                File.Delete(tmpFile)
            Catch ex As Exception
                tmpFile = Path.GetTempPath() & "Virman_loc_" & nNow() & ".txt"
            End Try
        End If

        Dim myText As String = ""
        myText = FISKData.ToString

        ' The two position bytes after each ESC "$" are kept as they are; only the text around them
        ' is transliterated and upper-cased.
        Dim dijelovi() As String = myText.Split(Chr(27))
        For j As Integer = 0 To dijelovi.Length - 1
            ' The j > 0 test is needed because the first piece comes before any ESC. A piece
            ' shorter than three characters holds no full position, so it is transliterated whole.
            If j > 0 AndAlso dijelovi(j).StartsWith("$") AndAlso dijelovi(j).Length >= 3 Then
                dijelovi(j) = dijelovi(j).Substring(0, 3) & XYFisk(dijelovi(j).Substring(3), True)
            Else
                dijelovi(j) = XYFisk(dijelovi(j), True)
            End If
        Next
        myText = String.Join(Chr(27), dijelovi)
        ' Latin-1 writes each character below 256 as that one byte, so the position bytes reach the
        ' port unchanged.
        File.WriteAllText(tmpFile, myText, System.Text.Encoding.GetEncoding(28591))

        Try
            ' The file is copied onto the configured port name with overwrite on. A failure shows
            ' the exception message and ends the method.
            File.Copy(tmpFile, myPort, True)
            System.Threading.Thread.Sleep(100)
        Catch exI As Exception
            MsgBox(exI.Message)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Places each account character by putting ESC, "$" and its computed position as two bytes in front
    ''' of it, rather than padding with spaces. An empty input gives an empty result.
    ''' </summary>
    Private Function SpejsirajRN_Epson(ByVal Ulaz As String) As String
        Dim Rez As String = ""
        Ulaz = NullToPrazno(Ulaz)
        Dim TMP As String = ""
        For i As Integer = 0 To Ulaz.Length - 1
            ' The position starts at 108 and grows by 240/25.4, about 9.45, per character, and
            ' CInt rounds it: index 0 gives 108, 1 gives 117, 2 gives 127 and 3 gives 136.
            TMP = CInt(108 + i * 4 * 60 / 25.4)
            ' The position goes out low byte first, then high byte. Index 16 gives 259, sent as 3
            ' then 1; below index 16 the high byte is 0.
            Rez = Rez & Chr(27) & "$" & ChrW(CInt(TMP) Mod 256) & ChrW(CInt(TMP) \ 256) & Ulaz.Substring(i, 1)

        Next i

        SpejsirajRN_Epson = Rez
    End Function
    ''' <summary>
    ''' Builds the binary digits by repeated halving, putting each remainder in front. 6 gives
    ''' remainders 0, 1, 1 and returns "110". Zero skips the loop and returns an empty string.
    ''' </summary>
    Public Shared Function IntToBin(ByVal intValue As Integer) As String
        Dim binaryValue As New System.Text.StringBuilder
        Dim remainder As Integer

        Do While intValue <> 0
            remainder = intValue Mod 2
            intValue \= 2
            binaryValue.Insert(0, remainder.ToString)
        Loop

        IntToBin = binaryValue.ToString()
    End Function

    ''' <summary>
    ''' Opens the plate form as a sibling MDI child with no proposed header and shows it
    ''' non-modally. It opens only when the user's mnuPlate right for gFirmaGUID is not zero.
    ''' </summary>
    Private Sub IzPlata()
        Dim frm As Form
        If GetUser.UserRights(gFirmaGUID).mnuPlate = 0 Then Exit Sub

        frm = New VirmaniPlateForm
        frm.MdiParent = Me.MdiParent
        CType(frm, VirmaniPlateForm).predlozeniZagID = 0
        frm.Show()

    End Sub

    ''' <summary>
    ''' The dialog gets an empty copy of the grid table's columns, since Clone copies structure
    ''' only. It returns chosen rows through VirmaniDobavljaciCallback, and Using disposes it once
    ''' it closes.
    ''' </summary>
    Private Sub VirmaniDobavljaci()
        SetHourGlass(True)
        Using Forma As New VirmaniDobavForm
            Forma.SetDobavljaciCallback = AddressOf VirmaniDobavljaciCallback
            Forma.dtPrenos = CType(GControl.DataSource, DataTable).Clone()
            Forma.ShowDialog()
        End Using
    End Sub

    Private Sub VirmaniDobavljaciCallback(ByVal dodajDT As DataTable)
        ' Merge adds the returned rows to the grid's table. AcceptChanges then marks every row in
        ' that table unchanged, so the merged rows no longer count as added.
        CType(GControl.DataSource, DataTable).Merge(dodajDT)
        GControl.RefreshDataSource()
        CType(GControl.DataSource, DataTable).AcceptChanges()
        ButtonsEnabled()
    End Sub


    ''' <summary>
    ''' Starts a new record prefilled from the focused row. It does nothing when the edit button is
    ''' disabled or when no data row is focused, which is the case for a negative handle.
    ''' </summary>
    Private Sub KOPIRAJ()
        If btnIzmjeni.Enabled = False Then Exit Sub

        If GView.FocusedRowHandle < 0 Then Exit Sub

        ClearFields()
        ' The copy gets a fresh id from NewInt and row index 0 rather than the source row's
        ' values, and the window is locked before the fields are filled.
        myID = NewInt()
        myRowIndex = 0
        LockBasicWindow(True)

        txtVI_UPLATIO.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_UPLATIO)
        txtVI_SVRHA.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_SVRHA)
        txtVI_PRIM.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_PRIM)
        txtVI_MJESTO.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_MJESTO)

        ' Only the date cells pass through NullToDatumPrazan; the other cells are assigned to the
        ' editors as returned by the grid.
        txtVI_DATUM.EditValue = NullToDatumPrazan(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_DATUM))

        txtVI_RAC1.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_RAC1)
        txtVI_RAC2.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_RAC2)

        ceVI_KM.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_KM)

        txtVI_HITNO.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_HITNO)
        txtVI_BPO.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_BPO)
        txtVI_VRSTAU.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VRSTAU)
        txtVI_VRSTAP.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VRSTAP)
        txtVI_OPCINA.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_OPCINA)
        txtVI_BUORG.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_BUORG)
        txtVI_PNB.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_PNB)

        txtVI_OD.EditValue = NullToDatumPrazan(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_OD))
        txtVI_DO.EditValue = NullToDatumPrazan(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_DO))
        ' The stored type value is used directly as the combo index, so it has to fall within
        ' cboTipVirmana's items.
        cboTipVirmana.SelectedIndex = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_TIPVIRMANA)

        txtVI_UPLATIO.Select()

        txtVI_UPLATIO.Focus()

        ' Marks the filled form as a new record rather than as an edit of the focused row.
        isNew = True

    End Sub

    ''' <summary>
    ''' Most export routines below share one pattern. They set the shared SFD dialog's filter and
    ''' extension, and only on OK write the bytes returned by the matching classVirmani export, so
    ''' cancelling writes nothing.
    ''' </summary>
    Private Sub EXPORT()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "csv"
        SFD.Filter = "CSV Files (*.csv)|*.csv"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_CSV())
        End If

    End Sub

    Private Sub EXPOR_CSV_BA()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "csv"
        SFD.Filter = "CSV Files (*.csv)|*.csv"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_CSV_BA())
        End If

    End Sub

    ''' <summary>
    ''' bVrsta is passed unchanged to Export_XML, which decides what it changes in the output.
    ''' </summary>
    Private Sub ExportXML(ByVal bVrsta As Boolean)
        SFD.FilterIndex = 0
        SFD.DefaultExt = "xml"
        SFD.Filter = "XML Files (*.xml)|*.xml"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_XML(bVrsta))
        End If
    End Sub

    ''' <summary>
    ''' isBL defaults to 0 and is passed unchanged to Export_Hypo.
    ''' </summary>
    Private Sub ExportHypo(Optional ByVal isBL As Short = 0)
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_Hypo(isBL))
        End If
    End Sub

    Private Sub ExportRBB()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_Raiffeisen())
        End If
    End Sub

    Private Sub ExportINTESA()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_Intesa())
        End If
    End Sub

    ''' <summary>
    ''' CheckSum defaults to 0 and is passed unchanged to Export_TKDIS.
    ''' </summary>
    Private Sub ExportTKDIS(Optional ByVal CheckSum As Short = 0)
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_TKDIS(CheckSum))
        End If
    End Sub

    Private Sub ExportUnicredit()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_Unicredit())
        End If
    End Sub

    Private Sub ExportUni_Selraria()

        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        ' An empty vSkraceni is passed to Export_Unicredit_eExport, and its value is not read
        ' afterwards.
        Dim vSkraceni As String = System.String.Empty

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_Unicredit_eExport(vSkraceni))
        End If
    End Sub

    Private Sub ExportSberbank()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_Sberbank())
        End If
    End Sub

    Private Sub ExportUnion()
        Dim fileData As Byte()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"
        Dim sOdgovor As String = ""
        ' Unlike the other routines, this one runs the export before the dialog opens, so the
        ' export happens even if the user cancels. sOdgovor is not read afterwards.
        fileData = classVirmani.Export_Union(sOdgovor)

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, fileData)
        End If
    End Sub

    Private Sub ExportSELRENEX()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Here any failure in the export or the write is caught and shown in full, stack trace
            ' included, instead of leaving the method as an exception. The ProCredit and Sparkasse
            ' routines do the same.
            Try
                File.WriteAllBytes(SFD.FileName, classVirmani.Export_SELRENEX())
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub ExportProCreditPlace()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "csv"
        SFD.Filter = "CSV Files (*.csv)|*.csv"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                File.WriteAllBytes(SFD.FileName, classVirmani.Export_ProCreditPlace())
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub ExportProCreditPUZ()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                File.WriteAllBytes(SFD.FileName, classVirmani.Export_ProCreditPUZ())
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub ExportSparkasse()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                File.WriteAllBytes(SFD.FileName, classVirmani.Export_Sparkasse())
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub ExportMFBanka()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "xml"
        SFD.Filter = "XML Files (*.xml)|*.xml"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_MFBanka())
        End If
    End Sub

    Private Sub ExportMojaBanka()
        SFD.FilterIndex = 0
        SFD.DefaultExt = "xml"
        SFD.Filter = "XML Files (*.xml)|*.xml"

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllBytes(SFD.FileName, classVirmani.Export_MojaBanka())
        End If
    End Sub

End Class
