Imports System.Configuration
Imports MySqlConnector

''' <summary>
''' The program's one connection to its MariaDB database. The connection string is the setting
''' "StoreManagment" in App.config. Values passed after the SQL fill its parameters @p0, @p1, ...
''' </summary>
Module DB
    Public conn As New MySqlConnection(ConfigurationManager.ConnectionStrings("StoreManagment").ConnectionString)

    Public Sub Open()
        Try
            If conn.State <> ConnectionState.Open Then conn.Open()
        Catch ex As Exception
            Messages.MsgError(ex.Message)
        End Try
    End Sub

    Public Sub Close()
        conn.Close()
    End Sub

    Public Function GetData(sql As String, ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New MySqlDataAdapter(Command(sql, values))
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Sub Run(sql As String, ParamArray values() As Object)
        Using cmd As MySqlCommand = Command(sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Command(sql As String, values() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(sql, conn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function
End Module
