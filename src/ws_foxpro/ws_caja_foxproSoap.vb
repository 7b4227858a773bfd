' Declares the client-side WCF service contract for a SOAP service, so that a ChannelFactory or
' ClientBase proxy built on it turns each method call into one SOAP request and maps the reply
' back to the declared return type. Each operation sends its arguments as XML elements named after
' its parameters, under a fixed Action string, using XmlSerializer rather than
' DataContractSerializer. The interface holds no state, and calls are synchronous and independent
' here; any order between calls is up to callers and the service. With Option Strict On, callers
' must convert numbers and dates themselves before passing the many String parameters.
Option Strict On
Option Explicit On


Namespace ws_foxpro
    
    ''' <summary>
    ''' ConfigurationName ties this contract to client endpoint entries whose contract attribute
    ''' reads ws_foxpro.ws_caja_foxproSoap, so renaming or moving the interface leaves that lookup
    ''' unchanged, while editing the string breaks endpoint resolution from configuration. Each
    ''' operation has an explicit Action, but the request wrapper element still comes from the
    ''' method name and the child elements from the parameter names. Renaming either changes the
    ''' message the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ws_foxpro.ws_caja_foxproSoap")>  _
    Public Interface ws_caja_foxproSoap
        
        ''' <summary>
        ''' As on every operation here, ReplyAction "*" means the client does not require a fixed
        ''' action on the reply, and SupportFaults lets XmlSerializer handle fault details, so a
        ''' SOAP fault surfaces as a FaultException instead of a return value. The returned
        ''' DataTable can only be serialized when its TableName is set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VerBitacora", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VerBitacora(ByVal vDesde As String, ByVal vHasta As String) As System.Data.DataTable
        
        ''' <summary>
        ''' All four values travel as strings, including str_saldo_ini. A numeric value such as
        ''' 1500.5 must be formatted by the caller, for example with ToString, and the decimal
        ''' separator follows the culture used for that formatting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_CajaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_CajaFPRO(ByVal str_cod_cajero As String, ByVal str_num_caja As String, ByVal str_saldo_ini As String, ByVal str_tipo As String) As Integer
        
        ''' <summary>
        ''' All five parameters are String, so swapping two of the three str_mto_ arguments still
        ''' compiles and silently sends values under the wrong element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_CajaPagoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_CajaPagoFPRO(ByVal str_cod_cajero As String, ByVal str_num_caja As String, ByVal str_mto_efe As String, ByVal str_mto_doc As String, ByVal str_mto_vuelto As String) As Integer
        
        ''' <summary>
        ''' XmlSerializer writes the Date as xs:dateTime. A value whose Kind is Local carries the
        ''' caller's UTC offset and is converted on arrival, so client and service in different time
        ''' zones can see different calendar days near midnight.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dia_habil", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dia_habil(ByVal dat_fecha_pago As Date, ByVal str_cod_cli As String) As Date
        
        ''' <summary>
        ''' Takes the same Date and str_cod_cli inputs as dia_habil but returns Boolean, so the same
        ''' time zone rule applies to dt_fecha.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/fechahabil", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function fechahabil(ByVal dt_fecha As Date, ByVal str_cod_cli As String) As Boolean
        
        ''' <summary>
        ''' The signature matches dia_habil exactly. Only the operation name and Action differ, so
        ''' calling one in place of the other compiles and runs without any type error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ant_habil", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ant_habil(ByVal dat_fecha_pago As Date, ByVal str_cod_cli As String) As Date
        
        ''' <summary>
        ''' A returned DataSet is sent with its schema and rows. The client gets tables and columns
        ''' under the names the service gave them and must look them up by those names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/checkdia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function checkdia(ByVal str_cod_suc As String, ByVal str_cod_cli As String) As System.Data.DataSet
        
        ''' <summary>
        ''' dia_mes is a String rather than a Date, so its text layout must match what the service
        ''' parses. fechahabil, by contrast, sends a typed Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeterminaFeriado", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeterminaFeriado(ByVal dia_mes As String, ByVal str_cod_cli As String) As Boolean
        
        ''' <summary>
        ''' int_dia_sem is the only typed number here and goes as xs:int. str_opcion is free text,
        ''' so the contract does not limit which option values can be sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/tabhora1FPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function tabhora1FPRO(ByVal str_num_caj As String, ByVal str_cod_suc As String, ByVal int_dia_sem As Integer, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes its date as the string str_fecha, while Inserta_tabhora2 sends a typed Date plus a
        ''' date string. Callers therefore format dates differently for the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Elimina_tabhora2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Elimina_tabhora2(ByVal str_fecha As String) As Integer
        
        ''' <summary>
        ''' Despite its str_ prefix, str_fmes_inhab is declared Date and travels as xs:dateTime. The
        ''' other six parameters are strings, including str_hora_corte, whereas GrabaHoraCorte sends
        ''' Hora_corte as a Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Inserta_tabhora2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inserta_tabhora2(ByVal str_cod_suc As String, ByVal str_fmes_inhab As Date, ByVal str_nom_dia As String, ByVal str_hora_corte As String, ByVal str_glosa_am As String, ByVal str_glosa_pm As String, ByVal str_fecha_hoy As String) As Integer
        
        ''' <summary>
        ''' Both parameters are untyped strings. Datos_tasa_114 uses the same str_var, str_opcion
        ''' shape under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VerDias_tabhora2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VerDias_tabhora2(ByVal str_var As String, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends a typed Date and returns a DataTable, so both the Date Kind rule of dia_habil and
        ''' the TableName rule of VerBitacora apply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BuscaDiaCritico", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BuscaDiaCritico(ByVal fecha As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes no arguments, so the request body carries only the empty wrapper element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/tabhora2FPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function tabhora2FPRO() As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a plain String. A missing or nil reply element deserializes to Nothing, which
        ''' callers must check before using string members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venreca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venreca(ByVal str_fecha As String, ByVal str_cod_cli As String) As String
        
        ''' <summary>
        ''' Takes a single string filter and returns a DataSet read through its table and column
        ''' names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_ctasCorrientes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_ctasCorrientes(ByVal str_empresa As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Parameter order is Cod_cajero, fec_oper, fec_dia, Periodo, Cod_suc.
        ''' Inserta_DepositosFPRO puts Periodo before fec_dia, so values copied between the two
        ''' calls must be reordered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_Depositos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_Depositos(ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal fec_dia As String, ByVal Periodo As String, ByVal Cod_suc As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes eleven strings. Elimina_DepositosFPRO has the identical list, and the last eleven
        ''' parameters of Actualiza_DepositosFPRO repeat it in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Inserta_DepositosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inserta_DepositosFPRO(ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal Periodo As String, ByVal fec_dia As String, ByVal Tipo As String, ByVal Monto As String, ByVal boleta As String, ByVal Cod_suc As String, ByVal CtaCorrte As String, ByVal Hora As String, ByVal HoraMov As String) As Integer
        
        ''' <summary>
        ''' Same eleven strings in the same order as Inserta_DepositosFPRO, so one set of arguments
        ''' built for that call can be passed here unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Elimina_DepositosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Elimina_DepositosFPRO(ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal Periodo As String, ByVal fec_dia As String, ByVal Tipo As String, ByVal Monto As String, ByVal boleta As String, ByVal Cod_suc As String, ByVal CtaCorrte As String, ByVal Hora As String, ByVal HoraMov As String) As Integer
        
        ''' <summary>
        ''' Takes sixteen strings: five str_-prefixed values followed by the eleven-parameter list
        ''' of Inserta_DepositosFPRO. Each prefixed name has an unprefixed twin later, for example
        ''' str_Monto at position 2 and Monto at position 11, and since all are String a swapped
        ''' pair still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_DepositosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_DepositosFPRO(ByVal str_Tipo As String, ByVal str_Monto As String, ByVal str_boleta As String, ByVal str_CtaCorrte As String, ByVal str_HoraMov As String, ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal Periodo As String, ByVal fec_dia As String, ByVal Tipo As String, ByVal Monto As String, ByVal boleta As String, ByVal Cod_suc As String, ByVal CtaCorrte As String, ByVal Hora As String, ByVal HoraMov As String) As Integer
        
        ''' <summary>
        ''' The key str_correlat is sent as text here, while Actualiza_Tab_NexoFPRO takes
        ''' int_correlativo as an Integer serialized as xs:int.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_DatosTab_nexo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_DatosTab_nexo(ByVal str_correlat As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes one string key, str_folio_nc, and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_NC_Tab_Nexo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_NC_Tab_Nexo(ByVal str_folio_nc As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a DataSet rather than a scalar, so the caller reads its result out of a table
        ''' row and converts it there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SumaMontos_movdia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SumaMontos_movdia(ByVal str_folio As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is a separate operation from Carga_bancoFPRO with its own Action. Both take one
        ''' str_codbanco string, but calling one instead of the other reaches a different service
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_banco", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_banco(ByVal str_codbanco As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The parameter is named str_codplaza, while Carga_plazasFPRO names it str_plazas. The
        ''' element names differ on the wire, so the two calls are not interchangeable even though
        ''' each takes one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_plazas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_plazas(ByVal str_codplaza As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments and returns its data in a DataSet. Actualiza_Correlativo and
        ''' Inserta_Correlativo send their value as a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_Correlativo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_Correlativo() As System.Data.DataSet
        
        ''' <summary>
        ''' Sends str_correlativo as a String and returns an Integer. The contract fixes only the
        ''' types, not what the Integer reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_Correlativo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_Correlativo(ByVal str_correlativo As String) As Integer
        
        ''' <summary>
        ''' The signature is identical to Actualiza_Correlativo; the two differ only by operation
        ''' name and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Inserta_Correlativo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inserta_Correlativo(ByVal str_correlativo As String) As Integer
        
        ''' <summary>
        ''' Takes the same three strings that open Obtiene_MovtosFPRO, which adds a fourth,
        ''' str_origen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_NotasCredito_Movtos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_NotasCredito_Movtos(ByVal str_cod_cajero As String, ByVal str_fecha_pago As String, ByVal str_hora_ini As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Filters by cod_suc and returns a DataTable, so the TableName rule applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_Pagos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_Pagos(ByVal cod_suc As String) As System.Data.DataTable
        
        ''' <summary>
        ''' str_conexion is sent as an ordinary string element, first of three. MaeDeu_Resxalum,
        ''' StkDeu_Cliente and StkDeu_llave also begin with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Mae_Cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Mae_Cliente(ByVal str_conexion As String, ByVal str_llave As String, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_conexion and str_llave, the same first two parameters as Mae_Cliente, without
        ''' str_opcion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MaeDeu_Resxalum", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MaeDeu_Resxalum(ByVal str_conexion As String, ByVal str_llave As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes three strings, str_conexion, str_rut and str_diagra, and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/StkDeu_Cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StkDeu_Cliente(ByVal str_conexion As String, ByVal str_rut As String, ByVal str_diagra As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The key parameter is named Llave, capitalized and unprefixed unlike str_llave in
        ''' Mae_Cliente. XML element names are case-sensitive, so the service must expect exactly
        ''' Llave.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/StkDeu_llave", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StkDeu_llave(ByVal str_conexion As String, ByVal Llave As String, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a single str_cod_cli string and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Cliente_ParametrosxRecaudacion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cliente_ParametrosxRecaudacion(ByVal str_cod_cli As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a code plus str_opcion. Sucursales and SucursalFPRO each take only a code, under
        ''' different parameter names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_DatosSucursal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_DatosSucursal(ByVal str_cod As String, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes one code string, named str_cod_sucursal; SucursalFPRO names its code str_cod_suc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Sucursales", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Sucursales(ByVal str_cod_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same single str_correlat string as Elimina_MovtosFPRO. The two are separate
        ''' requests, and neither triggers the other through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Elimina_CtediaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Elimina_CtediaFPRO(ByVal str_correlat As String) As Integer
        
        ''' <summary>
        ''' Takes one str_correlat string and returns an Integer whose meaning the contract does not
        ''' fix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Elimina_MovtosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Elimina_MovtosFPRO(ByVal str_correlat As String) As Integer
        
        ''' <summary>
        ''' Takes nine strings, including str_fecha. The date is formatted as text by the caller, so
        ''' its layout is not checked by the serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Inserta_BitaCaja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inserta_BitaCaja(ByVal str_correlat As String, ByVal str_estado As String, ByVal str_archivo As String, ByVal str_campo As String, ByVal str_valorant As String, ByVal str_valoract As String, ByVal str_fecha As String, ByVal str_user As String, ByVal str_campo2 As String) As Integer
        
        ''' <summary>
        ''' The date goes as the string str_fecha, not as a typed Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Datos_Tabluf", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Datos_Tabluf(ByVal str_fecha As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_var and str_opcion, the same shape as VerDias_tabhora2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Datos_tasa_114", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Datos_tasa_114(ByVal str_var As String, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_cod_usuario and str_sistema. Obtiene_EstadoMenu extends this pair with
        ''' str_menu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_DatosSistema", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_DatosSistema(ByVal str_cod_usuario As String, ByVal str_sistema As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only the user code and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_DatosUsuario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_DatosUsuario(ByVal str_cod_usuario As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the two parameters of Obtiene_DatosSistema, in the same order, followed by
        ''' str_menu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_EstadoMenu", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_EstadoMenu(ByVal str_cod_usuario As String, ByVal str_sistema As String, ByVal str_menu As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the str_rut, str_sucursal pair that many operations below share. The pair is
        ''' positional, so swapping the two strings compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/cuenta_rut_movdiaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cuenta_rut_movdiaFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same str_rut, str_sucursal inputs as cuenta_rut_movdiaFPRO and returns a
        ''' DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_Grilla_DebitoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_Grilla_DebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same two strings as Carga_Grilla_DebitoFPRO under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DebitoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_rut and str_sucursal plus str_tipo, the same three parameters as
        ''' DebitoPagadoFPRO.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ImprimeDebitoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImprimeDebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String, ByVal str_tipo As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The signature is identical to ImprimeDebitoFPRO; only the operation name and Action tell
        ''' them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DebitoPagadoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DebitoPagadoFPRO(ByVal str_rut As String, ByVal str_sucursal As String, ByVal str_tipo As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a single client code and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ClienteFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ClienteFPRO(ByVal str_cod_cli As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_Clientes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_Clientes() As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a single code string, str_cod_ejec, and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EjecutivoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EjecutivoFPRO(ByVal str_cod_ejec As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_rut and str_folio, the same pair as CreditoFPRO.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/impresion_nota_creditoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function impresion_nota_creditoFPRO(ByVal str_rut As String, ByVal str_folio As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The signature matches impresion_nota_creditoFPRO; only the Action and wrapper name
        ''' differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreditoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreditoFPRO(ByVal str_rut As String, ByVal str_folio As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_rut and str_sucursal and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_Grilla_CuotaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_Grilla_CuotaFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same two strings as Carga_Grilla_CuotaFPRO under its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_Reimpresion_CuotaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_Reimpresion_CuotaFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_rut and str_sucursal and returns a DataSet whose tables the caller reads by
        ''' name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Mas_de_Un_CLienteFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Mas_de_Un_CLienteFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Despite its int_ prefix, int_correlativo is declared String here, so callers convert it
        ''' to text first. Actualiza_Tab_NexoFPRO sends it as Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ObtieneDatos_movdiaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ObtieneDatos_movdiaFPRO(ByVal str_rut As String, ByVal int_correlativo As String, ByVal str_opcion As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_rut and str_sucursal and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_Grilla_CtaCteFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_Grilla_CtaCteFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes fifteen strings, and both int_Mto_Doc and int_correlativo are String despite their
        ''' prefix. Actualiza_MovtosFPRO declares the same two names as Integer, so one variable
        ''' needs different conversions for the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_MovdiaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_MovdiaFPRO(ByVal str_rut As String, ByVal str_cod_suc As String, ByVal str_cod_caj As String, ByVal str_tipo_pago As String, ByVal str_num_ope As String, ByVal str_num_cuo As String, ByVal str_fec_liq As String, ByVal str_Banco As String, ByVal str_Num_doc As String, ByVal str_Plaza As String, ByVal int_Mto_Doc As String, ByVal int_correlativo As String, ByVal str_folio_deb As String, ByVal str_fpago As String, ByVal str_time As String) As Integer
        
        ''' <summary>
        ''' int_correlativo is a real Integer here and goes as xs:int. The other three parameters
        ''' are strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_Tab_NexoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_Tab_NexoFPRO(ByVal int_correlativo As Integer, ByVal str_folio As String, ByVal str_cod_suc As String, ByVal str_tipo_pago As String) As Integer
        
        ''' <summary>
        ''' Takes twenty parameters, seven of them Integer, from int_Mto_Doc through
        ''' int_correlativo. Integer tops out at 2,147,483,647, so converting a value like
        ''' 3,000,000,000 with CInt throws OverflowException before any request is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_MovtosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_MovtosFPRO(ByVal str_rut As String, ByVal str_cod_suc As String, ByVal str_cod_caj As String, ByVal str_tipo_pago As String, ByVal str_Banco As String, ByVal str_Num_doc As String, ByVal str_Plaza As String, ByVal int_Mto_Doc As Integer, ByVal int_MtoEfec As Integer, ByVal int_Vuelto As Integer, ByVal int_Total As Integer, ByVal int_ParcialChe As Integer, ByVal int_monto_deb As Integer, ByVal int_correlativo As Integer, ByVal str_tip_liq As String, ByVal str_cod_cli As String, ByVal str_fpago As String, ByVal str_time As String, ByVal str_cod_age As String, ByVal str_fec_hoy As String) As Integer
        
        ''' <summary>
        ''' Takes four strings: the three of Obtiene_NotasCredito_Movtos followed by str_origen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_MovtosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_MovtosFPRO(ByVal str_cod_cajero As String, ByVal str_fecha_pago As String, ByVal str_hora_ini As String, ByVal str_origen As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_correlat first and str_cod_cajero second. Both are strings, so reversing them
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_MovtosCorrelat", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_MovtosCorrelat(ByVal str_correlat As String, ByVal str_cod_cajero As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the shared str_rut, str_sucursal pair and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_NotaCreditoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_NotaCreditoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The signature is identical to Obtiene_NotaCreditoFPRO under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Obtiene_NotaDebitoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Obtiene_NotaDebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/OperadorFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function OperadorFPRO() As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only str_rut and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DetalleCtaDiaBloqueado", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DetalleCtaDiaBloqueado(ByVal str_rut As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes five var_ strings and returns an Integer whose meaning the contract does not fix.
        ''' A fault raised here reaches the caller as a FaultException like any other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/insertar_log_eventosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertar_log_eventosFPRO(ByVal var_usuario As String, ByVal var_aplicacion As String, ByVal var_pantalla As String, ByVal var_accion As String, ByVal var_descripcion As String) As Integer
        
        ''' <summary>
        ''' Takes no arguments and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DetalleLogEventosFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DetalleLogEventosFPRO() As System.Data.DataSet
        
        ''' <summary>
        ''' Takes str_codbanco, the same parameter name as Carga_banco, but uses its own Action and
        ''' wrapper element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_bancoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_bancoFPRO(ByVal str_codbanco As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a single string named str_plazas, which differs from Carga_plazas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Carga_plazasFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Carga_plazasFPRO(ByVal str_plazas As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes nine strings. correlat has no str_ prefix, and str_tipo_nota also appears in
        ''' Actualiza_ReabonoFPRO.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Liquida_NotaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Liquida_NotaFPRO(ByVal str_rut_deu As String, ByVal str_cod_caj As String, ByVal str_folio As String, ByVal str_fecha_pago As String, ByVal str_time As String, ByVal str_num_doc As String, ByVal correlat As String, ByVal str_cod_suc As String, ByVal str_tipo_nota As String) As Integer
        
        ''' <summary>
        ''' Takes six strings, str_fpago and str_time among them, so both date and time arrive as
        ''' caller-formatted text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_TabProvFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_TabProvFPRO(ByVal str_rut As String, ByVal str_cod_suc As String, ByVal str_cod_caj As String, ByVal str_fpago As String, ByVal str_time As String, ByVal str_folio As String) As Integer
        
        ''' <summary>
        ''' Takes five strings, including the unprefixed correlat, which becomes an element named
        ''' correlat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_DetabonoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_DetabonoFPRO(ByVal str_rut As String, ByVal correlat As String, ByVal str_num_doc As String, ByVal str_fpago As String, ByVal str_folio As String) As Integer
        
        ''' <summary>
        ''' Takes thirteen strings with no str_ prefix, monto and correlat among them. All numeric
        ''' values are therefore caller-formatted text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Inserta_DetabonoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inserta_DetabonoFPRO(ByVal cod_cli As String, ByVal folio As String, ByVal cod_suc As String, ByVal area As String, ByVal fec_liq As String, ByVal tipoabono As String, ByVal rut_deu As String, ByVal monto As String, ByVal estado As String, ByVal correlat As String, ByVal cod_liq As String, ByVal tipo As String, ByVal estdoc As String) As Integer
        
        ''' <summary>
        ''' Five of its parameters carry the str_ prefix over names also used in
        ''' Inserta_DetabonoFPRO, such as str_cod_cli versus cod_cli. The element names differ, so
        ''' the two argument lists are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/cuenta_retabonoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cuenta_retabonoFPRO(ByVal str_cod_cli As String, ByVal str_cod_suc As String, ByVal str_rut_deu As String, ByVal str_area As String, ByVal str_tipoabono As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes four strings and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualiza_ReabonoFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Actualiza_ReabonoFPRO(ByVal str_rut As String, ByVal str_folio As String, ByVal str_num_doc As String, ByVal str_tipo_nota As String) As Integer
        
        ''' <summary>
        ''' Hora_corte is a Date, so a time of day goes out as a full xs:dateTime, carrying the date
        ''' part and the Kind rule of dia_habil with it. num_dia goes as xs:int, and the result is
        ''' Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GrabaHoraCorte", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaHoraCorte(ByVal Cod_suc As String, ByVal Hora_corte As Date, ByVal num_dia As Integer, ByVal glosa_am As String, ByVal glosa_pm As String) As Boolean
        
        ''' <summary>
        ''' Takes the parameters of GrabaHoraCorte without Cod_suc, in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GrabaHoraCorteTodas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaHoraCorteTodas(ByVal Hora_corte As Date, ByVal num_dia As Integer, ByVal glosa_am As String, ByVal glosa_pm As String) As Boolean
        
        ''' <summary>
        ''' Takes five strings, var_ant and var_act among them, and returns Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GrabaBitacora", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaBitacora(ByVal var_ant As String, ByVal var_act As String, ByVal cod_suc As String, ByVal usuario As String, ByVal dia As String) As Boolean
        
        ''' <summary>
        ''' Takes no arguments and returns a DataTable, which must carry a TableName to serialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BitacoraXLS", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BitacoraXLS() As System.Data.DataTable
        
        ''' <summary>
        ''' The only parameter is the Integer opc, sent as xs:int. The result is a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Impresion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Impresion(ByVal opc As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes str_rut, str_num_ope and str_num_cuo, the same three parameters as
        ''' impr_preliquidacion_movdia.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/impresion_preliquidacionFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function impresion_preliquidacionFPRO(ByVal str_rut As String, ByVal str_num_ope As String, ByVal str_num_cuo As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The signature is identical to impresion_preliquidacionFPRO; only the operation name and
        ''' Action differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/impr_preliquidacion_movdia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function impr_preliquidacion_movdia(ByVal str_rut As String, ByVal str_num_ope As String, ByVal str_num_cuo As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes two strings, str_tabl and str_codi, and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/TablSys_FPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TablSys_FPRO(ByVal str_tabl As String, ByVal str_codi As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes one str_cod_suc string; compare Sucursales and Obtiene_DatosSucursal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SucursalFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SucursalFPRO(ByVal str_cod_suc As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a single str_prod_cli string and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/StkDeuFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StkDeuFPRO(ByVal str_prod_cli As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes one str_cod_cajero string and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CajaFPRO", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CajaFPRO(ByVal str_cod_cajero As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Cajas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cajas() As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments and returns a DataTable, so the TableName rule applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CajaActiva", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CajaActiva() As System.Data.DataTable
        
        ''' <summary>
        ''' Takes cod_cajero and returns a DataTable, unlike CajaFPRO, which returns a DataSet for a
        ''' cashier code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValidaMontoCaja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidaMontoCaja(ByVal cod_cajero As String) As System.Data.DataTable
        
        ''' <summary>
        ''' monto is a Double sent as xs:double in culture-invariant form, unlike the string amounts
        ''' elsewhere. Double cannot hold every decimal fraction exactly; 0.1, for instance, is
        ''' stored approximately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualizaMontoCaja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ActualizaMontoCaja(ByVal cod_cajero As String, ByVal monto As Double) As Boolean
        
        ''' <summary>
        ''' Tip_mov is a Char, which XmlSerializer writes as its numeric code, so "A"c travels as
        ''' 65. monto follows the same Double rule as ActualizaMontoCaja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GrabaBitegres", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaBitegres(ByVal cod_cajero As String, ByVal monto As Double, ByVal Tip_mov As Char) As Boolean
        
    End Interface
End Namespace
