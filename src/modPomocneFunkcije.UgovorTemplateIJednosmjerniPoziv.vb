' Module-level helpers that the program's files call but none declares (helper H8).

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' The kinds of contract template (UT_TIP, VM) with the name of the screen that prints with
    ''' them (DM): 0, where a new template starts (UgovoriTemplateSingle), as "other" (LR 283, the
    ''' caption RealUgovoriForm gives "Ostalo"), and the numbers the callers hand UgovoriTempleMedju
    ''' as myPrint_Tip: PartneriForm 1, UgovoriODForm 2, UgovoriTenderiForm 3 for sales and 4 for
    ''' purchases, RMNarudzbeKupacaForm 5, NarudzbeDobavForm 6; each named by the caption of its
    ''' menu item or window.
    ''' </summary>
    Friend Function GetUgovorTemplateTipDT() As DataTable
        Dim dt As New DataTable("UgovorTemplateTip")
        dt.Columns.Add("VM", GetType(Short))
        dt.Columns.Add("DM", GetType(String))
        dt.Rows.Add(0S, LR(283, -1))
        dt.Rows.Add(1S, LR(110, -1))
        dt.Rows.Add(2S, LR(1842, -1))
        dt.Rows.Add(3S, LR(2336, -1) & " " & LR(152, -1))
        dt.Rows.Add(4S, LR(2336, -1) & " " & LR(153, -1))
        dt.Rows.Add(5S, LR(78, -1))
        dt.Rows.Add(6S, LR(2809, -1))
        Return dt
    End Function

    ''' <summary>
    ''' Makes a one-way service call from a pool thread and waits for it, its own exception rethrown. Under Mono
    ''' the HTTP client, started on a window's thread, now and then posts its completion to that thread's
    ''' synchronization context, which the waiting call blocks: the call then waited out its send timeout.
    ''' </summary>
    Friend Sub JednosmjerniPoziv(ByVal poziv As Action)
        Threading.Tasks.Task.Run(poziv).GetAwaiter().GetResult()
    End Sub

End Module
