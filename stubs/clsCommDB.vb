' Stand-in for the company's data library: clsCommDB, the database connection and the
' message table (not the original code). PostgreSQL, through Npgsql, stands in for Oracle.
Imports Npgsql

Namespace clsCommDB

    Public Class clsCommDB

        ' The open connection that the other data classes and the dialogs use.
        Public Shared mcnDB As NpgsqlConnection

        Public mstrMsg_1 As String = ""
        Public mstrMsg_2 As String = ""

        Public Sub New(ByVal strConnect As String)
            mcnDB = New NpgsqlConnection(strConnect)
            mcnDB.Open()
        End Sub

        ' Reads message intKbn1/intKbn2 into mstrMsg_1 and mstrMsg_2; says whether it exists.
        Public Function FncGET_MSG(ByVal intKbn1 As Integer, ByVal intKbn2 As Integer) As Boolean
            Dim dt As DataTable = Query("SELECT msg1, msg2 FROM msg WHERE kbn1 = @p0 AND kbn2 = @p1", intKbn1, intKbn2)
            If dt.Rows.Count = 0 Then Return False
            mstrMsg_1 = CStr(dt.Rows(0)(0))
            mstrMsg_2 = CStr(dt.Rows(0)(1))
            Return True
        End Function

        ' Runs a query with its values as parameters @p0, @p1, ...
        Public Shared Function Query(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As DataTable
            Dim dt As New DataTable
            Using cmd As NpgsqlCommand = Command(strSQL, objValues), rd As NpgsqlDataReader = cmd.ExecuteReader()
                dt.Load(rd)
            End Using
            Return dt
        End Function

        ' Runs a change with its values as parameters; says whether it changed a row.
        Public Shared Function Execute(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As Boolean
            Try
                Using cmd As NpgsqlCommand = Command(strSQL, objValues)
                    Return cmd.ExecuteNonQuery() > 0
                End Using
            Catch ex As PostgresException
                Return False
            End Try
        End Function

        Private Shared Function Command(ByVal strSQL As String, ByVal objValues() As Object) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(strSQL, mcnDB)
            For i As Integer = 0 To objValues.Length - 1
                cmd.Parameters.AddWithValue("p" & i, objValues(i))
            Next
            Return cmd
        End Function

    End Class

End Namespace
