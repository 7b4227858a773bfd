' Keeps an ODBC connection for each instance and one command shared by all instances, and opens
' the connection with the configured string on demand.
Imports System.Data.Odbc
Imports System.Configuration
Public Class BaseDatos
    Public Shared var_comandoFPRO2 As OdbcCommand = New OdbcCommand
    Public var_conexionFPRO2 As New OdbcConnection
    Public var_cadenaconexionVFPRO2 As String = ConfigurationManager.ConnectionStrings("FPROConnectionString2").ConnectionString
    Public Sub abrirconexionFPRO2()
        ' The string is set only while closed, because an open ODBC connection rejects a new
        ' connection string.
        If var_conexionFPRO2.State = ConnectionState.Closed Then
            var_conexionFPRO2.ConnectionString = var_cadenaconexionVFPRO2
            var_conexionFPRO2.Open()
        End If
    End Sub
End Class
