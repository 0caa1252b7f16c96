Imports System.Data.SqlClient
Imports Xunit.Abstractions
Imports Xunit.Sdk

''' <summary>Runs the tests of a class in the order of their names (they share one running program).</summary>
Public Class ParNom
    Implements ITestCaseOrderer

    Public Function OrderTestCases(Of T As ITestCase)(testCases As IEnumerable(Of T)) As IEnumerable(Of T) Implements ITestCaseOrderer.OrderTestCases
        Return testCases.OrderBy(Function(c) c.TestMethod.Method.Name)
    End Function
End Class

''' <summary>Reads the database the program uses, through its own connection setting.</summary>
Public Module Base
    Public Function Valeur(sql As String, ParamArray parametres() As Object) As Object
        Using cnx As New SqlConnection(WindowsApplication1.My.MySettings.Default.cnxpointage)
            cnx.Open()
            Using cmd As New SqlCommand(sql, cnx)
                For i = 0 To parametres.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, parametres(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>The folders of the FTP server that services.sh starts (home of the FTP user).</summary>
    Public Const FTP As String = "/tmp/pointage/ftp"
End Module
