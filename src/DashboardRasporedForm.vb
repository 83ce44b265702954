''' <summary>
''' Raspored dashboarda: koji panel (ucTopKupci, ucTopDobavljaci, ucToDo, ucKontaMjeseci, ucRacuni)
''' stoji na kojem od sest mjesta. Snima se u korisnicku postavku "UserID|DashboardRaspored|Raspored"
''' (Value1, imena odvojena zarezom), koju DashboardForm cita kad se otvara.
''' </summary>
Public Class DashboardRasporedForm

    Private ReadOnly Paneli As String() = {"", "ucTopKupci", "ucTopDobavljaci", "ucToDo", "ucKontaMjeseci", "ucRacuni"}

    Private Function Mjesta() As DevExpress.XtraEditors.ComboBoxEdit()
        Return {cboMjesto1, cboMjesto2, cboMjesto3, cboMjesto4, cboMjesto5, cboMjesto6}
    End Function

    Private ReadOnly Property Kljuc As String
        Get
            Return GetUser.UserID & "|DashboardRaspored|Raspored"
        End Get
    End Property

    Private Sub DashboardRasporedForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        Dim sacuvano As String() = {}
        Try
            sacuvano = NullToPrazno(GetUser.UserSettings(Kljuc).Value1).Split(","c)
        Catch ex As Exception
            ' No saved arrangement yet: the dashboard's default (row 1: customers, suppliers, accounts).
            sacuvano = {"", "", "", "ucTopKupci", "ucTopDobavljaci", "ucKontaMjeseci"}
        End Try
        For i As Integer = 0 To 5
            Mjesta()(i).Properties.Items.AddRange(Paneli)
            Mjesta()(i).EditValue = If(i < sacuvano.Length, sacuvano(i), "")
        Next
    End Sub

    ''' <summary>The arrangement as DashboardForm reads it: six names, comma-separated.</summary>
    Friend Function Raspored() As String
        Return String.Join(",", Mjesta().Select(Function(c) NullToPrazno(c.EditValue)))
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim postavka As New classUserSettings(GetUser.UserID, "DashboardRaspored")
        postavka.SettingName = "Raspored"
        postavka.Value1 = Raspored()
        postavka.Value2 = ""
        GetUser.UserSettings.Save(postavka, Kljuc)
        Sviraj("SNIMI")
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
