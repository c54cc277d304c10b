Imports System
Imports MySql.Data.MySqlClient

Module myFunctions

    Public result As Integer

    Public rs As MySqlDataReader
    Public conn As New MySqlConnection
    Public pst As New MySqlCommand

    Public studentIdIn As String

    Public itemClicked As String

    Sub establishedConnection()
        ' Replaces the shared connection with a new, unopened one; callers must open it
        ' themselves. The account comes from the setting ConnectionString.
        conn = New MySqlConnection()
        conn.ConnectionString = My.Settings.ConnectionString
    End Sub

End Module
