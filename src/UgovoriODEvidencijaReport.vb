''' <summary>
''' Fills a report form by putting an X in one of five job-type boxes, loading a copy of the given
''' table and showing the company name.
''' </summary>
Public Class UgovoriODEvidencijaReport

    Public Sub New(ByVal DT As DataTable, ByVal VrstaPosla As Short, ByVal Drugi As String)
        InitializeComponent()

        ' A value outside 1 to 5 marks no box, and only type 5 shows the Drugi text.
        Select Case VrstaPosla
            Case 1
                Me.lblX1.Text = "X"
            Case 2
                Me.lblX2.Text = "X"
            Case 3
                Me.lblX3.Text = "X"
            Case 4
                Me.lblX4.Text = "X"
            Case 5
                Me.lblX5.Text = "X"
                Me.lblDugi.Text = Drugi
        End Select

        ' Clearing first leaves the copied table as the only table in the collection.
        PIzvjestaji1.Tables.Clear()
        PIzvjestaji1.Tables.Add(DT.Copy)

        Me.lblFirma.Text = GetFirma.FirmaIme
    End Sub

End Class
