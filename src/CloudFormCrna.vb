' A dialog edits a date and a checkbox flag for one firm, starting from the Friend fields the
' caller sets before showing it. On save, it hands the firm ID, the date as text and "1" or "0"
' for the checkbox to the caller's callback, then closes itself.
Imports System.ServiceModel
Imports DevExpress.XtraEditors


Public Class CloudFormCrna

    Friend myFirmaID As String = ""
    Friend myDatum As Date = Nothing
    Friend myCheck As Integer = 0
    Friend myCallBack As SetTriStringaDelegat = Nothing

    Private BAToken As String = "YOUR_BA_TOKEN"

    Private Sub CloudFormCrna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        deDatum.EditValue = myDatum
        ' Any nonzero myCheck ticks the box; only 0 leaves it clear.
        If myCheck = 0 Then
            ceCrnaLista.Checked = False
        Else
            ceCrnaLista.Checked = True
        End If
        deDatum.Focus()
        deDatum.SelectAll()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim myClient As New lorneTra.Cloud.Licence.CloudLicenceClient

        myClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myClient.ClientCredentials.UserName.Password = gAutoLoginPassword

        myClient.Endpoint.Address = (New EndpointAddress(GetManagementURI_LOCAL("CloudLicence")))
        Dim myMessage As String = String.Empty
        Try
            If myMessage <> "" Then
                WarningMessage(myMessage)
            End If
        Catch myProblem As Exception
            WarningMessage(myProblem.ToString)
            Return
        Finally
            myClient.Close()
        End Try

        Dim myFirmaIDLP As String = (myFirmaID)
        ' FormatDateTime with ShortDate follows the current regional settings, so the same date
        ' can yield different strings on different machines.
        Dim myOptionValLP As String = FormatDateTime(CDate(deDatum.EditValue), DateFormat.ShortDate)
        Dim myOptionIDLP As String = "0"

        If ceCrnaLista.Checked Then
            myOptionIDLP = "1"
        End If

        ' When no callback is set, nothing is reported, but the form still closes.
        myCallBack?.Invoke(myFirmaIDLP, myOptionValLP, myOptionIDLP)
        Close()
    End Sub


End Class
