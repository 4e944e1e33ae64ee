Imports System.Reflection
Imports DalvaRa

''' <summary>
''' Runs the main window's title-bar drag, help tab and close button against a new database. The
''' constructor opens the window and Dispose closes every open form.
''' </summary>
Public Class FenetreTests
    Implements IDisposable

    Private ReadOnly fenetre As frmMain

    Public Sub New()
        NouvelleBase()
        fenetre = OuvrirFenetre()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FermerFenetres()
    End Sub

    ''' <summary>
    ''' Reflection calls the protected Control handler named by evenement on the title picture box.
    ''' This fires the window's mouse handlers as a left button at (x, y) in that box's coordinates.
    ''' </summary>
    Private Sub Souris(ByVal evenement As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod(evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fenetre.pctTitre, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub GlisserLeTitreDeplaceLaFenetreDeLaDerive()
        ' Trace: press at (10,10) and release at (25,17) must move the window by (15,7). Opacity
        ' drops to 0.75 while held and returns to 1.0 on release.
        Dim depart As Drawing.Point = fenetre.Location

        Souris("OnMouseDown", 10, 10)
        Assert.Equal(0.75, fenetre.Opacity, 2)
        Souris("OnMouseMove", 25, 17)
        Souris("OnMouseUp", 25, 17)

        Assert.Equal(New Drawing.Point(depart.X + 15, depart.Y + 7), fenetre.Location)
        Assert.Equal(1.0, fenetre.Opacity, 2)
    End Sub

    ' Mono's WebBrowser has no engine here: nothing shows what it navigated to, so this checks
    ' that the page the help tab opens (Aide\aide.html beside the program) is shipped.
    <Fact>
    Public Sub LOngletAideOuvreUnePageLivree()
        Onglet(fenetre, fenetre.TabEXCredits)

        Dim aide As String = IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Aide", "aide.html"))
        For Each sujet As String In {"Types de créatures", "Créatures", "Naissance créature", "Fiche de personnage"}
            Assert.Contains(sujet, aide)
        Next
    End Sub

    <Fact>
    Public Sub FermerFermeLaFenetre()
        fenetre.btnFermer.PerformClick()

        Assert.True(fenetre.IsDisposed)
    End Sub

End Class
