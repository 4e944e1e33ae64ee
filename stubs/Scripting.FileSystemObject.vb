' Stand-in for Windows' Scripting.FileSystemObject, a COM object that this machine doesn't have:
' the members that modFonctionsFichiers calls, made by CreateObject through its ProgId. A backslash
' in a path is read as the folder separator. As with the real object, a text stream holds its file
' open, what is written reaches the file when the stream is closed, and reading past the end raises
' an error. Text is read and written as UTF-8.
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
            Return New TextStream(CheminLocal(Chemin), 2)
        End Function

        ' Mode 1 reads, 2 writes over, 8 appends.
        Public Function OpenTextFile(ByVal Chemin As String, ByVal Mode As Integer, ByVal Creer As Boolean) As TextStream
            If Not Creer AndAlso Not File.Exists(CheminLocal(Chemin)) Then Throw New FileNotFoundException(Chemin)
            Return New TextStream(CheminLocal(Chemin), Mode)
        End Function

        Public Function GetFile(ByVal Chemin As String) As FileInfo
            Return New FileInfo(CheminLocal(Chemin))
        End Function

    End Class

    Public Class TextStream

        Private ReadOnly objEcrivain As StreamWriter
        Private ReadOnly objLecteur As StreamReader

        Friend Sub New(ByVal Chemin As String, ByVal Mode As Integer)
            If Mode = 1 Then objLecteur = New StreamReader(Chemin) Else objEcrivain = New StreamWriter(Chemin, Mode = 8)
        End Sub

        Public Sub WriteLine(ByVal Texte As String)
            objEcrivain.Write(Texte & vbCrLf)
        End Sub

        Public ReadOnly Property AtEndOfStream As Boolean
            Get
                Return objLecteur.Peek() = -1
            End Get
        End Property

        Public Function ReadAll() As String
            If AtEndOfStream Then Throw New EndOfStreamException()
            Return objLecteur.ReadToEnd()
        End Function

        Public Function ReadLine() As String
            If AtEndOfStream Then Throw New EndOfStreamException()
            Return objLecteur.ReadLine()
        End Function

        Public Sub Close()
            If objEcrivain IsNot Nothing Then objEcrivain.Close() Else objLecteur.Close()
        End Sub

    End Class

End Namespace
