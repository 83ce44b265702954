Imports System.Windows.Forms

' Split classes joined into one: ArtikliForm and MojaFirmaForm get their only InitializeComponent from
' their pieces ArtikliForm.InitializeComponent.Designer.vb and MojaFirmaForm.InitializeComponent.Designer.vb.
' The forms are looked up by name.
Public Class PiecesTests

    Private Shared Function NewForm(name As String) As Form
        Dim t As Type = System.Reflection.Assembly.Load("LineWin").GetType("LineWin." & name)
        Assert.True(t IsNot Nothing, "LineWin." & name & " is not in the build")
        Return CType(Activator.CreateInstance(t), Form)
    End Function

    <Fact>
    Public Sub ArtikliFormAndMojaFirmaFormGetTheLayoutOfTheirInitializeComponentPieces()
        Using f = NewForm("ArtikliForm")
            For Each name In {"GControl", "PNL", "gcImport", "btnNovi", "LayoutControl1"}
                Assert.Single(f.Controls.Find(name, True))
            Next
        End Using
        Using f = NewForm("MojaFirmaForm")
            For Each name In {"pnl", "btnSnimi", "btnGodine", "LayoutControl1", "txtNazivFirme"}
                Assert.Single(f.Controls.Find(name, True))
            Next
        End Using
    End Sub

End Class
