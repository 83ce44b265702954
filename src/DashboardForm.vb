''' <summary>
''' Dashboard form that fills TableLayoutPanel1 with summary user controls. The constructor reads
''' the user's saved layout before Load runs. Load then either places controls from that
''' comma-separated list, with each name's position mapped to a cell by MjestoKontrole, or falls
''' back to three fixed controls in row 1. Layout is suspended while the controls are added.
''' </summary>
Public Class DashboardForm
    Dim ucKMjeseci As ucKontaMjeseci
    Dim ucTopKup As ucTopKupci
    Dim ucTopDob As ucTopDobavljaci
    Dim ucRn As ucRacuni
    Dim ucTD As ucToDo

    ''' <summary>
    ''' Control names from the saved setting; a name's index is its dashboard slot.
    ''' </summary>
    Dim nizKontrola As String()
    ''' <summary>
    ''' Set only when reading the setting did not throw, so it selects saved versus default layout.
    ''' </summary>
    Dim ucitaoNiz As Boolean = False

    Private Sub DashboardForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim i As Integer, j As Short = 1

        Me.TableLayoutPanel1.SuspendLayout()

        If ucitaoNiz Then
            ' Names must match a case exactly; unknown or empty names are skipped and leave their
            ' slot empty.
            For i = 0 To nizKontrola.GetLength(0) - 1
                Select Case nizKontrola(i).ToString
                    Case "ucTopKupci"
                        ucTopKup = New ucTopKupci
                        Me.TableLayoutPanel1.Controls.Add(ucTopKup, MjestoKontrole(i, True), MjestoKontrole(i, False))
                        ucTopKup.Dock = DockStyle.Fill

                    Case "ucTopDobavljaci"
                        ucTopDob = New ucTopDobavljaci
                        Me.TableLayoutPanel1.Controls.Add(ucTopDob, MjestoKontrole(i, True), MjestoKontrole(i, False))
                        ucTopDob.Dock = DockStyle.Fill

                    Case "ucToDo"
                        ' ucToDo gets the MDI parent.
                        ucTD = New ucToDo(Me.MdiParent)
                        Me.TableLayoutPanel1.Controls.Add(ucTD, MjestoKontrole(i, True), MjestoKontrole(i, False))
                        ucTD.Dock = DockStyle.Fill

                    Case "ucKontaMjeseci"
                        ucKMjeseci = New ucKontaMjeseci(j)
                        ' The first ucKontaMjeseci is created with 1 and any later one with 2.
                        j = 2
                        Me.TableLayoutPanel1.Controls.Add(ucKMjeseci, MjestoKontrole(i, True), MjestoKontrole(i, False))
                        ucKMjeseci.Dock = DockStyle.Fill

                    Case "ucRacuni"
                        ucRn = New ucRacuni
                        Me.TableLayoutPanel1.Controls.Add(ucRn, MjestoKontrole(i, True), MjestoKontrole(i, False))
                        ucRn.Dock = DockStyle.Fill
                End Select
            Next
        Else
            ' Default layout: ucTopKupci in column 0, ucTopDobavljaci in column 1 and
            ' ucKontaMjeseci in column 2, all in row 1.
            ucKMjeseci = New ucKontaMjeseci(1)
            Me.TableLayoutPanel1.Controls.Add(ucKMjeseci, 2, 1)
            ucKMjeseci.Dock = DockStyle.Fill

            ucTopKup = New ucTopKupci
            Me.TableLayoutPanel1.Controls.Add(ucTopKup, 0, 1)
            ucTopKup.Dock = DockStyle.Fill

            ucTopDob = New ucTopDobavljaci
            Me.TableLayoutPanel1.Controls.Add(ucTopDob, 1, 1)
            ucTopDob.Dock = DockStyle.Fill
        End If

        ' False skips an immediate layout pass on resume.
        Me.TableLayoutPanel1.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Must run before Load, because Load reads nizKontrola and ucitaoNiz.
        LoadUserSettings()

        Me.TableLayoutPanel1.Dock = DockStyle.Fill

        Me.Location = New Point(15, 15)
        ' Sized from the screen's working area, for example 1920x1040 gives 1885x840.
        Me.Size = New Size(My.Computer.Screen.WorkingArea.Width - 35, My.Computer.Screen.WorkingArea.Height - 200)
    End Sub

    Private Sub btnZatvori_Click(sender As Object, e As EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub btnSetup_Click(sender As Object, e As EventArgs) Handles btnSetup.Click

        Using frm As New DashboardRasporedForm
            ' The layout is read only in the constructor, so this dialog does not rearrange the
            ' dashboard that is already open.
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub LoadUserSettings()
        Dim tmpRaspored As String = ""
        Try
            ' Any exception leaves an empty string, and splitting it gives one empty name that
            ' matches no control.
            tmpRaspored = GetUser.UserSettings(GetUser.UserID & "|DashboardRaspored|Raspored").Value1
            ucitaoNiz = True
        Catch ex As Exception
            tmpRaspored = ""
        End Try
        nizKontrola = tmpRaspored.Split(","c)
    End Sub

    ' broj (0, 1, 2, ... 5), isKolona True je kolona, False je red
    Private Function MjestoKontrole(Broj As Integer, isKolona As Boolean) As Integer
        ' Slots 0 to 2 map to row 1, columns 0 to 2, and slots 3 to 5 map to row 2, columns 0 to
        ' 2. For example, index 4 gives column 1, row 2, and any other number gives 0.
        Select Case Broj
            Case 0
                If isKolona Then
                    Return 0
                Else
                    Return 1
                End If
            Case 1
                Return 1
            Case 2
                If isKolona Then
                    Return 2
                Else
                    Return 1
                End If
            Case 3
                If isKolona Then
                    Return 0
                Else
                    Return 2
                End If
            Case 4
                If isKolona Then
                    Return 1
                Else
                    Return 2
                End If
            Case 5
                Return 2
        End Select
        Return 0
    End Function
End Class
