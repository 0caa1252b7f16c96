Imports bibliotheque.utilitaires
Imports bibliotheque.utilitaires.Myline 'pour utiliser l'emp aux machinestates, ftpstates,...

Module varglobale
    '--------------- Variables pour les envois de mail --------------
    ' toutes fonctions
    Public SQL As New bibliotheque.utilitaires   ' libreries des fonctions

    Public nomChamps() As String = Nothing
    Public EX_Email_FROM As String
    Public EX_SMTP As String
    Public EX_SMTP_PWD As String
    Public EX_SMTP_USR As String
    Public EX_SMTP_PORT As String
    Public EX_Email_CC As String
    Public EX_Email_ADD As String
    Public errmes() As String = Nothing ' pour erreur BDD
    Public orderchamps() As String = Nothing
    Public where() As String = Nothing
    Public valeurs() As String = Nothing
    Public champsMaj() As String = Nothing ' pour les champs à insérer
    Public body() As String = Nothing

    ' et si on veut conserver les infos sur les fichiers 
    Function postinfo(ByVal nature As String, ByVal str As String, ByRef corps() As String, Optional ByVal mail As Boolean = True, Optional ByVal ecran As Boolean = True, Optional ByVal log As Boolean = True)
        Dim msg As String
        msg = Format(Now, "yyyyMMdd HH:mm:ss") & vbTab & nature & vbTab & str
        If ecran Then Console.WriteLine(msg)
        If mail Then SQL.SetTableau(corps, False, msg)
        If log Then SQL.ecrit_journal(msg)
        Return True
    End Function

    Public Function InitLib(ByRef errmes() As String) As Boolean
        Dim retour As Boolean = True
        ' The database type is set before the connection is opened.
        SQL.SeBDDType(BDD.SQLSERVER)

        ' errmes is passed on to openCNX. A failed open only makes the result False and does not
        ' throw here.
        If Not SQL.openCNX(My.Settings.cnxpointage, errmes) Then retour = False

        Return retour
    End Function

End Module
