' Runs two screen handlers through reflection. POSForm validates an article code against a
' one-service article cache, and NarudzbeDobavZbirna's options combo saves and then drops a grid
' layout file. PostaviPolje writes the private fields the combo's handler reads. Usluga replaces
' the shared article cache, which the POS test puts back afterwards.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Handlers joined on the screens EventTests does not cover: each test raises the event the
' way Windows Forms does (the control's protected On<Event>, or the property that raises it) and checks
' what the screen's handler gives back.
Public Class Events1Tests

    Private Shared Sub PostaviPolje(ByVal o As Object, ByVal ime As String, ByVal vrijednost As Object)
        o.GetType().GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(o, vrijednost)
    End Sub

    ' One service article (kind 347, sold without cost or retail price) in the article cache.
    Private Shared Sub Usluga()
        Dim dt As New DataTable("tblArtikli")
        For Each kolona As String In {"ART_SIFRA", "ART_NAZIV", "ART_NAZIV2", "ART_VRSTA", "ART_AKTIVNO", "ART_JM", "ART_KATBR", "ART_PAKOVANJE", "ART_GRUPA", "AGP_NAZIV",
                                      "ART_ZAPREMINA", "ART_MASABRUTO", "ART_MASA", "ART_CARINSKATARIFA", "ART_TROSARINA", "ART_GARANCIJA", "ART_DANITRAJANJA",
                                      "ART_BREND", "ART_MARKA", "ART_PROIZVID", "ART_RANG", "ART_TARIFA", "ART_POS_PLUKASE"}
            dt.Columns.Add(kolona, GetType(String))
        Next
        ' The values follow the 23 columns in order, all as strings. The name and the unit kom are
        ' what the POS label is expected to start with.
        dt.Rows.Add("U1", "Servis klime", "", "347", "1", "kom", "", "0", "1", "Usluge", "0", "0", "0", "", "0", "", "0", "", "", "", "", "E", "1")
        dt.PrimaryKey = New DataColumn() {dt.Columns("ART_SIFRA")}
        classArtikal.cacheArtikli = dt
    End Sub

    <Fact>
    Public Sub POSFormArticleCodeShowsTheArticleName()
        ' Kept so that Finally can restore the previous cache, and later tests do not read the
        ' one-service table.
        Dim stari As DataTable = classArtikal.cacheArtikli
        Usluga()
        Try
            Using f As New POSForm(False)
                f.txtSifra.Text = "U1"
                Dim e As New CancelEventArgs()
                GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txtSifra, New Object() {e})
                Assert.False(e.Cancel)
                ' StartsWith is used because the label opens with the name and the unit in
                ' brackets and may carry more text after them.
                Assert.StartsWith("Servis klime (kom)", f.lbnSifra.Text)
            End Using
        Finally
            classArtikal.cacheArtikli = stari
        End Try
    End Sub

    <Fact>
    Public Sub NarudzbeDobavZbirnaOptionKeepsAndDropsTheGridLayout()
        ' A new GUID in the file name keeps runs apart. Format N writes it as 32 hex digits with
        ' no hyphens.
        Dim put As String = Path.Combine(Path.GetTempPath(), "ZbrNar_" & Guid.NewGuid().ToString("N") & ".xml")
        Using f As New NarudzbeDobavZbirna()
            PostaviPolje(f, "putDoXML", put)
            f.GetType().GetMethod("PopulateComboOpcije", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
            PostaviPolje(f, "isLoading", False)
            ' Option 0 must write the layout file to putDoXML and leave the combo with no
            ' selection (-1). Choosing option 1 afterwards is therefore a real change, and it must
            ' delete the file.
            f.comboOpcije.SelectedIndex = 0
            Assert.True(File.Exists(put))
            Assert.Equal(-1, f.comboOpcije.SelectedIndex)
            f.comboOpcije.SelectedIndex = 1
            Assert.False(File.Exists(put))
        End Using
    End Sub

End Class
