' Keeps one module-wide ODBC connection, command and data adapter, opens the connection from the
' configured string when it is closed, and closes it when it is open.
Imports System.Data.Odbc
Imports System.Configuration
Module DataBase
    Public var_comandoFPRO2 As OdbcCommand = New OdbcCommand
    Public var_conexionFPRO2 As New OdbcConnection
    Public var_cadenaconexionVFPRO2 As String = ConfigurationManager.ConnectionStrings("FPROConnectionString2").ConnectionString
    Public var_adaptadorVFPRO2 As New OdbcDataAdapter
    Public Sub abrirconexionFPRO2()
        ' Repeated calls skip an already open connection, so callers can call this before each
        ' use.
        If var_conexionFPRO2.State = ConnectionState.Closed Then
            var_conexionFPRO2.ConnectionString = var_cadenaconexionVFPRO2
            var_conexionFPRO2.Open()
        End If
    End Sub
    ''' <summary>
    ''' Private, so only code inside this module can close the shared connection.
    ''' </summary>
    Private Sub cerrarconexionFPRO2()
        If var_conexionFPRO2.State = ConnectionState.Open Then
            var_conexionFPRO2.Close()
        End If
    End Sub
End Module
