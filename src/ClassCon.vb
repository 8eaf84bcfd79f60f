' Shared connection objects and settings strings used across the program. EstablishConnection
' builds a Jet connection string from the saved database folder and opens the shared OleDb
' connection sqlcon. OpenConnection and CloseConnection act on that same sqlcon, so
' EstablishConnection must run first to give it a connection string. Sauve_Param_Global flattens
' the application settings into one pipe-delimited string in strSauveParam.
Imports CloudToolkitN6
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class ClassCon
    Public Shared sqlcon As New OleDbConnection
    Public Shared mycommand As New OleDbCommand
    Public Shared SQLread As OleDbDataReader
    Public Shared GradientAngle As Single
    Public Shared strSQL As String
    Public Shared dR As MySqlDataReader
    Public Shared Server As String
    Public Shared Port As String
    Public Shared UserName As String
    Public Shared pass As String
    Public Shared dbName As String
    Public Shared tbl As String
    Public Shared p As New Process
    Public Shared LastBank As Integer

    Public Shared strSauveParam As String

    Public Shared Cn As New MySqlConnection
    Public Shared cmd As New MySqlCommand
    Public Shared DA As New MySqlDataAdapter(cmd)
    Public Shared Ds As New DataSet

    Public Shared StrSMTP As String
    Public Shared StrMail As String
    Public Shared StrPass As String


    Public Shared Function EstablishConnection() As Boolean
        ' A new OleDbConnection replaces the shared one on each call, so any caller still holding
        ' the previous instance keeps a separate object.
        sqlcon = New OleDbConnection

        ' With no saved folder, the |DataDirectory| token is used, which ADO.NET resolves to the
        ' application's data directory; otherwise the folder is joined with "\PrintCheck.mdb",
        ' e.g. "C:\Data" gives "C:\Data\PrintCheck.mdb".
        If My.Settings.str_db_path = Nothing Then
            My.Settings("PrintCheckConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "|DataDirectory|" & "\PrintCheck.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Else
            My.Settings("PrintCheckConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Settings.str_db_path & "\PrintCheck.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        End If

        ' Reads back the settings value written just above, so both branches feed the same
        ' connection string.
        sqlcon.ConnectionString = My.Settings.PrintCheckConnectionString ' DB Connection in app.config
        ' Open throws when it fails instead of returning, so the Else branch below is reached only
        ' if Open returns without the state being Open.
        sqlcon.Open()

        If sqlcon.State = ConnectionState.Open Then
            Return True
        Else
            MsgBox("Erreur dans la connexion", vbExclamation + MsgBoxStyle.OkOnly, My.Application.Info.Title)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Uses whatever connection string sqlcon already has, and any exception, such as opening an
    ''' already open connection, is swallowed.
    ''' </summary>
    Public Shared Function OpenConnection() As Boolean
        Try
            sqlcon.Open()
            Return True
        Catch ex As Exception

        End Try
    End Function


    Public Shared Function CloseConnection() As Boolean
        Try
            sqlcon.Close()
            Return True
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Joins 21 settings with "|", writing a separator after every value so the result ends in "|";
    ''' two empty settings in a row give "||".
    ''' </summary>
    Public Shared Sub Sauve_Param_Global()
        strSauveParam = My.Settings.printer_default & "|" & My.Settings.str_db_path & "|" _
        & My.Settings.order_check & "|" & My.Settings.order_activ & "|" _
        & My.Settings.check_message & "|" _
        & My.Settings.logo_sizemode & "|" & My.Settings.product_key & "|" _
        & My.Settings.edit_db_location & "|" _
        & My.Settings.splashscreen_timeout & "|" _
        & My.Settings.mnt_ltr & "|" & My.Settings.default_bank & "|" _
        & My.Settings.banks_list & "|" & My.Settings.str_security & "|" _
        & My.Settings.str_init_sec & "|" & My.Settings.default_company & "|" _
        & My.Settings.auto_update & "|" & My.Settings.str_startup_path & "|" _
        & My.Settings.str_place & "|" & My.Settings.bl_activ_date & "|"

        ' The two link settings come last, keeping the same trailing separator.
        strSauveParam = strSauveParam & My.Settings.str_link_check & "|" & My.Settings.str_link_update & "|"
    End Sub
End Class
