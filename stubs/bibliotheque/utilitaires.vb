' Replacement for the maker's SQL helper library bibliotheque.utilitaires, used for runs on this machine.
Namespace bibliotheque

    Public Class utilitaires

        Public Enum BDD
            SQLSERVER
        End Enum

        Private m_type As BDD = BDD.SQLSERVER
        Private m_cnx As SqlClient.SqlConnection = Nothing

        Public Sub SeBDDType(ByVal type As BDD)
            m_type = type
        End Sub

        ''' <summary>
        ''' Opens the connection used by Supprime_ligne and insert_table. On failure the error is
        ''' put in errmes and the result is False.
        ''' </summary>
        Public Function openCNX(ByVal cnx As String, ByRef errmes() As String) As Boolean
            Try
                m_cnx = New SqlClient.SqlConnection(cnx)
                m_cnx.Open()
            Catch ex As Exception
                SetTableau(errmes, True, ex.Message)
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Fills tab with the values, or appends them to it when reset is False.
        ''' </summary>
        Public Sub SetTableau(ByRef tab() As String, ByVal reset As Boolean, ByVal ParamArray valeurs() As String)
            Dim debut As Integer = 0
            If reset Or tab Is Nothing Then
                tab = New String(valeurs.Length - 1) {}
            Else
                debut = tab.Length
                ReDim Preserve tab(debut + valeurs.Length - 1)
            End If
            valeurs.CopyTo(tab, debut)
        End Sub

        ''' <summary>
        ''' Deletes the rows matching every (field, operator, value) triple of where; each value is
        ''' already a SQL literal.
        ''' </summary>
        Public Function Supprime_ligne(ByVal table As String, ByRef errmes() As String, ByVal where() As String) As Boolean
            Dim conditions As New List(Of String)
            For i As Integer = 0 To where.Length - 3 Step 3
                conditions.Add(where(i) + " " + where(i + 1) + " " + where(i + 2))
            Next
            Return execute("DELETE FROM " + table + " WHERE " + String.Join(" AND ", conditions), errmes)
        End Function

        ''' <summary>
        ''' Inserts one row; each value is already a SQL literal.
        ''' </summary>
        Public Function insert_table(ByVal table As String, ByVal champs() As String, ByRef errmes() As String, ByVal valeurs() As String) As Boolean
            Return execute("INSERT INTO " + table + " (" + String.Join(", ", champs) + ") VALUES (" + String.Join(", ", valeurs) + ")", errmes)
        End Function

        ''' <summary>
        ''' The value put between the two texts: EntreCaracteres("a", "'", "'") gives 'a'.
        ''' </summary>
        Public Function EntreCaracteres(ByVal valeur As String, ByVal avant As String, ByVal apres As String) As String
            Return avant + valeur + apres
        End Function

        ''' <summary>
        ''' Appends the line to log.txt in the current directory.
        ''' </summary>
        Public Sub ecrit_journal(ByVal msg As String)
            Try
                Using sortie As New StreamWriter("log.txt", True)
                    sortie.WriteLine(msg)
                End Using
            Catch
            End Try
        End Sub

        Private Function execute(ByVal requete As String, ByRef errmes() As String) As Boolean
            Try
                Using commande As New SqlClient.SqlCommand(requete, m_cnx)
                    commande.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                SetTableau(errmes, True, ex.Message)
                Return False
            End Try
            Return True
        End Function

    End Class

End Namespace
