Imports WindowsApplication1.constantes

Module utilitaires_SQL
    ''' <summary>
    ''' test l'existence d'un record 
    ''' </summary>
    Public Function sqlExist(NomTable As String, NomChamp As String, ByRef retvalue As String, ParamArray liste() As String) As String
        Dim param As String = "COUNT(" + NomChamp + ")"
        Return sqlReadone(NomTable, param, retvalue, liste)
    End Function
    ''' <summary>
    ''' Lit un champs dans un record
    ''' Retourne NO_DATA si pas de données
    ''' </summary>
    Public Function sqlReadone(NomTable As String, NomChamp As String, ByRef Retvalue As String, ParamArray liste() As String) As String
        Dim connect As New SqlClient.SqlConnection
        Dim command As New SqlClient.SqlCommand
        Dim erreur As String = ""
        Dim i As Integer
        Dim bas As Integer
        Dim conditions As String
        Dim sql As String

        bas = UBound(liste)
        ' vérifier si le tableau est vide
        If bas = -1 Then
            Return NO_DATA
        End If
        conditions = ""
        ' Each condition is a field, a value and an operator; the value goes in as a parameter.
        For i = 0 To bas Step 3
            conditions = " (" + conditions + liste(i) + liste(i + 2) + "@p" & i & ") AND "
            command.Parameters.AddWithValue("@p" & i, liste(i + 1))
        Next
        conditions = " WHERE " + conditions.Remove(conditions.Length - " AND ".Length)
        sql = "SELECT " & NomChamp & " FROM " & NomTable & conditions

        connect.ConnectionString = My.Settings.cnxpointage
        connect.Open()
        With command
            .CommandText = sql
            .Connection = connect
            .CommandType = CommandType.Text

            Try
                Retvalue = .ExecuteScalar
            Catch ex As Exception
                erreur = ex.Message + " (sqlreadone)"
            Finally
                connect.Close()
            End Try
        End With
        Return erreur
    End Function
End Module
