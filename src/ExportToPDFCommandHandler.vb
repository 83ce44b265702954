' Intercepts the preview's PDF export command so export skips the options dialog and saves to the
' default path.
Imports DevExpress.XtraPrinting

Public Class ExportToPDFCommandHandler
    Implements ICommandHandler

    Public Overridable Sub HandleCommand(ByVal command As PrintingSystemCommand, ByVal args() As Object, ByVal control As IPrintControl, ByRef handled As Boolean) Implements ICommandHandler.HandleCommand
        If CanHandleCommand(command, control) Then
            control.PrintingSystem.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
            control.PrintingSystem.ExportOptions.PrintPreview.SaveMode = SaveMode.UsingDefaultPath
            ' Leaving handled False lets the built-in PDF export still run, now using the options
            ' set above.
            handled = False
        End If
    End Sub

    Public Overridable Function CanHandleCommand(ByVal command As PrintingSystemCommand, _
        ByVal control As IPrintControl) As Boolean Implements ICommandHandler.CanHandleCommand
        ' Only PDF export is claimed, so every other command keeps its default handling.
        Return command = PrintingSystemCommand.ExportPdf
    End Function

End Class
