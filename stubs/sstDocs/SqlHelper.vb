' Stand-in helper for the maker's sstDocs library: its SQL through System.Data.SqlClient, values as parameters.
Imports System.Data
Imports System.Data.SqlClient

Namespace sstDocs

    Friend Module SqlHelper

        ' Params are name, value pairs; Nothing is sent as NULL.
        Private Function NewCommand(cn As SqlConnection, sql As String, Params() As Object) As SqlCommand
            Dim cmd As New SqlCommand(sql, cn)
            For i As Integer = 0 To Params.Length - 2 Step 2
                cmd.Parameters.AddWithValue(CStr(Params(i)), If(Params(i + 1), DBNull.Value))
            Next
            Return cmd
        End Function

        Friend Function GetTable(ConnectString As String, sql As String, ParamArray Params() As Object) As DataTable
            Dim t As New DataTable
            Using cn As New SqlConnection(ConnectString), cmd As SqlCommand = NewCommand(cn, sql, Params), da As New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            Return t
        End Function

        Friend Sub Execute(ConnectString As String, sql As String, ParamArray Params() As Object)
            Using cn As New SqlConnection(ConnectString), cmd As SqlCommand = NewCommand(cn, sql, Params)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Module

End Namespace
