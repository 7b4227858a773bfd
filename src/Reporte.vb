''' <summary>
''' Fetches a log table from the cash web service for a fixed range of two month-first date strings,
''' then turns each row into a new Reporte, so the class is both the loader and the row type.
''' Columns are read by name, so a missing column throws. FECHA, fechaact and MTO_EFE are parsed
''' with the current culture, and a bad value throws. NumReg on every item holds the total row
''' count, for example 3 on each item of a 3-row table.
''' </summary>
Public Class Reporte
    Dim ws_fpro As New ws_foxpro.ws_caja_foxproSoapClient
    Dim ds_resultado As New DataTable
    Dim bd As New BaseDatos
    Property Fechaact As Date
    Property NumReg As Integer
    Property Hasta As String
    Property Desde As String
    Property Nombre As String
    Property Mtoefeso As Double
    Property Fecha As Date
    Property Hora As String
    Property Tipo_mov As String
    Property Cod_cajero As String
    Function getReporte() As IEnumerable(Of Reporte)
        Dim vDesde As String = "08/02/2012"
        Dim vHasta As String = "10/16/2012"
        ds_resultado = ws_fpro.VerBitacora(vDesde, vHasta)
        Dim listareporte As New List(Of Reporte)
        For Each dr As DataRow In ds_resultado.Rows
            listareporte.Add(New Reporte() With {
                             .Cod_cajero = dr("CAJERO").ToString,
                             .Tipo_mov = dr("TIP_MOV").ToString,
                             .Fecha = Date.Parse(dr("FECHA").ToString),
                             .Nombre = dr("desc").ToString,
                             .Hora = dr("HORA").ToString,
                             .Mtoefeso = Double.Parse(dr("MTO_EFE").ToString),
                             .NumReg = ds_resultado.Rows.Count,
                             .Fechaact = Date.Parse(dr("fechaact").ToString)
                             })
        Next
        Return listareporte
    End Function
    
End Class
