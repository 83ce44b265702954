Public Class KalendarForm
    ''' <summary>
    ''' Must be assigned before OK is clicked, because btnOK_Click invokes it without checking for
    ''' Nothing.
    ''' </summary>
    Friend MyGenericCallBack As SetCetiriStringaDelegat


    Private Sub KalendarForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens on the current date and time.
        Calendar.DateTime = Now()
        Resursi()
    End Sub
    Private Sub Resursi()
        Text = LR(2731, -1)
        ' Escape triggers btnCancel, which closes without calling the callback.
        CancelButton = btnCancel
        btnCancel.Text = LR(15, -1) ' Cancel
        btnOK.Text = LR(580, -1) ' OK
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim datDoDatuma As Date = FMDT(Calendar.DateTime, DateFormat.ShortDate)
        ' Only the first argument carries the chosen date, as text; the other three are always
        ' empty.
        MyGenericCallBack.Invoke(datDoDatuma.ToString(), "", "", "")
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
