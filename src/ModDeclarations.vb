''' <summary>
''' Holds one shared global string and fixed string pieces for joining text.
''' </summary>
Module Public_vars

    Public code_eve As String

End Module
Module constantes
    Public Const NO_DATA = "-999"
    Public Const VIRGULE = ","
    Public Const PAROU = " ("
    Public Const PARFER = ")"
    Public Const ET = " AND "
End Module
