' Holds module-level MySQL connection, adapter, dataset and paging fields shared by the module's
' members. conns replaces conn with a new connection built from the caragavotersdbConnectionString
' setting and opens it.
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic
Module databypurokCode

    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Private pagingAdapter As New MySqlDataAdapter, pagingDS As New DataSet, pagingDS2 As New DataSet
    Private scrollVal As Integer
    Private sRecord_Count As Integer
    Private conn As New MySqlConnection()
    Private cmd As New MySqlCommand
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    Private dr As MySqlDataReader

    ''' <summary>
    ''' Open throws if the setting's connection string is malformed or the server cannot be reached.
    ''' </summary>
    Private Sub conns()
        conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
        conn.Open()
    End Sub

End Module
