Imports System
Imports System.Windows.Forms


Partial Module globals
    ''' <summary>
    ''' These codes run from 3001 to 3019 and are fixed values, so changing one breaks any code that
    ''' compares against its number.
    ''' </summary>
    Public Enum CodeMessage

        connectionNOK = 3001 '; valeur fixé
        downloadNOK = 3002 '; valeur fixé
        existNOK = 3003 '; valeur fixé
        getlistNOK = 3004 '; valeur fixé
        fichierlectureNOK = 3005 '; valeur fixé
        recherchebddNOK = 3006 '; valeur fixé
        addrecNOK = 3007 '; valeur fixé
        majrecNOK = 3008 '; valeur fixé
        chargetableNOK = 3009 '; valeur fixé
        parametresNOK = 3010 '; valeur fixé
        libelleNOK = 3011 '; valeur fixé
        downloadOK = 3012 '; valeur fixé
        majBDDNOK = 3013 '; valeur fixé
        majBDDOK = 3014 '; valeur fixé
        fichierEcritureNOK = 3015 ' valeur fixé
        fichiervideOK = 3016
        FichierCreationNOK = 3017
        uploadNOK = 3018
        uploadOK = 3019

    End Enum

    ''' <summary>
    ''' Members have no explicit values, so they count up from 0 in declaration order, as the
    ''' trailing comments show; inserting a member shifts every later value.
    ''' </summary>
    Public Enum NatureControle
        WIN      '0'
        TEXT      '1'
        TEXT_READ      '2'
        BTN      '3'
        INTITULE      '4'
        GRID		' 5	
        NULL      '6'
        COMBO     ' 7 '
        CHK     ' 8 '
        GRP      ' 9'
        PCB ' 10'

    End Enum

    Public Enum NiveauLOG
        ZERO = 0
        UN = 1
        DEUX = 2
        TROIX = 3
        QUATRE = 4
        SIX = 6
        SEPT = 7
        HUIT = 8
        NEUF = 9
    End Enum


End Module
