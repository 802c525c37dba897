' Replacement of the outside library MySqlLib3, which no registry serves: only the members that
' Serveraccess calls. The NuGet package MySqlConnector does the work.
Namespace MySqlLib3
    Public Class MySqlLib
        Private connectionString As String

        Public Sub New(ByVal server As String, ByVal port As String, ByVal user As String, ByVal password As String, ByVal database As String)
            connectionString = New MySqlConnector.MySqlConnectionStringBuilder With {.Server = server, .Port = CUInt(port), .UserID = user, .Password = password, .Database = database}.ConnectionString
        End Sub

        ''' <summary>
        ''' Runs sql with werte bound to its ? placeholders, in order, and returns the rows it gives.
        ''' </summary>
        Public Function Query(ByVal sql As String, ByVal ParamArray werte() As Object) As ResultCollection
            Dim result As New ResultCollection
            Using con As New MySqlConnector.MySqlConnection(connectionString)
                con.Open()
                Using cmd As New MySqlConnector.MySqlCommand(sql, con)
                    For Each w As Object In werte
                        cmd.Parameters.Add(New MySqlConnector.MySqlParameter With {.Value = w})
                    Next
                    Using reader As MySqlConnector.MySqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            Dim item As New ResultCollection.ResultItem
                            For i As Integer = 0 To reader.FieldCount - 1
                                item.values(reader.GetName(i)) = Convert.ToString(reader.GetValue(i))
                            Next
                            result.Row.Add(item)
                        End While
                    End Using
                End Using
            End Using
            Return result
        End Function

        Public Class ResultCollection
            Public Row As New List(Of ResultItem)

            Public Class ResultItem
                Friend values As New Dictionary(Of String, String)

                Public Function Column(ByVal name As String) As String
                    Return values(name)
                End Function
            End Class
        End Class
    End Class
End Namespace
