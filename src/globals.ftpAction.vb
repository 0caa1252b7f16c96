Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Rebex.Net
Imports System
Imports System.Windows.Forms
Partial Module globals

    ''' <summary>
    ''' MAJRECBDD is 1011 although it is declared before LOADTABLE (1008), so values do not follow
    ''' declaration order; match by value.
    ''' </summary>
    Public Enum ftpAction
        LOGIN = 1000 ' valeur fixé
        GETLIST = 1001 ' valeur fixé
        GETFILE = 1002
        EXISTE = 1003
        LITREC = 1004 ' lit une ligne du fichier en cours
        RECHERCHEBDD = 1005 ' valeur fixé
        ADDRECBDD = 1006 ' valeur fixé
        UPDATERECBDD = 1007 ' valeur fixé
        MAJRECBDD = 1011
        LOADTABLE = 1008 ' valeur fixé
        LITPARAM = 1009 ' valeur fixé
        LITLIBELLE = 1010 ' valeur fixé
        MAJBDD = 1012 ' valeur fixé
        OPENFILE = 1013
        WRITEFILE = 1014
        PUTFILE = 1015

    End Enum
End Module
