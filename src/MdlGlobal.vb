Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports System.Data.SqlClient

' Session values that the business program's menu sets before it runs a form, and the data
' access its forms share. dsnCompType picks the database: "MSSQL" is SQL Server, any other
' value MySQL or MariaDB.
Public Module MdlGlobal
    Public sComponentPath As String = ""
    Public sMenudesc As String = ""
    Public sCompName As String = ""
    Public sUserId As String = ""
    Public sBranCode As String = ""
    Public dsnCompType As String = "MYSQL"
    Public dsnCompStr As String = ""

    Private Function NewConnection(ByVal xType As String, ByVal xConStr As String) As DbConnection
        If UCase(Trim(xType)) = "MSSQL" Then Return New SqlConnection(xConStr)
        Return New MySqlConnection(xConStr)
    End Function

    ' Runs a query and returns its rows. On a database error the message is shown and the
    ' table comes back empty.
    Public Function GetData(ByVal xType As String, ByVal xConStr As String, ByVal xQuery As String) As DataTable
        Dim dT As New DataTable
        Try
            Using xCon As DbConnection = NewConnection(xType, xConStr), xCmd As DbCommand = xCon.CreateCommand
                xCmd.CommandText = xQuery
                xCon.Open()
                dT.Load(xCmd.ExecuteReader)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message & " - " & xQuery)
            Return New DataTable
        End Try
        Return dT
    End Function

    ' Runs a statement and returns "" when it ran, or the error's message when it failed.
    Public Function Exec_SQL(ByVal xType As String, ByVal xConStr As String, ByVal xQuery As String) As String
        Try
            Using xCon As DbConnection = NewConnection(xType, xConStr), xCmd As DbCommand = xCon.CreateCommand
                xCmd.CommandText = xQuery
                xCon.Open()
                xCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function
End Module
