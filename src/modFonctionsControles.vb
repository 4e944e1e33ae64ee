Option Explicit On
Option Strict On

Module modFonctionsControles

#Region "TextBox"

    ''' <summary>
    ''' Procédure de contrôle de saisi d'un texbox
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="Nombre">TRUE = Peut contenir un nombre</param>
    ''' <param name="Est_entier">TRUE = Ne doit pas contenir de décimales</param>
    ''' <param name="Est_positif">TRUE = Ne peut pas contenir de -</param>
    ''' <param name="Alphabet">TRUE = Peut contenire les lettres de A à Z (seulement minuscules)</param>
    ''' <remarks></remarks>
    Public Sub Textbox_control(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal Nombre As Boolean, ByVal Est_entier As Boolean, ByVal Est_positif As Boolean, ByVal Alphabet As Boolean)
        Select Case e.KeyChar
            Case "0"c To "9"c
                'Si Nombre = FALSE, bloquage de la saisi.
                If Nombre = False Then e.Handled = True
            ' Only lowercase letters pass here; uppercase falls to Case Else and is blocked.
            Case "a"c To "z"c
                'On bloque si ce n'est pas vrai
                If Alphabet = False Then e.Handled = True
            Case "."c, ","c
                'Le point n'est autorisé que si la propriété Est_entier = FALSE
                If Est_entier = True Then
                    e.Handled = True
                Else
                    ' Point and comma are both stored as a comma. A second separator is not
                    ' refused.
                    e.KeyChar = ","c
                End If
            ' The minus sign is accepted at any position, not only first.
            Case "-"c
                'Signe de subtraction pas autorisé si La valeur doit être positive
                If Est_positif = True Then e.Handled = True
            ' Control characters such as backspace still work. Space, uppercase and accented
            ' letters are refused.
            Case Else
                'Les caractère de controle sont autoisés
                If Char.IsControl(e.KeyChar) Then
                    e.Handled = False
                Else
                    'On arrête la saisi dans tout les autres cas
                    e.Handled = True
                End If
        End Select
    End Sub

#End Region

End Module
