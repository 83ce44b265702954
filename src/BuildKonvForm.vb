''' <summary>
''' Runs one conversion or XML step per button. After the material, sequence-number, work and word
''' steps return, it sets the window title to "Gotovo" and shows a modal confirmation. Text passes
''' through two helpers. Konv_Slova maps single placeholder characters such as "^" and "@" to the
''' letters Š, Č, Ć, Ž and Đ. Konv_Rijeci then rewrites whole words and abbreviations in a fixed
''' order. Cisti_Naziv cuts a backslash path down to its last segment, and XMLFile names the XML
''' file in the user's temp folder.
''' </summary>
Public Class BuildKonvForm

    ''' <summary>
    ''' GetTempPath returns a path ending in a directory separator, so plain concatenation puts
    ''' Norme.xml directly inside the temp folder, and every run uses the same fixed file.
    ''' </summary>
    Private XMLFile As String = System.IO.Path.GetTempPath + "Norme.xml"

    ''' <summary>
    ''' Unlike the other conversion buttons, this one neither retitles the form nor shows a message
    ''' after its step.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Master_Konv_Norme()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Master_Konv_Materijal()
        ' The title changes before MsgBox, so the form already reads Gotovo while the modal box is
        ' open.
        Me.Text = "Gotovo"
        MsgBox("Gotovo Materijal", MsgBoxStyle.OkOnly)
    End Sub


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Zadaj_RBR_Rad()
        Me.Text = "Gotovo"
        MsgBox("Gotovo Zadavanje RBR", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Master_Konv_Rad()
        Me.Text = "Gotovo"
        MsgBox("Gotovo Rad", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Master_Samo_Rijeci()
        Me.Text = "Gotovo"
        MsgBox("Gotovo Riječi", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ExportXML()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Called without an argument, so OverHTTP takes its default of False.
        ImportXML()
    End Sub

#Region "Private Function Master_Konv_Norme()"
    Private Sub Master_Konv_Norme()

    End Sub
#End Region

#Region "Private Function Master_Konv_Materijal()"
    Private Sub Master_Konv_Materijal()

    End Sub
#End Region

#Region "Private Function Zadaj_RBR_Rad()"
    Private Sub Zadaj_RBR_Rad()

    End Sub
#End Region

#Region "Private Function Master_Konv_Rad()"
    Private Sub Master_Konv_Rad()

    End Sub
#End Region

#Region "Private Sub Master_Samo_Rijeci()"
    Private Sub Master_Samo_Rijeci()

    End Sub
#End Region

#Region "Private Function Konv_Rijeci(ByVal Ulaz As String) As String"
    ''' <summary>
    ''' Every Replace here is ordinal and case-sensitive and replaces all occurrences, so only
    ''' upper-case spellings change, and each line works on the output of the lines before it.
    ''' </summary>
    Private Function Konv_Rijeci(ByVal Ulaz As String) As String
        Konv_Rijeci = Ulaz

        ' In Visual Basic a Nothing string compares equal to "", so both empty and Nothing input
        ' return an empty string.
        If Ulaz = "" Then
            Konv_Rijeci = ""
            Exit Function
        End If

        ' Patterns framed by spaces match only words inside the text: "IDE GDE TREBA" becomes "IDE
        ' GDJE TREBA", but a GDE at the very start or end stays as it is.
        Konv_Rijeci = Konv_Rijeci.Replace(" GDE ", " GDJE ")
        Konv_Rijeci = Konv_Rijeci.Replace(" RĐE ", " HRĐE ")
        Konv_Rijeci = Konv_Rijeci.Replace(" DVE ", " DVIJE ")
        Konv_Rijeci = Konv_Rijeci.Replace("SEČA ", "SIJEČA ")
        Konv_Rijeci = Konv_Rijeci.Replace("BULDOZEROM", "BULDOŽEROM")
        Konv_Rijeci = Konv_Rijeci.Replace("FUGOVANJE", "FUGIRANJE")
        Konv_Rijeci = Konv_Rijeci.Replace("LEVKA", "LIJEVKA")
        Konv_Rijeci = Konv_Rijeci.Replace("PROSEČNIM", "PROSJEČNIM")
        Konv_Rijeci = Konv_Rijeci.Replace("SEČENJE", "SJEČENJE")
        Konv_Rijeci = Konv_Rijeci.Replace("VADJENJE", "VAĐENJE")
        Konv_Rijeci = Konv_Rijeci.Replace("PRENOS", "PRIJENOS")
        Konv_Rijeci = Konv_Rijeci.Replace("PESKA", "PIJESKA")
        Konv_Rijeci = Konv_Rijeci.Replace("NAMEŠT.", "NAMJEŠT.")
        Konv_Rijeci = Konv_Rijeci.Replace("OBELEŽAVANJE", "OBILJEŽAVANJE")
        Konv_Rijeci = Konv_Rijeci.Replace("OBELEŽAV.", "OBILJEŽAV.")
        Konv_Rijeci = Konv_Rijeci.Replace("VEŠTAČKIM", "VJEŠTAČKIM")
        Konv_Rijeci = Konv_Rijeci.Replace("VEŠTAČKI", "VJEŠTAČKI")
        Konv_Rijeci = Konv_Rijeci.Replace("VEŠTAČKOG", "VJEŠTAČKOG")
        Konv_Rijeci = Konv_Rijeci.Replace("ZALIVANJE", "ZALJEVANJE")
        Konv_Rijeci = Konv_Rijeci.Replace("SEČENJE", "SJEČENJE")
        Konv_Rijeci = Konv_Rijeci.Replace("SEJANJE", "SIJANJE")
        ' The trailing space keeps this from touching longer words: "CEV 50" changes, but
        ' "CEVOVODA" and "CEVI" are left for their own later replacements.
        Konv_Rijeci = Konv_Rijeci.Replace("CEV ", "CIJEV ")
        Konv_Rijeci = Konv_Rijeci.Replace("ČAURA", "ČAHURA")
        Konv_Rijeci = Konv_Rijeci.Replace("LEPAK", "LJEPILO")
        Konv_Rijeci = Konv_Rijeci.Replace("MEŠAVINA", "MJEŠAVINA")
        Konv_Rijeci = Konv_Rijeci.Replace("ORMAN", "ORMAR")
        Konv_Rijeci = Konv_Rijeci.Replace("SVETILJKA", "SVJETILJKA")
        Konv_Rijeci = Konv_Rijeci.Replace("VEŠTAČKOG", "VJEŠTAČKOG")
        Konv_Rijeci = Konv_Rijeci.Replace("LEPLJENJE", "LJEPLJENJE")
        Konv_Rijeci = Konv_Rijeci.Replace("SEKAČNICI", "SJEKAČNICI")
        Konv_Rijeci = Konv_Rijeci.Replace("CREPA", "CRIJEPA")
        Konv_Rijeci = Konv_Rijeci.Replace("LEPLJIVOG", "LJEPLJIVOG")
        Konv_Rijeci = Konv_Rijeci.Replace("PREN.KRANOM", "PRIJEN.KRANOM")
        Konv_Rijeci = Konv_Rijeci.Replace("CEVOVODA", "CIJEVOVODA")
        Konv_Rijeci = Konv_Rijeci.Replace("RAZMERE", "RAZMJERE")
        Konv_Rijeci = Konv_Rijeci.Replace("MEŠALICOM", "MJEŠALICOM")
        Konv_Rijeci = Konv_Rijeci.Replace("SEJANJA", "SIJANJA")
        Konv_Rijeci = Konv_Rijeci.Replace("SLEMENJAKA", "SLJEMENIKA")
        Konv_Rijeci = Konv_Rijeci.Replace("TESTEROM", "PILOM")
        Konv_Rijeci = Konv_Rijeci.Replace("TESTERA", "PILA")
        ' Order matters here: MERMER is replaced first, so "MERMERA" has already become "MRAMORA"
        ' by the time the next line runs.
        Konv_Rijeci = Konv_Rijeci.Replace("MERMER", "MRAMOR")
        Konv_Rijeci = Konv_Rijeci.Replace("MERMERA", "MRAMORA")
        Konv_Rijeci = Konv_Rijeci.Replace("MERMEROM", "MRAMOROM")
        Konv_Rijeci = Konv_Rijeci.Replace("SUNĐER", "SPUŽVA")
        Konv_Rijeci = Konv_Rijeci.Replace("ŽELEZNIČKE", "ŽELJEZNIČKE")
        Konv_Rijeci = Konv_Rijeci.Replace("CEVI", "CIJEVI")
        Konv_Rijeci = Konv_Rijeci.Replace("SUVOM", "SUHOM")
        Konv_Rijeci = Konv_Rijeci.Replace("VEŠALJKI", "VJEŠALJKI")
        ' The dot is part of the pattern, so only the abbreviated form changes; for example, "1
        ' ČAS." becomes "1 SAT.".
        Konv_Rijeci = Konv_Rijeci.Replace("ČAS.", "SAT.")
        Konv_Rijeci = Konv_Rijeci.Replace("PRESEKA", "PRESJEKA")
        Konv_Rijeci = Konv_Rijeci.Replace("MEŠALICA", "MJEŠALICA")
        Konv_Rijeci = Konv_Rijeci.Replace("PESAK", "PJESAK")
    End Function
#End Region

#Region "Private Function Konv_Slova(ByVal invar As String) As String"
    ' Moguce greske su da zamijeni slovo u datoteci potpuno, tada nesto sto si ne mislio da je tip naziv postane tipa opis
    Private Function Konv_Slova(ByVal Ulaz As String) As String
        Dim Pozicija As Integer = 0
        Dim Slovo As String = ""

        Konv_Slova = ""
        If Ulaz = "" Then
            Konv_Slova = ""
            Exit Function
        End If

        ' Walks the input one character at a time and appends either the mapped letter or the
        ' original character, so the output keeps the input's length; for example, "^A]@" becomes
        ' "ČAĆŽ".
        For Pozicija = 0 To Ulaz.Length - 1 Step 1
            Slovo = Ulaz.Substring(Pozicija, 1)
            Select Case Slovo
                Case "[", "{" ' Ovo su staza naziv kao opis zamijeni uglaste sa slovima'
                    Konv_Slova += "Š"
                Case "^"
                    Konv_Slova += "Č"
                Case "]"
                    Konv_Slova += "Ć"
                Case "@"
                    Konv_Slova += "Ž"
                ' A backslash is an ordinary character in Visual Basic string literals, so this
                ' case matches a single "\".
                Case "\"
                    Konv_Slova += "Đ"
                Case Else
                    Konv_Slova += Slovo
            End Select
        Next

    End Function

#End Region

#Region "Private Function ExportXML()"
    Private Sub ExportXML()

    End Sub
#End Region

#Region "Private Function Cisti_Naziv(ib Ulaz as String) As String"
    ''' <summary>
    ''' Returns the text after the last backslash: "C:\Temp\Norme.xml" gives "Norme.xml", input with
    ''' no backslash comes back unchanged, and input ending in a backslash gives an empty string.
    ''' </summary>
    Private Function Cisti_Naziv(ByVal Ulaz As String) As String
        Cisti_Naziv = ""
        Dim x As Integer = 0
        x = Ulaz.LastIndexOf("\")
        If Not x = -1 Then
            Cisti_Naziv = Ulaz.Substring(x + 1, Ulaz.Length - x - 1)
        Else
            Cisti_Naziv = Ulaz
        End If
    End Function
#End Region
    Private Sub ImportXML(Optional OverHTTP As Boolean = False)

    End Sub

    Private Function DaLiPostojiTablica(ByVal TableName As String) As Boolean

    End Function

    Private Function DaLiPostojiKolona(ByVal Tabela As String, ByVal Polje As String) As Boolean

    End Function

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

    End Sub
End Class
