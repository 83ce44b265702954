' Module-level helpers that the screens' save callbacks share.

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' The end of a background save of a grid row (SnimiZagEnd/SnimiStaEnd of classRMSnimiZagAsync
    ''' and classRMSnimiStaAsync): with a message the row added under the temporary OldID is
    ''' removed and the message shown (a number is an LR text); otherwise the row takes the saved
    ''' newID. True when the save succeeded.
    ''' </summary>
    Friend Function ZavrsiSnimanjeReda(ByVal view As DevExpress.XtraGrid.Views.Base.ColumnView, ByVal colID As DevExpress.XtraGrid.Columns.GridColumn,
                                       ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String) As Boolean
        Dim rowHandle As Integer = view.LocateByValue(0, colID, OldID)
        Dim imaRed As Boolean = rowHandle <> Integer.MinValue AndAlso rowHandle >= 0
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If imaRed Then view.DeleteRow(rowHandle)
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage)))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Return False
        End If
        If imaRed Then view.SetRowCellValue(rowHandle, colID, newID)
        Return True
    End Function

    ''' <summary>
    ''' Fills a year box: the journal entries given as value/caption pairs (the first one chosen),
    ''' and, online, the years that hold documents of kind VD, merged in later from a background
    ''' thread through callback (classRMZag.PopulateCBOGodina). The caption column is added once
    ''' (bDodaoKol). Returns the thread, or Nothing offline.
    ''' </summary>
    Friend Function PopuniCboGodina(ByVal forma As DevExpress.XtraEditors.XtraForm, ByVal cbo As DevExpress.XtraEditors.LookUpEdit, ByVal dt As DataTable, ByVal VD As Short,
                                    ByVal callback As PravilaIzvodaDelegat, ByRef bDodaoKol As Boolean, ByVal ParamArray dnevnici() As String) As Threading.Thread
        dt.Columns.Clear()
        dt.Rows.Clear()
        dt.Columns.Add("DD", GetType(String))
        dt.Columns.Add("Naziv", GetType(String))
        For i As Integer = 0 To dnevnici.Length - 2 Step 2
            dt.Rows.Add(dnevnici(i), dnevnici(i + 1))
        Next

        Dim nit As Threading.Thread = Nothing
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim cg As New classRMZag With {.ClientForm = forma, .P09_RMZ_VD = VD, .CallClientCallback = callback}
            nit = PokreniUPozadini(AddressOf cg.PopulateCBOGodina, "Godine")
        End If

        cbo.Properties.DataSource = dt
        cbo.Properties.ValueMember = "DD"
        cbo.Properties.DisplayMember = "Naziv"
        If Not bDodaoKol Then
            cbo.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70))
            bDodaoKol = True
        End If
        cbo.EditValue = dnevnici(0)
        Return nit
    End Function

    ''' <summary>
    ''' The buttons of a document screen: in the journal a header can always be added, a header
    ''' needs to be focused for changing it or adding lines, lines are needed for changing one and
    ''' for posting; in the archive nothing is added or changed. Printing needs lines.
    ''' </summary>
    Friend Sub OmoguciDugmadDokumenta(ByVal dnevnik As Boolean, ByVal imaZag As Boolean, ByVal imaSta As Boolean,
                                      ByVal noviZag As Control, ByVal izmjeniZag As Control, ByVal novaSta As Control,
                                      ByVal izmjeniSta As Control, ByVal knjizi As Control, ByVal print As Control)
        noviZag.Enabled = dnevnik
        izmjeniZag.Enabled = dnevnik AndAlso imaZag
        novaSta.Enabled = dnevnik AndAlso imaZag
        izmjeniSta.Enabled = dnevnik AndAlso imaSta
        knjizi.Enabled = dnevnik AndAlso imaSta
        print.Enabled = imaSta
    End Sub

    ''' <summary>Binds a table to a grid and focuses and selects its first row, if it has one.</summary>
    Friend Sub VeziIFokusirajPrvi(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal dt As DataTable)
        grid.DataSource = dt
        view.ClearSelection()
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            view.FocusedRowHandle = 0
            view.SelectRow(0)
        End If
    End Sub

    ''' <summary>Starts posao on a named background thread (one that does not keep the program alive) and returns it.</summary>
    Friend Function PokreniUPozadini(ByVal posao As Threading.ThreadStart, ByVal ime As String) As Threading.Thread
        Dim nit As New Threading.Thread(posao) With {.Name = ime, .IsBackground = True}
        nit.Start()
        Return nit
    End Function

    ''' <summary>
    ''' A year box value as the header queries take it: "Dnevnik" gives kind 0; "X-Y" kind 1 with
    ''' GOD = X and GOD1 = Y; a plain year N kind 2 with GOD1 = N.
    ''' </summary>
    Friend Sub GodineIzVrijednosti(ByVal vrijednost As Object, ByRef TipGodine As Int16, ByRef GOD As Int16, ByRef GOD1 As Int16)
        If vrijednost = "Dnevnik" Then
            TipGodine = 0
            GOD = 0
            GOD1 = 0
        ElseIf Not IsNumeric(vrijednost) Then
            TipGodine = 1
            Dim godina() As String = vrijednost.ToString.Split("-")
            GOD = godina(0).ToString
            GOD1 = godina(1).ToString
        Else
            TipGodine = 2
            GOD = 0
            GOD1 = vrijednost
        End If
    End Sub

End Module
