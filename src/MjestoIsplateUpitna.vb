' Lets the user pick a payment place (a bank name) from the cached active partners of type "256"
' and hands the choice back through a string callback. Loading the form fills the lookup and sets
' the captions. OK passes the selected bank name to the callback and closes the form; Cancel
' passes an empty string.
Imports DevExpress.XtraEditors

Public Class MjestoIsplateUpitna

    Private Sub MjestoIsplateUpitna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateLookupMjestaIsplate()
        lblMjestoIsplate.Text = LR(304)
        btnOtkazi.Text = LR(15)
        Me.Text = LR(304)
    End Sub

    ''' <summary>
    ''' Receives the result; it is set only through the write-only StringCallback property.
    ''' </summary>
    Dim _calbackString As SetJedanStringDelegat
    Public WriteOnly Property StringCallback As SetJedanStringDelegat
        Set(ByVal value As SetJedanStringDelegat)
            _calbackString = value
        End Set
    End Property

    ''' <summary>
    ''' If the partner cache is Nothing or has no rows, the lookup is left without a data source.
    ''' </summary>
    Private Sub PopulateLookupMjestaIsplate()

        If classPartneri.cachePartneri IsNot Nothing Then
            If classPartneri.cachePartneri.Rows.Count > 0 Then
                Dim dtMjestaIsplate = New DataTable("MjestaIsplate")
                ' Distinct compares the anonymous objects by their Key property only, so each bank
                ' name appears once.
                dtMjestaIsplate = query_to_DataTable(classPartneri.cachePartneri.AsEnumerable().Where(Function(partneri) partneri.Field(Of Boolean)("P_Aktivno") = True And partneri.Field(Of String)("P_Tip") = "256" And partneri.Field(Of String)("P_BANKANAZIV") <> Nothing).OrderBy(Function(partneri) partneri.Field(Of String)("P_BANKANAZIV")).Select(Function(partneri) New With {Key .P_BANKANAZIV = partneri("P_BANKANAZIV"), .P_TIP = partneri("P_TIP")}).Distinct())

                ' "Sve" is added at the top for zero or several banks, so 0 rows gives just "Sve"
                ' and 3 gives 4; a single bank is shown alone.
                If dtMjestaIsplate.Rows.Count <> 1 Then
                    Dim insertRow As DataRow = dtMjestaIsplate.NewRow()
                    insertRow("P_BANKANAZIV") = "Sve"
                    insertRow("P_Tip") = ""
                    dtMjestaIsplate.Rows.InsertAt(insertRow, 0)
                    dtMjestaIsplate.AcceptChanges()
                End If

                With LookUpMjestoIsplate.Properties
                    .DataSource = dtMjestaIsplate
                    .ValueMember = "P_BANKANAZIV"
                    .DisplayMember = "P_BANKANAZIV"

                    Dim c0 = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("P_BANKANAZIV", "P_BANKANAZIV", 100)
                    .Columns.Add(c0)

                    ' Shrinks the dropdown to fit short lists, so 4 rows shows 4; at 10 or more
                    ' the default height stays.
                    If dtMjestaIsplate.Rows.Count < 10 Then
                        LookUpMjestoIsplate.Properties.DropDownRows = dtMjestaIsplate.Rows.Count
                    End If

                End With

                ' Preselects the first row, which is "Sve" whenever it was inserted.
                If dtMjestaIsplate.Rows.Count > 0 Then
                    LookUpMjestoIsplate.ItemIndex = 0
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancel reports no choice as an empty string.
    ''' </summary>
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        If _calbackString IsNot Nothing Then
            _calbackString.Invoke("")
        End If
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Choosing "Sve" passes that literal text on. With no row selected the value is Nothing
        ' and the form stays open.
        Dim grad = LookUpMjestoIsplate.GetColumnValue("P_BANKANAZIV")
        If grad IsNot Nothing Then
            _calbackString.Invoke(CStr(grad))
            Me.Close()
        End If
    End Sub
End Class
