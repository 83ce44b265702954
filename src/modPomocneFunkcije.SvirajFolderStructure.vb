Imports System.IO

' Pomocne funkcije koje citaju prijavljenog korisnika (GetUser).
Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Zvuk akcije (DODAJ, STAVKA, SNIMI, IZLAZ, OTKAZ) za korisnika koji ima ukljucen zvuk.
    ''' </summary>
    Friend Sub Sviraj(ByVal Akcija As String)
        If Not GetUser.Zvuk Then Exit Sub
        Try
            Select Case NullToPrazno(Akcija).ToUpper
                Case "DODAJ", "STAVKA"
                    Media.SystemSounds.Asterisk.Play()
                Case "SNIMI"
                    Media.SystemSounds.Exclamation.Play()
                Case "IZLAZ", "OTKAZ"
                    Media.SystemSounds.Beep.Play()
                Case Else
                    Media.SystemSounds.Beep.Play()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Folderi programa: gMyDocFolder, folder firme i korisnika u njemu, gTempFolder.
    ''' </summary>
    Friend Sub Folder_Structure()
        Try
            Directory.CreateDirectory(gMyDocFolder)
            If Not String.IsNullOrEmpty(gFirmaGUID) Then
                Directory.CreateDirectory(String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID))
                If Not String.IsNullOrEmpty(GetUser.UserID) Then Directory.CreateDirectory(String.Format("{0}{1}\{2}\", gMyDocFolder, gFirmaGUID, GetUser.UserID))
            End If
            Directory.CreateDirectory(gTempFolder)
        Catch ex As Exception
        End Try
    End Sub

End Module
