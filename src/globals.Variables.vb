' Holds program-wide shared state: enums with fixed numeric codes and public variables that any
' code in the program can read or change. Each enum here starts its own range of values, such as
' 2001 for ApplicationAction and 9000 for feu. The variables start with set defaults, so code can
' see whether a value has been filled in yet.
Imports System
Imports System.Windows.Forms
Imports Rebex.Net
Partial Module globals

    '*** ENUM ******************************
    Public Enum ApplicationAction

        ''' <summary>
        ''' START is fixed at 2001 and each later member is numbered explicitly up to 2009, so the
        ''' values stay the same if members are reordered.
        ''' </summary>
        START = 2001 ' valeur fixé
        MAJIMPORT = 2002
        TEST = 2003
        LIBELLE = 2004
        PARAMETRES = 2005
        MAJEXPORT = 2006
        ENCOURS = 2007
        FIN = 2008
        MAJBDD = 2009
    End Enum


    Public Enum feu
        ROUGE = 9000
        VERT = 9001
    End Enum
    Public Enum retourSaisieManuel
        SAISIE = 0
        RETOURPRODUIT = 1
    End Enum
    Public Enum typeretour
        INVENT = 0
        RET = 1
        RETDEF = 2
    End Enum
    Public Enum tempsAttente
        COURTEDUREE = 1000
        MOYENNEDUEE = 1500
        LONGUEDUREE = 2000
    End Enum


    '*** VARIABLES *************************
    Public libelle As New pointageDataSet.libelleDataTable
    Public parametres As New pointageDataSet.parametresDataTable


    ''' <summary>
    ''' CaisseOuverte starts as True.
    ''' </summary>
    Public CaisseOuverte As Boolean = True
    Public langue As String

    Public unix As String = "\"

    '**** STRING DES PARAMETRES *******
    Public ftpUser As String
    Public ftpPwd As String
    Public ftpHost As String
    Public ftpDownload As String
    Public ftpDownloadBack As String
    Public ftpCibleLocal As String
    Public ftpUpLoad As String

    Public ftpRemoteTestFile As String
    Public ftpLocalTestFile As String
    '************************************

    Public change_prix As String



    ''' <summary>
    ''' std_tarif, std_evenement, format_produit and cab0 all start as Nothing, so a Nothing check
    ''' shows that no value has been set.
    ''' </summary>
    Public std_tarif As String = Nothing
    Public std_evenement As String = Nothing
    Public ftp_acces As Boolean = True

    Public format_produit As String = Nothing



    Public cab0 As String = Nothing

    ''' <summary>
    ''' Caisse starts at -1, which is different from any zero or positive till number, so an unset
    ''' till can be detected.
    ''' </summary>
    Public Caisse As Integer = -1

    Public chemin_image As String = Nothing

End Module
