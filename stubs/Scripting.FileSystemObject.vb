' Stand-in for Windows' Scripting.FileSystemObject, a COM object that this machine doesn't have:
' the members that modFonctionsFichiers calls, made by CreateObject through its ProgId. A backslash
' in a path is read as the folder separator, and each write reaches the file at once, since the
' callers drop their objects without closing them. Text is read and written as UTF-8.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        Friend Shared Function CheminLocal(ByVal Chemin As String) As String
            Return Chemin.Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        Public Function FolderExists(ByVal Chemin As String) As Boolean
            Return Directory.Exists(CheminLocal(Chemin))
        End Function

        Public Function FileExists(ByVal Chemin As String) As Boolean
            Return File.Exists(CheminLocal(Chemin))
        End Function

        Public Function CreateFolder(ByVal Chemin As String) As DirectoryInfo
            Return Directory.CreateDirectory(CheminLocal(Chemin))
        End Function

        Public Function CreateTextFile(ByVal Chemin As String) As TextStream
            File.WriteAllText(CheminLocal(Chemin), "")
            Return New TextStream(CheminLocal(Chemin))
        End Function

        ' Mode 1 reads, 2 writes over, 8 appends.
        Public Function OpenTextFile(ByVal Chemin As String, ByVal Mode As Integer, ByVal Creer As Boolean) As TextStream
            If Not Creer AndAlso Not File.Exists(CheminLocal(Chemin)) Then Throw New FileNotFoundException(Chemin)
            If Mode = 2 Then File.WriteAllText(CheminLocal(Chemin), "")
            Return New TextStream(CheminLocal(Chemin), Mode = 1)
        End Function

        Public Function GetFile(ByVal Chemin As String) As FileInfo
            Return New FileInfo(CheminLocal(Chemin))
        End Function

    End Class

    Public Class TextStream

        Private ReadOnly strChemin As String
        Private ReadOnly objLecteur As StringReader

        Friend Sub New(ByVal Chemin As String, Optional ByVal Lecture As Boolean = False)
            strChemin = Chemin
            If Lecture Then objLecteur = New StringReader(File.ReadAllText(Chemin))
        End Sub

        Public Sub WriteLine(ByVal Texte As String)
            File.AppendAllText(strChemin, Texte & vbCrLf)
        End Sub

        Public Function ReadAll() As String
            Return objLecteur.ReadToEnd()
        End Function

        Public Function ReadLine() As String
            Return objLecteur.ReadLine()
        End Function

    End Class

End Namespace
