Imports System.Data.OleDb

''' <summary>
''' objConnexion is shared by the whole program; AjouteModifLigne opens its own connection instead.
''' </summary>
Module incFonctionsAdo

    Public objConnexion As New OleDbConnection

    ''' <summary>
    ''' The connection is replaced and opened only when not already open, so repeated calls keep one
    ''' connection.
    ''' </summary>
    Sub Connexion(ByVal ChaineConnexion)

        ' Si la connexion n'est pas ouverte
        If objConnexion Is Nothing OrElse objConnexion.State <> ConnectionState.Open Then
            objConnexion = New OleDbConnection

            ' Creation de la chaine de connexion
            objConnexion.ConnectionString = ChaineConnexion

            ' Ouverture de la connexion
            objConnexion.Open()
        End If

    End Sub

    ''' <summary>
    ''' On any error the full exception text is shown and False is returned; no exception reaches
    ''' the caller.
    ''' </summary>
    Public Function AjouteModifLigne(ByVal SQLString As String) As Boolean

        ' Insertion, modification et suppression de ligne

        ' Creation de la connexion
        Dim connection As OleDbConnection = New OleDbConnection(Dalvara)
        Try
            ' Ouverture de la connexion
            connection.Open()
            Dim lcmd As OleDbCommand = New OleDbCommand(SQLString, connection)
            lcmd.ExecuteNonQuery()

            ' Fermeture de la connexion
            connection.Close()
            Return True
        Catch ex As Exception
            connection.Close()
            MsgBox(ex.ToString)
            Return False
        End Try

    End Function

    Public Function AjouteModifLigne(ByVal SQLString As String, ByVal ParamArray Parametres() As Object) As Boolean

        ' Insertion, modification et suppression de ligne avec parametres (?)

        ' Creation de la connexion
        Dim connection As OleDbConnection = New OleDbConnection(Dalvara)
        Try
            ' Ouverture de la connexion
            connection.Open()
            Dim lcmd As OleDbCommand = New OleDbCommand(SQLString, connection)
            ' OleDb ignores the name "?"; values are bound in the order given, one per ? in the
            ' SQL.
            For Each valeur As Object In Parametres
                lcmd.Parameters.AddWithValue("?", valeur)
            Next
            lcmd.ExecuteNonQuery()

            ' Fermeture de la connexion
            connection.Close()
            Return True
        Catch ex As Exception
            connection.Close()
            MsgBox(ex.ToString)
            Return False
        End Try

    End Function

    Sub Deconnexion(ByVal ChaineConnexion)

        ' Fermeture de connexion
        objConnexion.Close()
        objConnexion = Nothing

    End Sub

End Module
