' Stand-in for the desktop's document opener behind Process.Start(file): asked to open a document,
' Mono's shell execute finds xdg-open and then never starts it, and the call throws. This class in
' the program's root namespace is found before System.Diagnostics.Process, so frmMain's line stays
' as it is. A backslash in the path is read as the folder separator, and the file is handed to
' xdg-open without waiting for it.
Public Class Process

    Public Shared Sub Start(ByVal Fichier As String)
        Dim demarrage As New Global.System.Diagnostics.ProcessStartInfo("xdg-open", """" & Scripting.FileSystemObject.CheminLocal(Fichier) & """")
        demarrage.UseShellExecute = False
        Global.System.Diagnostics.Process.Start(demarrage)
    End Sub

End Class
