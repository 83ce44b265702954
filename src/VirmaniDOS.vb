' A settings dialog keeps a port name and header and footer values in a per-user registry key. It
' loads them into its editors on open and writes them back when accepted, which then closes the
' form. Missing values fall back to LPT1, 0 and 2.
Imports DevExpress.XtraEditors
Imports Microsoft.Win32

Public Class VirmaniDOS

    Private Sub VirmaniDOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        LoadFields()
    End Sub


    Private Sub Resursi()
        Me.Text = LR(129, -1) & " (DOS)"
        GC.Text = LR(2884, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrihvati.Text = LR(16, 0)
    End Sub

    Private Sub LoadFields()
        Dim key As RegistryKey = Nothing
        Dim value As String = "0"

        Try
            key = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
            ' If the key does not exist, OpenSubKey returns Nothing, so GetValue throws and the
            ' catch supplies the default LPT1.
            value = CStr(key.GetValue("VirmaniDOS_Port", "LPT1"))
        Catch ex As Exception
            value = "LPT1"
        End Try

        txtPort.Text = value

        Try
            ' The handle from the previous block is closed before the same key is reopened, so
            ' only one handle is open at a time.
            If key IsNot Nothing Then key.Close()
            key = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
            value = CStr(key.GetValue("VirmaniDOS_Header", "0"))
        Catch ex As Exception
            value = "0"
        End Try

        seHeader.EditValue = CShort(value)

        Try
            If key IsNot Nothing Then key.Close()
            key = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
            value = CStr(key.GetValue("VirmaniDOS_Footer", "2"))
        Catch ex As Exception
            value = "2"
        End Try

        seFooter.EditValue = CShort(value)

        ' Close the key from the last open; earlier ones are closed before each reopen.
        If key IsNot Nothing Then
            key.Close()
        End If

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrihvati_Click(sender As Object, e As EventArgs) Handles btnPrihvati.Click
        SaveFields()
    End Sub


    Private Sub SaveFields()
        Dim myKey As RegistryKey
        Dim value As String = txtPort.Text
        ' An empty port is stored as LPT1, the same default loading uses.
        If txtPort.Text = "" Then
            value = "LPT1"
        End If

        ' CreateSubKey opens the key for writing and creates it if it is absent.
        myKey = Registry.CurrentUser.CreateSubKey("Software\lorneTra\LineWin")
        myKey.SetValue("VirmaniDOS_Port", value)
        myKey.SetValue("VirmaniDOS_Header", seHeader.EditValue)
        myKey.SetValue("VirmaniDOS_Footer", seFooter.EditValue)
        myKey.Close()

        Me.Close()

    End Sub
End Class
