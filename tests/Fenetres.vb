Imports System.IO
Imports System.Reflection
Imports DalvaRa

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens DalvaRa's main window as the program does, on a new database made from the shipped schema.
''' </summary>
Module Fenetres

    Public ReadOnly Property CheminBase As String = Path.Combine(Application.StartupPath, "Database", "DalvaRa.mdb")

    ' dotnet test runs the tests in its own test host, so the program's files are put beside that
    ' executable, where the program looks for them (Application.StartupPath).
    Private Sub InstallerFichiers()
        Dim source As String = AppDomain.CurrentDomain.BaseDirectory
        For Each fichier As String In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
            Dim relatif As String = fichier.Substring(source.Length).TrimStart(Path.DirectorySeparatorChar)
            If relatif.StartsWith("Database") OrElse relatif.StartsWith("Fiches") OrElse relatif.StartsWith("Aide") OrElse relatif.EndsWith(".png") Then
                Dim cible As String = Path.Combine(Application.StartupPath, relatif)
                Directory.CreateDirectory(Path.GetDirectoryName(cible))
                File.Copy(fichier, cible, True)
            End If
        Next
    End Sub

    ' A new database: the stand-in creates it from DalvaRa.sql on the next connection.
    Public Sub NouvelleBase()
        InstallerFichiers()
        intIDTypeCreature = 0
        intIDCreature = 0
        File.Delete(CheminBase)
        Dalvara = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database\DalvaRa.mdb"
    End Sub

    ' Stores a type through the program's own AjouteModifLigne; Requis and Restriction are
    ' {Courage, Intelligence, Charisme, Adresse, Force}.
    Public Sub AjouterType(ByVal Libelle As String, ByVal Requis As Integer(), ByVal Restriction As Integer(),
                           Optional ByVal EnergieAstrale As Integer = 0, Optional ByVal Karma As Integer = 0)
        Dim valeurs As New List(Of Object) From {Libelle, 30, EnergieAstrale, Karma}
        valeurs.AddRange(Requis.Cast(Of Object))
        valeurs.AddRange(Restriction.Cast(Of Object))
        AjouteModifLigne("INSERT INTO TypeCreature (LibelleTypeCreature, EnergieVitaleCreature, EnergieAstraleCreature, KarmaCreature," &
            " RequisCourageCreature, RequisIntelligenceCreature, RequisCharismeCreature, RequisAdresseCreature, RequisForceCreature," &
            " RestrictionCourageCreature, RestrictionIntelligenceCreature, RestrictionCharismeCreature, RestrictionAdresseCreature, RestrictionForceCreature," &
            " MinimumCourageCreature, MinimumIntelligenceCreature, MinimumCharismeCreature, MinimumAdresseCreature, MinimumForceCreature," &
            " MaximumCourageCreature, MaximumIntelligenceCreature, MaximumCharismeCreature, MaximumAdresseCreature, MaximumForceCreature," &
            " CheminImageCreature, DescriptionCreature)" &
            " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 8, 8, 8, 8, 8, 13, 13, 13, 13, 13, ' ', ' ')", valeurs.ToArray())
    End Sub

    ' Stores a creature of the given type through AjouteModifLigne, with Vitesse 0.
    Public Sub AjouterCreature(ByVal Nom As String, ByVal IDTypeCreature As Integer)
        AjouteModifLigne("INSERT INTO Creature (Nom, Sexe, IDTypeCreature, Courage, Intelligence, Charisme, Adresse, Force, EnergieVitale," &
            " EnergieAstrale, Karma, PointsAventure, Fortune, Attaque, Parade, PoidsPortable, Niveau, Vitesse, Endurance, ClasseMonstre)" &
            " VALUES (?, 'Femme', ?, 9, 10, 11, 12, 13, 30, 0, 0, 0, 90, 10, 8, 1300, 1, 0, 43, 0)", Nom, IDTypeCreature)
    End Sub

    ' Selects a tab as a click on it does, and lets its Enter run.
    Public Sub Onglet(ByVal fenetre As frmMain, ByVal page As TabPage)
        fenetre.TabEXTypeCreature.SelectedTab = page
        Attendre()
    End Sub

    Public ReadOnly Libre As Integer() = {0, 0, 0, 0, 0}
    Public ReadOnly SansRestriction As Integer() = {20, 20, 20, 20, 20}

    ' The main window, the program's default instance of frmMain, shown and loaded.
    Public Function OuvrirFenetre() As frmMain
        Dim fenetre As frmMain = Global.DalvaRa.My.MyProject.Forms.frmMain
        fenetre.Show()
        Attendre()
        Return fenetre
    End Function

    Public Sub FermerFenetres()
        For Each fenetre As Form In Application.OpenForms.Cast(Of Form).ToList()
            fenetre.Dispose()
        Next
    End Sub

    Public Sub Attendre(Optional ByVal millisecondes As Integer = 300)
        Dim fin As Date = Now.AddMilliseconds(millisecondes)
        Do While Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' A click on a row of a grid, as the mouse gives it: the row becomes current, then CellClick.
    Public Sub CliquerLigne(ByVal grille As DataGridView, ByVal ligne As Integer)
        grille.CurrentCell = grille(0, ligne)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grille, {New DataGridViewCellEventArgs(0, ligne)})
    End Sub

    ' Runs an action that opens a modal dialog, and hands that dialog to repondre once it shows.
    Public Sub RepondreDialogue(ByVal repondre As Action(Of Form), ByVal action As Action)
        Dim avant As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick, Sub()
                                       Dim dialogue As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not avant.Contains(f) AndAlso f.Modal)
                                       If dialogue IsNot Nothing Then
                                           minuterie.Stop()
                                           repondre(dialogue)
                                       End If
                                   End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Dispose()
        End Try
    End Sub

    ' Answers the message box that the action shows, and returns its text (Nothing if none showed).
    Public Function Message(ByVal reponse As DialogResult, ByVal action As Action) As String
        Dim texte As String = Nothing
        RepondreDialogue(Sub(boite)
                             texte = CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite))
                             boite.DialogResult = reponse
                         End Sub, action)
        Return texte
    End Function

    ' Fills a type's required fields: its name, vital energy, and minimum 8 and maximum 13 of each.
    Public Sub RemplirType(ByVal fenetre As frmMain, ByVal Libelle As String)
        fenetre.txtTypeCreature.Text = Libelle
        fenetre.txtEnergieVitale.Text = "30"
        For Each champ As TextBox In {fenetre.txtMinimumCourage, fenetre.txtMinimumIntelligence, fenetre.txtMinimumCharisme, fenetre.txtMinimumAdresse, fenetre.txtMinimumForce}
            champ.Text = "8"
        Next
        For Each champ As TextBox In {fenetre.txtMaximumCourage, fenetre.txtMaximumIntelligence, fenetre.txtMaximumCharisme, fenetre.txtMaximumAdresse, fenetre.txtMaximumForce}
            champ.Text = "13"
        Next
    End Sub

    ' The text of the rows that a grid lists, column 1 (the name beside the id).
    Public Function Noms(ByVal grille As DataGridView) As List(Of String)
        Return grille.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToList()
    End Function

End Module
