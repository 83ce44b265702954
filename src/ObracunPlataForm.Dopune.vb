' Members of ObracunPlataForm that its other pieces use but none declares.

Partial Public Class ObracunPlataForm

    Public Delegate Sub ToDoDelegat()

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then fToDo.PopulateList()
    End Sub

    ''' <summary>
    ''' 0 closes whichever service panel is open (payment date, allowances, posting, adding
    ''' employees, bases, XML import) and shows the main split view again; Esc follows it.
    ''' </summary>
    Private Sub LockSERVISWindow(iNacin As Short)
        Select Case iNacin
            Case 0
                GroupControlDatumIsplate.Visible = False
                GroupControlNaknade.Visible = False
                GroupControlFinNalog.Visible = False
                GCDodavanjeRadnika.Visible = False
                GroupControlOsnovice.Visible = False
                GroupControlImportXML.Visible = False
                scGlavni.Dock = DockStyle.Fill
                scGlavni.Visible = True
                Me.CancelButton = btnIzlaz
        End Select
    End Sub

    ''' <summary>The employees' lines of one payroll (header PLZ_ID).</summary>
    Private Sub PopulateGridStavke(ByVal zaZagID As Integer)
        GCSta.DataSource = classPlateSTA.PopulateGrid(zaZagID)
    End Sub

End Class
