' Prepares the form on load: in offline mode it first merges cached "RM" data, then resources and
' lists are populated, and a firm setting may disable one editor.
Imports DevExpress.XtraBars
Imports DevExpress.Data
Imports DevExpress.XtraExport.Implementation
Imports DevExpress.XtraEditors

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub KalkulacijeForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        isLoading = True

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            Try
                ' Any merge failure is swallowed, so loading continues without the cached data.
                classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy())
            Catch ex As Exception

            End Try
        End If

        Resursi()

        myPRIKAZ = 0
        PopulateCboGodina()
        PopulateTLV()

        ' Only the value 3 disables the editor; any other value leaves it enabled.
        If GetFirma().PracenjeFEFO = 3 Then
            deRokTrajanjaA.Enabled = False
        End If
    End Sub

End Class
