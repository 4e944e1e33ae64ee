' Stand-in for the Jet database engine, which can't run here: the System.Data.OleDb members that
' DalvaRa calls, handing the work on to SQLite through Mono.Data.Sqlite. The data lives in a SQLite
' file at the connection string's Data Source; a missing file is created from the schema of the
' same name beside it (DalvaRa.mdb from DalvaRa.sql).
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private objSqlite As SqliteConnection

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal ChaineConnexion As String)
            ConnectionString = ChaineConnexion
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If objSqlite Is Nothing Then Return ConnectionState.Closed
                Return objSqlite.State
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return objSqlite
            End Get
        End Property

        Public Sub Open()
            objSqlite = OuvrirSqlite(ConnectionString)
        End Sub

        Public Sub Close()
            If objSqlite IsNot Nothing Then objSqlite.Close()
        End Sub

        ' Opens the Data Source as a SQLite file, creating it from its schema when it is missing.
        Friend Shared Function OuvrirSqlite(ByVal ChaineConnexion As String) As SqliteConnection
            Dim objChaine As New DbConnectionStringBuilder()
            objChaine.ConnectionString = ChaineConnexion
            Dim strFichier As String = CStr(objChaine("Data Source")).Replace("\"c, Path.DirectorySeparatorChar)
            Dim blnNouveau As Boolean = Not File.Exists(strFichier)
            Dim objSqlite As New SqliteConnection("Data Source=" & strFichier)
            objSqlite.Open()
            If blnNouveau Then
                Using objSchema As New SqliteCommand(File.ReadAllText(Path.ChangeExtension(strFichier, ".sql")), objSqlite)
                    objSchema.ExecuteNonQuery()
                End Using
            End If
            Return objSqlite
        End Function

        ' Jet's "DELETE * FROM" is SQLite's "DELETE FROM"; the rest of the SQL passes as written.
        Friend Shared Function TraduireSql(ByVal SQLString As String) As String
            Return Replace(SQLString, "DELETE * FROM", "DELETE FROM", , , CompareMethod.Text)
        End Function

    End Class

    Public Class OleDbParameterCollection

        Friend ReadOnly Valeurs As New List(Of Object)

        ' OleDb binds by position and ignores the name; so does SQLite for a parameter with no name.
        Public Sub AddWithValue(ByVal Nom As String, ByVal Valeur As Object)
            Valeurs.Add(Valeur)
        End Sub

        Friend Sub Lier(ByVal objCommande As SqliteCommand)
            For Each objValeur As Object In Valeurs
                objCommande.Parameters.Add(New SqliteParameter() With {.Value = objValeur})
            Next
        End Sub

    End Class

    Public Class OleDbCommand

        Private ReadOnly strSql As String
        Private ReadOnly objConnexion As OleDbConnection

        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal SQLString As String, ByVal Connexion As OleDbConnection)
            strSql = SQLString
            objConnexion = Connexion
        End Sub

        Friend Function CommandeSqlite(ByVal objSqlite As SqliteConnection) As SqliteCommand
            Dim objCommande As New SqliteCommand(OleDbConnection.TraduireSql(strSql), objSqlite)
            Parameters.Lier(objCommande)
            Return objCommande
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using objCommande As SqliteCommand = CommandeSqlite(objConnexion.Sqlite)
                Return objCommande.ExecuteNonQuery()
            End Using
        End Function

    End Class

    Public Class OleDbDataAdapter

        Private ReadOnly strConnexion As String

        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal SQLString As String, ByVal ChaineConnexion As String)
            SelectCommand = New OleDbCommand(SQLString, Nothing)
            strConnexion = ChaineConnexion
        End Sub

        Public Function Fill(ByVal objDataSet As DataSet, ByVal NomTable As String) As Integer
            Using objSqlite As SqliteConnection = OleDbConnection.OuvrirSqlite(strConnexion)
                Using objAdapter As New SqliteDataAdapter(SelectCommand.CommandeSqlite(objSqlite))
                    Return objAdapter.Fill(objDataSet, NomTable)
                End Using
            End Using
        End Function

    End Class

End Namespace
