''' <summary>
''' Wraps late-bound Scripting.FileSystemObject calls to test, create, delete, append to and read
''' text files and folders. Each routine creates and releases its own FSO, so calls share no state.
''' CreerFichier's append mode calls FichierExist with creation turned on, so the file exists before
''' it is opened. LireFichier checks that the file exists before it opens it.
''' </summary>
Module modFonctionsFichiers
    Function DossierExist(ByVal CheminDossier, ByVal blnCreerDossier)
        Dim objFSO
        objFSO = CreateObject("Scripting.FileSystemObject")
        DossierExist = objFSO.FolderExists(CheminDossier)
        ' The returned value is the state before creation, so a call that has just created the
        ' folder still returns False.
        If (DossierExist = False) And (blnCreerDossier = True) Then
            CreerDossier(CheminDossier)
        End If
        objFSO = Nothing
    End Function
    Function FichierExist(ByVal Chemin, ByVal blnCreerFichier)
        Dim objFSO
        objFSO = CreateObject("Scripting.FileSystemObject")
        FichierExist = objFSO.FileExists(Chemin)
        If (FichierExist = False) And (blnCreerFichier = True) Then
            CreerFichier(Chemin, 0, "")
        End If
        objFSO = Nothing
    End Function
    Sub CreerDossier(ByVal Chemin)
        Dim Dossier, objFSO
        objFSO = CreateObject("Scripting.FileSystemObject")
        Dossier = objFSO.CreateFolder(Chemin)
        Dossier = Nothing
        objFSO = Nothing
    End Sub
    Sub CreerFichier(ByVal Chemin, ByVal ModeEcriture, ByVal Contenu)
        Dim Fichier, objFSO
        objFSO = CreateObject("Scripting.FileSystemObject")
        ' Mode 0 creates or overwrites an empty file, 1 overwrites it with one line and 2 appends
        ' one line. Any other value writes nothing and leaves Fichier as Nothing.
        Select Case ModeEcriture
            Case 0
                Fichier = objFSO.CreateTextFile(Chemin)
            Case 1
                Fichier = objFSO.CreateTextFile(Chemin)
                Fichier.writeLine(Contenu)
            Case 2
                FichierExist(Chemin, True)
                Fichier = objFSO.OpenTextFile(Chemin, 8, False)
                Fichier.writeLine(Contenu)
        End Select
        If Not Fichier Is Nothing Then Fichier.Close()
        Fichier = Nothing
        objFSO = Nothing
    End Sub
    Sub SupprimerFichier(ByVal Chemin)
        Dim Fichier, objFSO
        objFSO = CreateObject("Scripting.FileSystemObject")
        If FichierExist(Chemin, False) = True Then
            Fichier = objFSO.getFile(Chemin)
            Fichier.Delete()
        End If
        Fichier = Nothing
        objFSO = Nothing
    End Sub

    Function LireFichier(ByVal Chemin, ByVal ModeLecture)
        Dim objFSO, Fichier
        ' For a missing file the function shows a message and returns Nothing without opening
        ' anything.
        If FichierExist(Chemin, False) = False Then
            MsgBox("Le fichier " & Chemin & " n'existe pas", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        objFSO = CreateObject("Scripting.FileSystemObject")
        Fichier = objFSO.OpenTextFile(Chemin, 1, False)
        If FichierExist(Chemin, False) = True Then
            Select Case ModeLecture
                Case 0
                    If Fichier.AtEndOfStream Then LireFichier = "" Else LireFichier = Fichier.readAll()
                Case 1
                    If Fichier.AtEndOfStream Then LireFichier = "" Else LireFichier = Fichier.readLine()
            End Select
        End If
        Fichier.Close()
        objFSO = Nothing
    End Function

End Module
