Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' What the job tests share: a ribbon click of MainForm as a person makes it (the page's menu, then the command
' found by its caption), a button click, and a wait that lets the service answers on worker threads finish.
Public Module Posao

    Private Function Stavka(ByVal items As ToolStripItemCollection, ByVal tekst As String) As ToolStripItem
        For Each ti As ToolStripItem In items
            If ti.Text = tekst Then Return ti
            Dim mi = TryCast(ti, ToolStripMenuItem)
            If mi IsNot Nothing Then
                Dim r = Stavka(mi.DropDownItems, tekst)
                If r IsNot Nothing Then Return r
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks a command of a ribbon page (or of the application menu when strana is Nothing).</summary>
    Public Sub KlikniMeni(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object)
        Dim h = f.Handle
        Dim items = CType(f.RibonAplikacije, MenuStrip).Items
        If strana IsNot Nothing Then items = CType(Stavka(items, strana.Text), ToolStripMenuItem).DropDownItems
        Stavka(items, komanda.Caption).PerformClick()
    End Sub

    ''' <summary>Clicks the command and gives the MDI screen it opened.</summary>
    Public Function Otvori(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        KlikniMeni(f, strana, komanda)
        Return f.MdiChildren.OfType(Of T)().Single()
    End Function

    Public Sub Klik(ByVal b As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Pumps the message loop until the condition holds (at most about a minute: a loaded machine answers slowly); gives the condition.</summary>
    Public Function SacekajDok(ByVal uslov As Func(Of Boolean)) As Boolean
        For i = 1 To 1200
            If uslov() Then Return True
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        Return uslov()
    End Function

    ''' <summary>Waits until the screen has heard the answer of each line's background save (the line's temporary negative id
    ''' replaced by the server's): a screen closed before that is Invoked by the save's thread after it is gone.</summary>
    Public Function SacekajStavke(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView) As Boolean
        Return SacekajDok(Function() Enumerable.Range(0, gv.RowCount).All(Function(i) CInt(gv.GetRowCellValue(i, "RMS_ID")) > 0))
    End Function

    Public Sub Sacekaj(Optional ByVal desetinke As Integer = 30)
        For i = 1 To desetinke
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        Next
    End Sub

End Module
