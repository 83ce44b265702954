' Lets the user assign OPOS receipt printers and copy counts to each group of the current
' warehouse and register, then save them. On load it lists the OPOS POS printers through
' PosExplorer and binds the grid to the group list from classPOSKasa. The side buttons cycle
' device names and copy counts into text boxes. "Save current" writes those boxes into the focused
' row and moves to the next row. Save stamps warehouse and register onto every row, sends the
' whole table to classPOSKasa and, on success, queues background work. The isLoading flag keeps
' row-change handling quiet while the form is being built.
Imports Microsoft.PointOfService
Imports DevExpress.XtraGrid.Views.Base
Imports System.Threading

''' <summary>
''' Forma pomoću koje se biraju vezni uređaji
''' </summary>
Public Class TouchPOSPomPrinteri
    ''' <summary>
    ''' Read in Load, so it must be set before the form is shown; the exact value "POS" hides the
    ''' second printer, its copies and the kitchen controls.
    ''' </summary>
    Friend myPozivalac As String
    ''' <summary>
    ''' True only during Load, so focus changes raised by binding the grid do not copy row values
    ''' into the text boxes.
    ''' </summary>
    Private isLoading As Boolean

    Private PE As PosExplorer
    ''' <summary>
    ''' Index of the device that the next btnPOS1 click shows; brojKlikova2 does the same for
    ''' btnPOS2, and each wraps to zero on its own.
    ''' </summary>
    Private brojKlikova1 As Integer = 0
    Private brojKlikova2 As Integer = 0
    Private devCol As DeviceCollection

    Private Sub TouchPOSPomPrinteri_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()

        ' An enumeration failure is swallowed and devCol stays Nothing, so both POS buttons then
        ' do nothing.
        Try
            PE = New PosExplorer
            devCol = PE.GetDevices(DeviceType.PosPrinter, DeviceCompatibilities.Opos)
        Catch
        End Try
        PopulateGrid()

        If myPozivalac = "POS" Then
            btnKuhinjski.Visible = False
            cePreuzmiSaGrida.Visible = False
            LabelControl4.Visible = False
            txtPOS2.Visible = False
            btnPOS2.Visible = False
            LabelControl3.Visible = False
            txtKopije2.Visible = False
            btnKopije2.Visible = False
        End If

        isLoading = False
    End Sub
    Private Sub Resursi()
        colAGP_NAZIV.Caption = LR(341, -1)
        colSKG_POS1.Caption = "POS 1"
        colSKG_POS2.Caption = "POS 2"
        colSKG_KOPIJE1.Caption = "Kopije"
        colSKG_KOPIJE2.Caption = "Kopije"
        colSKG_KUHINJSKINACIN.Caption = "Kuhinjski"

        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = LR(2827, 0)
        btnSnimiTrenutni.Text = LR(16, 0)
    End Sub
    Private Sub PopulateGrid()

        GCC.DataSource = classPOSKasa.POS_PomocniPrinteriGrupeLista_LINQ(GetKasa.Skladiste, (GetKasa.Kasa))


    End Sub

    Private Sub btnOtkazi_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As System.Object, e As System.EventArgs) Handles btnSnimi.Click

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim myDT As New DataTable("Snimi")
            ' The new table is discarded: myDT becomes the grid's bound table itself, so the added
            ' columns and stamped values also appear in the grid's data.
            myDT = DirectCast(GCC.DataSource, DataTable)

            ' Adds any missing key columns so every row carries the current warehouse and register
            ' before saving.
            If Not myDT.Columns.Contains("SKG_SKLADISTE") Then myDT.Columns.Add("SKG_SKLADISTE", GetType(Short))
            If Not myDT.Columns.Contains("SKG_KASA") Then myDT.Columns.Add("SKG_KASA", GetType(Short))

            For i As Integer = 0 To myDT.Rows.Count - 1

                myDT.Rows(i)("SKG_SKLADISTE") = (GetKasa.Skladiste)
                myDT.Rows(i)("SKG_KASA") = (GetKasa.Kasa)

            Next
            ' Marks every row Unchanged after stamping, so the table passed to the save call has
            ' no pending row states.
            myDT.AcceptChanges()

            Dim myMSG As String = String.Empty

            myDT.TableName = "SnimiGrupe"

            myMSG = classPOSKasa.POS_SnimiKasaGrupaPrint(myDT)

            ' A non-empty message means the save was refused; it is shown and the background work
            ' is not queued.
            If Not String.IsNullOrEmpty(myMSG) Then
                WarningMessage(myMSG)
                Exit Sub
            End If

            Dim myWork As WaitCallback = AddressOf classSklad.QueueSkladKasaGrupaPrint

            ' Runs on the thread pool with the argument 2, and the click returns without waiting
            ' for it.
            ThreadPool.QueueUserWorkItem(myWork, 2)

        Else

            OpcijaNijeDostupnaUOffLine()


        End If

    End Sub

    Private Sub btnPOS1_Click(sender As System.Object, e As System.EventArgs) Handles btnPOS1.Click

        If devCol IsNot Nothing Then

            If devCol.Count > 0 Then


                ' Shows the current device and advances the index, so with 3 devices successive
                ' clicks show devices 0, 1, 2, 0.
                txtPOS1.Text = DajImeOPOSPrintera(devCol.Item(brojKlikova1))

                brojKlikova1 += 1
                If brojKlikova1 > devCol.Count - 1 Then
                    brojKlikova1 = 0
                End If
            End If
        End If
    End Sub

    Private Sub btnPOS2_Click(sender As System.Object, e As System.EventArgs) Handles btnPOS2.Click

        If devCol IsNot Nothing Then

            If devCol.Count > 0 Then


                txtPOS2.Text = DajImeOPOSPrintera(devCol.Item(brojKlikova2))

                brojKlikova2 += 1
                If brojKlikova2 > devCol.Count - 1 Then
                    brojKlikova2 = 0
                End If
            End If
        End If
    End Sub

    Private Sub btnKopije1_Click(sender As System.Object, e As System.EventArgs) Handles btnKopije1.Click

        ' Blank or non-numeric text becomes 1; a number is rounded by CInt, incremented, and
        ' wrapped to 0 once above 4, so "4" gives 0 and "2" gives 3.
        If Not String.IsNullOrWhiteSpace(txtKopije1.Text) Then

            If IsNumeric(txtKopije1.Text) Then

                txtKopije1.Text = CInt(txtKopije1.Text) + 1

                If CInt(txtKopije1.Text) > 4 Then
                    txtKopije1.Text = 0
                End If
            Else
                txtKopije1.Text = 1
            End If
        Else
            txtKopije1.Text = 1
        End If

    End Sub

    Private Sub btnKopije2_Click(sender As System.Object, e As System.EventArgs) Handles btnKopije2.Click
        If Not String.IsNullOrWhiteSpace(txtKopije2.Text) Then

            If IsNumeric(txtKopije2.Text) Then

                txtKopije2.Text = CInt(txtKopije2.Text) + 1

                If CInt(txtKopije2.Text) > 4 Then
                    txtKopije2.Text = 0
                End If
            Else
                txtKopije2.Text = 1
            End If
        Else
            txtKopije2.Text = 1
        End If
    End Sub

    Private Function DajImeOPOSPrintera(ByVal Uredjaj As DeviceInfo) As String

        Dim myPosPrinter As String = KombinujIme(Uredjaj.LogicalNames)

        ' Fallback order is the joined logical names, then the service object name, then the
        ' description.
        If myPosPrinter.Length = 0 Then myPosPrinter = Uredjaj.ServiceObjectName
        If myPosPrinter.Length = 0 Then myPosPrinter = Uredjaj.Description


        Return (myPosPrinter)
    End Function
    ''' <summary>
    ''' Joins names with ";" between them and no trailing separator; an empty array gives an empty
    ''' string.
    ''' </summary>
    Private Function KombinujIme(ByVal imena As String()) As String
        Dim s As String = ""
        For Each n As String In imena
            If s.Length > 0 Then s += ";"
            s += n
        Next
        Return s
    End Function

    Private Sub gView_FocusedRowChanged(sender As System.Object, e As FocusedRowChangedEventArgs) Handles gView.FocusedRowChanged
        If isLoading Then Exit Sub

        ' Copies the focused row into the edit boxes only when the user has opted in with the
        ' checkbox.
        If cePreuzmiSaGrida.Checked = True Then

            txtPOS1.Text = gView.GetFocusedRowCellValue(colSKG_POS1)
            txtPOS2.Text = gView.GetFocusedRowCellValue(colSKG_POS2)
            txtKopije1.Text = gView.GetFocusedRowCellValue(colSKG_KOPIJE1)
            txtKopije2.Text = gView.GetFocusedRowCellValue(colSKG_KOPIJE2)
            btnKuhinjski.Checked = BitUBoolean(gView.GetFocusedRowCellValue(colSKG_KUHINJSKINACIN))



        End If
    End Sub

    Private Sub btnSnimiTrenutni_Click(sender As System.Object, e As System.EventArgs) Handles btnSnimiTrenutni.Click

        If gView.RowCount > 0 Then
            ' Skips the grid's invalid-row handle and its auto-filter row handle, which hold no
            ' group data.
            If gView.FocusedRowHandle <> Int32.MinValue And gView.FocusedRowHandle <> -2147483646 Then
                Dim InRow As Integer = gView.FocusedRowHandle


                gView.SetRowCellValue(InRow, colSKG_POS1, txtPOS1.Text)
                gView.SetRowCellValue(InRow, colSKG_POS2, txtPOS2.Text)
                gView.SetRowCellValue(InRow, colSKG_KOPIJE1, txtKopije1.Text)
                gView.SetRowCellValue(InRow, colSKG_KOPIJE2, txtKopije2.Text)
                gView.SetRowCellValue(InRow, colSKG_KUHINJSKINACIN, BooleanUBit(btnKuhinjski.Checked))


                gView.RefreshRow(InRow)

                ' Moves focus to the next row so repeated presses fill rows in order; on the last
                ' row focus stays put.
                If InRow < gView.RowCount - 1 Then
                    gView.FocusedRowHandle = InRow + 1
                    gView.SelectRow(InRow + 1)
                    GCC.ForceInitialize()
                    gView.MakeRowVisible(InRow + 1)
                End If
            End If
        End If
    End Sub

    Private Sub btnKuhinjski_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnKuhinjski.CheckedChanged
        ' The button image shows the toggle state: index 1 when checked, 0 when not.
        If btnKuhinjski.Checked = True Then
            btnKuhinjski.ImageIndex = 1
        Else
            btnKuhinjski.ImageIndex = 0
        End If

    End Sub

End Class
