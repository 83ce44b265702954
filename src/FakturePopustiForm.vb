' Provides a dialog for editing up to four stacked discounts, each made of a name and a numeric
' value. On load, two "+"-joined strings set through myPopustiOpis (names) and myPopusti (values)
' are split into four text boxes and four numeric editors. The transfer button rebuilds both
' strings in the same four-part format and computes a total with
' classPolitike.RacunajUkupniPopust. It then passes all three to the callback given through
' SetPopustiCallBack. Both properties must be set before the form loads, and the callback must be
' set before the transfer button is pressed.
Imports DevExpress.XtraEditors
Public Class FakturePopustiForm
    Friend Property myPopustiOpis As String
    Friend Property myPopusti As String

    ''' <summary>
    ''' The callback is write-only and is the only way the edited discounts leave this form.
    ''' </summary>
    Public WriteOnly Property SetPopustiCallBack As SetDvaStringaDecimalDelegat
        Set(ByVal value As SetDvaStringaDecimalDelegat)
            _SetPopustiCallback = value
        End Set
    End Property

    Private _SetPopustiCallback As SetDvaStringaDecimalDelegat

    Private Sub FakturePopustiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()

        ' Every editor starts at zero, so a slot with no usable part in myPopusti shows 0.
        cePopust1.EditValue = FMDec(0, 2)
        cePopust2.EditValue = FMDec(0, 2)
        cePopust3.EditValue = FMDec(0, 2)
        cePopust4.EditValue = FMDec(0, 2)

        ' For example, "Rabat+Ne+Akcija" fills the first and third name boxes. The second keeps
        ' its designer text because "Ne" marks an empty slot, and the Select Case ignores any
        ' parts after the fourth.
        If Not String.IsNullOrEmpty(myPopustiOpis) Then
            myPopustiOpis = myPopustiOpis.Trim()
            Dim arOpis As String()
            arOpis = myPopustiOpis.Split("+")

            Dim time As Short

            For time = 0 To arOpis.GetLength(0) - 1
                If arOpis(time).ToString <> "Ne" Then
                    Select Case time
                        Case 0
                            txtPopust1.Text = arOpis(time).ToString
                        Case 1
                            txtPopust2.Text = arOpis(time).ToString
                        Case 2
                            txtPopust3.Text = arOpis(time).ToString
                        Case 3
                            txtPopust4.Text = arOpis(time).ToString
                    End Select
                End If
            Next
        End If

        ' Parts that are not numeric, or that equal zero, are skipped and leave the editor at
        ' zero. For example, "5+0+x" sets only the first editor, to 5.00.
        If Not String.IsNullOrEmpty(myPopusti) Then
            myPopusti = myPopusti.Trim
            Dim ar As String()
            ar = myPopusti.Split("+")

            Dim time As Short

            For time = 0 To ar.GetLength(0) - 1
                If IsNumeric(ar(time).ToString) Then
                    If ar(time).ToString <> 0 Then
                        Select Case time
                            Case 0
                                cePopust1.EditValue = FMDec(CDec(ar(time).ToString), 2)
                            Case 1
                                cePopust2.EditValue = FMDec(CDec(ar(time).ToString), 2)
                            Case 2
                                cePopust3.EditValue = FMDec(CDec(ar(time).ToString), 2)
                            Case 3
                                cePopust4.EditValue = FMDec(CDec(ar(time).ToString), 2)
                        End Select
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1145, -1)
        Me.btnIzlaz.Text = LR(15, 0)
        Me.btnPrenesi.Text = LR(16, 0)
        Me.lblTIP.Text = LR(1144, -1)
        lblPopust1.Text = LR(1077, -1) + " 1"
        lblPopust2.Text = LR(1077, -1) + " 2"
        lblPopust3.Text = LR(1077, -1) + " 3"
        lblPopust4.Text = LR(1077, -1) + " 4"
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        ' The total is taken from the editor values alone, before any name below is changed.
        Dim ukupnopopust As Decimal = Nothing
        ukupnopopust = classPolitike.RacunajUkupniPopust((cePopust1.EditValue), (cePopust2.EditValue), (cePopust3.EditValue), (cePopust4.EditValue))

        Dim popustiOpis As String = String.Empty
        Dim popusti As String = String.Empty

        ' A name cannot hold the "+" that separates the stored parts, so it becomes a space.
        txtPopust1.Text = txtPopust1.Text.Replace("+", " ")
        txtPopust2.Text = txtPopust2.Text.Replace("+", " ")
        txtPopust3.Text = txtPopust3.Text.Replace("+", " ")
        txtPopust4.Text = txtPopust4.Text.Replace("+", " ")

        ' A slot that has a value but no name gets the default name "Osnovni", so its part is
        ' never blank.
        If String.IsNullOrWhiteSpace(txtPopust1.Text) AndAlso cePopust1.EditValue <> 0D Then
            txtPopust1.Text = "Osnovni"
        End If
        If String.IsNullOrWhiteSpace(txtPopust2.Text) AndAlso cePopust2.EditValue <> 0D Then
            txtPopust2.Text = "Osnovni"
        End If
        If String.IsNullOrWhiteSpace(txtPopust3.Text) AndAlso cePopust3.EditValue <> 0D Then
            txtPopust3.Text = "Osnovni"
        End If
        If String.IsNullOrWhiteSpace(txtPopust4.Text) AndAlso cePopust4.EditValue <> 0D Then
            txtPopust4.Text = "Osnovni"
        End If

        ' A zero value turns the slot into "Ne" even if it has a name. This is the same
        ' placeholder Load skips, so "Rabat" with 0 is saved as "Ne".
        If String.IsNullOrEmpty(txtPopust1.Text) OrElse cePopust1.EditValue = 0D Then txtPopust1.Text = "Ne"
        If String.IsNullOrEmpty(txtPopust2.Text) OrElse cePopust2.EditValue = 0D Then txtPopust2.Text = "Ne"
        If String.IsNullOrEmpty(txtPopust3.Text) OrElse cePopust3.EditValue = 0D Then txtPopust3.Text = "Ne"
        If String.IsNullOrEmpty(txtPopust4.Text) OrElse cePopust4.EditValue = 0D Then txtPopust4.Text = "Ne"

        ' The result always has exactly four "+"-separated parts, which lets Load map each part
        ' back to its slot by position.
        popustiOpis = txtPopust1.Text & "+" & txtPopust2.Text & "+" & txtPopust3.Text & "+" & txtPopust4.Text

        ' The values are written with two decimals, in the same slot order as the names.
        popusti = FormatNumber(cePopust1.EditValue, 2) & "+" & FormatNumber(cePopust2.EditValue, 2) & "+" & FormatNumber(cePopust3.EditValue, 2) & "+" & FormatNumber(cePopust4.EditValue, 2)

        ' Without a callback, the button does nothing and the dialog stays open.
        If _SetPopustiCallback IsNot Nothing Then
            _SetPopustiCallback.Invoke(popustiOpis, popusti, ukupnopopust)
            ' When the form is shown with ShowDialog, setting DialogResult closes it and returns
            ' OK to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
