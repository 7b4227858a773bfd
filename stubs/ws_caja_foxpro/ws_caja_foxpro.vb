' Stand-in for the cash-desk SOAP service, which cannot be had here: it serves VerBitacora alone,
' on BasicHttpBinding at http://127.0.0.1:8733/ws_caja_foxpro.asmx, from the log rows of the data
' file named on its command line (bitacora.xml beside it is a sample).
Imports System.Globalization
Imports System.ServiceModel

<ServiceContract(Namespace:="http://tempuri.org/")>
Public Interface ws_caja_foxproSoap
    <OperationContract(Action:="http://tempuri.org/VerBitacora", ReplyAction:="*"), XmlSerializerFormat(SupportFaults:=True)>
    Function VerBitacora(ByVal vDesde As String, ByVal vHasta As String) As DataTable
End Interface

Public Class ws_caja_foxpro
    Implements ws_caja_foxproSoap

    Shared archivo As String

    ''' <summary>
    ''' The log rows whose FECHA lies from vDesde to vHasta, both month/day/year text, both days
    ''' included.
    ''' </summary>
    Public Function VerBitacora(ByVal vDesde As String, ByVal vHasta As String) As DataTable Implements ws_caja_foxproSoap.VerBitacora
        Dim desde As Date = Date.ParseExact(vDesde, "MM/dd/yyyy", CultureInfo.InvariantCulture)
        Dim hasta As Date = Date.ParseExact(vHasta, "MM/dd/yyyy", CultureInfo.InvariantCulture)
        Dim bitacora As New DataTable("Bitacora")
        bitacora.Columns.Add("CAJERO", GetType(String))
        bitacora.Columns.Add("TIP_MOV", GetType(String))
        bitacora.Columns.Add("FECHA", GetType(Date))
        bitacora.Columns.Add("desc", GetType(String))
        bitacora.Columns.Add("HORA", GetType(String))
        bitacora.Columns.Add("MTO_EFE", GetType(Decimal))
        bitacora.Columns.Add("fechaact", GetType(Date))
        Dim datos As New DataSet("Datos")
        datos.Tables.Add(bitacora)
        datos.ReadXml(archivo, XmlReadMode.IgnoreSchema)
        For Each fila As DataRow In bitacora.Select()
            Dim fecha As Date = CDate(fila("FECHA")).Date
            If fecha < desde OrElse fecha > hasta Then fila.Delete()
        Next
        bitacora.AcceptChanges()
        Return bitacora
    End Function

    Shared Sub Main(ByVal args As String())
        archivo = args(0)
        Using host As New ServiceHost(GetType(ws_caja_foxpro), New Uri("http://127.0.0.1:8733/ws_caja_foxpro.asmx"))
            host.AddServiceEndpoint(GetType(ws_caja_foxproSoap), New BasicHttpBinding(), "")
            host.Open()
            Console.WriteLine("ws_caja_foxpro: " & host.BaseAddresses(0).ToString())
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub
End Class
