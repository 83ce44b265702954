' This partial form keeps two lists of named label templates, one for Zebra labels and one for
' HTML (A4) labels, each held in a DataTable and saved to its own XML file together with its
' schema. GetZebraFile and GetHTMLFile either load the table from its file or build an empty one
' and write it out. PopulateCboZebraFiles and PopulateCboHTMLFiles then bind the table to a lookup
' combo that stores the row ID and shows the name. Picking an entry copies that row into the
' editors, and the save buttons ask for a name, insert or overwrite a row, and rewrite the whole
' file. Columns are named after the editors' Name properties, so renaming a control breaks reading
' files saved before the rename.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Partial Public Class RMLabeleUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Full paths of the two XML files; they must be set before the Get functions or the save
    ''' handlers run.
    ''' </summary>
    Private _putDoXMLZebra As String
    Private _putDoXMLHtml As String
    ''' <summary>
    ''' Loading from an existing file replaces these with new table instances, so the combos must be
    ''' bound only after the Get functions have run.
    ''' </summary>
    Private _ZebraSource As System.Data.DataTable
    Private _HTMLSource As System.Data.DataTable

    Public Delegate Sub SnimiPromjeneDelegat(iNacin As Short)

    ''' <summary>
    ''' Saves the current Zebra editor values under a name the user types, overwriting a same-named
    ''' template after confirmation, then rewrites the XML file.
    ''' </summary>
    Private Sub btnZebraSnimi_Click(sender As Object, e As EventArgs) Handles btnZebraSnimi.Click

        ShowInputForm("Unesite naziv labele.", False, "lorneTra EDI - Nova Zebra Labela")
        ' ShowInputForm leaves the typed text in gInputFormOdogovor; an empty or whitespace answer
        ' cancels without touching the table or file.
        If String.IsNullOrWhiteSpace(gInputFormOdogovor) Then Return

        Dim oRow As DataRow
        Dim insertFlag As Boolean = True
        Dim sLabelaNaziv As String = gInputFormOdogovor
        Dim sLabelaID As String = ""
        With cboZebraFile.Properties
            ' Names are matched through the combo's display text, so a name already in the list
            ' selects the overwrite path with that row's ID, and answering No leaves everything
            ' unchanged.
            If .GetKeyValueByDisplayText(sLabelaNaziv) <> Nothing Then
                insertFlag = False
                sLabelaID = .GetKeyValueByDisplayText(sLabelaNaziv)
                ShowYesNo(LR(883, -1) & " " & sLabelaNaziv, "", LR(21, -1), False)
                If gYesNo = ENUM_YES_NO.NO Then Return
            End If
        End With

        If insertFlag = True Then
            oRow = _ZebraSource.NewRow()
            ' Format "N" gives 32 hex digits without dashes, which becomes the primary key value.
            oRow("ZEB_ID") = System.Guid.NewGuid.ToString("N")
        Else
            oRow = _ZebraSource.Rows.Find(sLabelaID)
            oRow.AcceptChanges()
        End If

        oRow("ZEB_NAME") = sLabelaNaziv
        ' Each field is addressed by the editor's own Name, matching the columns built in
        ' GetZebraFile; the values rely on implicit conversion to the column types.
        oRow(spinMarginRight.Name) = spinMarginRight.Value
        oRow(spinMarginLeft.Name) = spinMarginLeft.Value
        oRow(spinMarginTop.Name) = spinMarginTop.Value
        oRow(spinMarginBottom.Name) = spinMarginBottom.Value
        oRow(spinWidth.Name) = spinWidth.Value
        oRow(spinHeight.Name) = spinHeight.Value
        ' The font is stored as its position in the combo, not its name, so a saved template only
        ' points to the same font while the list keeps its order.
        oRow(cboZebraFont.Name) = cboZebraFont.ItemIndex
        oRow(spinFont.Name) = spinFont.Value
        oRow(txtZebraHTML.Name) = txtZebraHTML.Text
        oRow(chkZebraEAN.Name) = chkZebraEAN.Checked
        oRow(txtEAN13LokacijaVelicina.Name) = txtEAN13LokacijaVelicina.Text
        oRow(chkZerbaCode128.Name) = chkZerbaCode128.Checked
        oRow(txtCode128LokacijaVelicina.Name) = txtCode128LokacijaVelicina.Text
        ' This column is typed String, so a value such as 25 is stored as the text "25".
        oRow(spinDuzinaNaziva.Name) = spinDuzinaNaziva.Value

        If insertFlag = True Then
            ' Only new rows are added; an existing row was already edited in place through Find.
            _ZebraSource.Rows.Add(oRow)
        End If

        _ZebraSource.AcceptChanges()

        With New System.Data.DataSet("Nodes")
            ' A copy is added because the loaded table already belongs to the DataSet it came
            ' from, and a DataTable can belong to only one DataSet. WriteSchema keeps the column
            ' types and key so the file reloads with the same shape.
            .Tables.Add(_ZebraSource.Copy)
            .WriteXml(_putDoXMLZebra, XmlWriteMode.WriteSchema)
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Loads the chosen Zebra template into the editors; the combo's EditValue is the ZEB_ID,
    ''' thanks to the ValueMember set in PopulateCboZebraFiles.
    ''' </summary>
    Private Sub cboZebraFile_EditValueChanged(sender As Object, e As EventArgs) Handles cboZebraFile.EditValueChanged

        If cboZebraFile.EditValue Is Nothing Then Return
        ' An empty table has nothing to look up, so the editors keep their current values.
        If _ZebraSource.Rows.Count > 0 = False Then Exit Sub

        Dim z As Object = cboZebraFile.EditValue
        ' Find depends on the primary key that GetZebraFile sets on ZEB_ID.
        Dim row As DataRow = _ZebraSource.Rows.Find(z)
        row.AcceptChanges()

        spinMarginRight.Value = row(spinMarginRight.Name)
        spinMarginLeft.Value = row(spinMarginLeft.Name)
        spinMarginTop.Value = row(spinMarginTop.Name)
        spinMarginBottom.Value = row(spinMarginBottom.Name)
        spinWidth.Value = row(spinWidth.Name)
        spinHeight.Value = row(spinHeight.Name)
        cboZebraFont.ItemIndex = row(cboZebraFont.Name)
        spinFont.Value = row(spinFont.Name)
        txtZebraHTML.Text = row(txtZebraHTML.Name)
        chkZebraEAN.Checked = row(chkZebraEAN.Name)
        txtEAN13LokacijaVelicina.Text = row(txtEAN13LokacijaVelicina.Name)
        chkZerbaCode128.Checked = row(chkZerbaCode128.Name)
        txtCode128LokacijaVelicina.Text = row(txtCode128LokacijaVelicina.Name)
        ' The stored text from the String column is turned back into the spin editor's number by
        ' implicit conversion.
        spinDuzinaNaziva.Value = row(spinDuzinaNaziva.Name)

    End Sub

    ''' <summary>
    ''' Binds the Zebra table to its lookup combo; each call appends another Naziv column, so it is
    ''' meant to run once, after GetZebraFile.
    ''' </summary>
    Private Sub PopulateCboZebraFiles()

        With cboZebraFile.Properties

            .DataSource = Me._ZebraSource
            .ShowHeader = False
            .ShowFooter = False
            ' The popup is at least 60 pixels wide, grows to fit the names, and shows 7 rows
            ' before scrolling.
            .PopupFormMinSize = New System.Drawing.Size(60, 0)
            .PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
            ' The ID is the edit value used by Find, and the name is the display text that the
            ' save handler searches.
            .ValueMember = "ZEB_ID"
            .DisplayMember = "ZEB_NAME"

            Dim col1 As New LookUpColumnInfo("ZEB_NAME", "Naziv", 60)
            cboZebraFile.Properties.Columns.Add(col1)

            cboZebraFile.Properties.DropDownRows = 7

        End With

    End Sub

    ''' <summary>
    ''' Returns the Zebra template table, creating the file with an empty schema when it does not
    ''' exist yet.
    ''' </summary>
    Private Function GetZebraFile() As DataTable

        If IO.File.Exists(_putDoXMLZebra) = False Then
            ' In this branch columns are added to the table already in _ZebraSource, so the field
            ' must already hold a DataTable instance.
            _ZebraSource.Columns.Add("ZEB_ID", Type.GetType("System.String"))
            _ZebraSource.Columns.Add("ZEB_NAME", Type.GetType("System.String"))
            _ZebraSource.Columns.Add(spinMarginRight.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(spinMarginLeft.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(spinMarginTop.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(spinMarginBottom.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(spinWidth.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(spinHeight.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(cboZebraFont.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(spinFont.Name.ToString, Type.GetType("System.Int32"))
            _ZebraSource.Columns.Add(txtZebraHTML.Name.ToString, Type.GetType("System.String"))
            _ZebraSource.Columns.Add(chkZebraEAN.Name.ToString, Type.GetType("System.Boolean"))
            _ZebraSource.Columns.Add(txtEAN13LokacijaVelicina.Name.ToString, Type.GetType("System.String"))
            _ZebraSource.Columns.Add(chkZerbaCode128.Name.ToString, Type.GetType("System.Boolean"))
            _ZebraSource.Columns.Add(txtCode128LokacijaVelicina.Name.ToString, Type.GetType("System.String"))
            _ZebraSource.Columns.Add(spinDuzinaNaziva.Name.ToString, Type.GetType("System.String"))

            _ZebraSource.PrimaryKey = New DataColumn() {_ZebraSource.Columns("ZEB_ID")}
            _ZebraSource.AcceptChanges()

            With New System.Data.DataSet("Nodes")
                ' The table itself joins this DataSet and stays a member after Dispose, which is
                ' why the save handler writes a copy instead.
                .Tables.Add(_ZebraSource)
                .WriteXml(_putDoXMLZebra, XmlWriteMode.WriteSchema)
                .Dispose()
            End With

        Else

            With New DataSet
                .ReadXml(_putDoXMLZebra)
                ' Only the first table of the file is used; it replaces the field, so earlier
                ' references to the old instance go stale.
                _ZebraSource = .Tables(0)
                ' The key is set again after reading so that Rows.Find works on the loaded table.
                _ZebraSource.PrimaryKey = New DataColumn() {_ZebraSource.Columns("ZEB_ID")}
                _ZebraSource.AcceptChanges()
                .Dispose()
            End With

        End If

        GetZebraFile = _ZebraSource

    End Function

    ''' <summary>
    ''' Same scheme as GetZebraFile for the A4 editors, with three extra Int32 columns at the end;
    ''' here the maximum length column is Int32, unlike the String column on the Zebra side.
    ''' </summary>
    Private Function GetHTMLFile() As DataTable

        If IO.File.Exists(_putDoXMLHtml) = False Then
            _HTMLSource.Columns.Add("HTML_ID", Type.GetType("System.String"))
            _HTMLSource.Columns.Add("HTML_NAME", Type.GetType("System.String"))
            _HTMLSource.Columns.Add(A4_MarginLeft.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_MarginRight.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_MarginTop.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_MarginBottom.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_Width.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_Height.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_FontName.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_FontSize.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_HTML.Name.ToString, Type.GetType("System.String"))
            _HTMLSource.Columns.Add(A4_EAN.Name.ToString, Type.GetType("System.Boolean"))
            _HTMLSource.Columns.Add(A4_EANLokacijaVelicina.Name.ToString, Type.GetType("System.String"))
            _HTMLSource.Columns.Add(A4_CODE128.Name.ToString, Type.GetType("System.Boolean"))
            _HTMLSource.Columns.Add(A4_CODE128LokacijaVelicina.Name.ToString, Type.GetType("System.String"))
            _HTMLSource.Columns.Add(A4_Horizonalno.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_Vertiklano.Name.ToString, Type.GetType("System.Int32"))
            _HTMLSource.Columns.Add(A4_MaxDuzina.Name.ToString, Type.GetType("System.Int32"))

            _HTMLSource.PrimaryKey = New DataColumn() {_HTMLSource.Columns("HTML_ID")}
            _HTMLSource.AcceptChanges()

            With New System.Data.DataSet("Nodes")
                .Tables.Add(_HTMLSource)
                .WriteXml(_putDoXMLHtml, XmlWriteMode.WriteSchema)
                .Dispose()
            End With

        Else

            With New DataSet
                .ReadXml(_putDoXMLHtml)
                ' As with the Zebra file, the loaded table replaces the field, so
                ' PopulateCboHTMLFiles must run afterwards.
                _HTMLSource = .Tables(0)
                _HTMLSource.PrimaryKey = New DataColumn() {_HTMLSource.Columns("HTML_ID")}
                _HTMLSource.AcceptChanges()
                .Dispose()
            End With

        End If

        GetHTMLFile = _HTMLSource
    End Function

    ''' <summary>
    ''' Copies the selected HTML template into the A4 editors, keyed by HTML_ID; nothing happens
    ''' when the selection is empty or the table has no rows.
    ''' </summary>
    Private Sub cboHTMLFile_EditValueChanged(sender As Object, e As EventArgs) Handles cboHTMLFile.EditValueChanged

        If cboHTMLFile.EditValue Is Nothing Then Return
        If _HTMLSource.Rows.Count > 0 = False Then Exit Sub

        Dim z As Object = cboHTMLFile.EditValue
        Dim row As DataRow = _HTMLSource.Rows.Find(z)
        row.AcceptChanges()

        A4_MarginLeft.Value = row(A4_MarginLeft.Name)
        A4_MarginRight.Value = row(A4_MarginRight.Name)
        A4_MarginTop.Value = row(A4_MarginTop.Name)
        A4_MarginBottom.Value = row(A4_MarginBottom.Name)
        A4_Width.Value = row(A4_Width.Name)
        A4_Height.Value = row(A4_Height.Name)
        ' Restores the font combo by saved position, matching how btnHTMLSnimi_Click stores it.
        A4_FontName.ItemIndex = row(A4_FontName.Name)
        A4_FontSize.Value = row(A4_FontSize.Name)
        A4_HTML.Text = row(A4_HTML.Name)
        A4_EAN.Checked = row(A4_EAN.Name)
        A4_EANLokacijaVelicina.Text = row(A4_EANLokacijaVelicina.Name)
        A4_CODE128.Checked = row(A4_CODE128.Name)
        A4_CODE128LokacijaVelicina.Text = row(A4_CODE128LokacijaVelicina.Name)
        A4_Horizonalno.Value = row(A4_Horizonalno.Name)
        A4_Vertiklano.Value = row(A4_Vertiklano.Name)
        A4_MaxDuzina.Value = row(A4_MaxDuzina.Name)

    End Sub

    ''' <summary>
    ''' Binds the HTML table to its combo the same way as the Zebra combo; calling it again adds a
    ''' duplicate Naziv column.
    ''' </summary>
    Private Sub PopulateCboHTMLFiles()

        With cboHTMLFile.Properties

            .DataSource = Me._HTMLSource
            .ShowHeader = False
            .ShowFooter = False
            .PopupFormMinSize = New System.Drawing.Size(60, 0)
            .PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
            .ValueMember = "HTML_ID"
            .DisplayMember = "HTML_NAME"

            Dim col1 As New LookUpColumnInfo("HTML_NAME", "Naziv", 60)
            cboHTMLFile.Properties.Columns.Add(col1)

            cboHTMLFile.Properties.DropDownRows = 7

        End With

    End Sub

    ''' <summary>
    ''' Mirrors btnZebraSnimi_Click for the A4 editors: the typed name selects insert or confirmed
    ''' overwrite, and the whole table is written back to the HTML file.
    ''' </summary>
    Private Sub btnHTMLSnimi_Click(sender As Object, e As EventArgs) Handles btnHTMLSnimi.Click

        ShowInputForm("Unesite naziv labele.", False, "lorneTra EDI - Nova HTML Labela")
        If String.IsNullOrWhiteSpace(gInputFormOdogovor) Then Return

        Dim oRow As DataRow
        Dim insertFlag As Boolean = True
        Dim sLabelaNaziv As String = gInputFormOdogovor
        Dim sLabelaID As String = ""
        With cboHTMLFile.Properties
            If .GetKeyValueByDisplayText(sLabelaNaziv) <> Nothing Then
                insertFlag = False
                sLabelaID = .GetKeyValueByDisplayText(sLabelaNaziv)
                ShowYesNo(LR(883, -1) & " " & sLabelaNaziv, "", LR(21, -1), False)
                If gYesNo = ENUM_YES_NO.NO Then Return
            End If
        End With

        If insertFlag = True Then
            oRow = _HTMLSource.NewRow()
            oRow("HTML_ID") = System.Guid.NewGuid.ToString("N")
        Else
            ' HTML_ID comes from the combo's key lookup, so this row exists in the bound table.
            oRow = _HTMLSource.Rows.Find(sLabelaID)
            oRow.AcceptChanges()
        End If

        oRow("HTML_NAME") = sLabelaNaziv
        oRow(A4_MarginLeft.Name) = A4_MarginLeft.Value
        oRow(A4_MarginRight.Name) = A4_MarginRight.Value
        oRow(A4_MarginTop.Name) = A4_MarginTop.Value
        oRow(A4_MarginBottom.Name) = A4_MarginBottom.Value
        oRow(A4_Width.Name) = A4_Width.Value
        oRow(A4_Height.Name) = A4_Height.Value
        oRow(A4_FontName.Name) = A4_FontName.ItemIndex
        oRow(A4_FontSize.Name) = A4_FontSize.Value
        oRow(A4_HTML.Name) = A4_HTML.Text
        oRow(A4_EAN.Name) = A4_EAN.Checked
        oRow(A4_EANLokacijaVelicina.Name) = A4_EANLokacijaVelicina.Text
        oRow(A4_CODE128.Name) = A4_CODE128.Checked
        oRow(A4_CODE128LokacijaVelicina.Name) = A4_CODE128LokacijaVelicina.Text
        oRow(A4_Horizonalno.Name) = A4_Horizonalno.Value
        oRow(A4_Vertiklano.Name) = A4_Vertiklano.Value
        oRow(A4_MaxDuzina.Name) = A4_MaxDuzina.Value

        If insertFlag = True Then
            _HTMLSource.Rows.Add(oRow)
        End If

        _HTMLSource.AcceptChanges()

        With New System.Data.DataSet("Nodes")
            ' A copy is written for the same DataSet-membership reason as in the Zebra save.
            .Tables.Add(_HTMLSource.Copy)
            .WriteXml(_putDoXMLHtml, XmlWriteMode.WriteSchema)
            .Dispose()
        End With

    End Sub

End Class
