' Gives a typed SOAP client for the ws_caja_foxproSoap contract. Each method takes its arguments,
' passes them unchanged and in the same order to the channel that ClientBase builds, and returns
' the service's reply as it comes. Nothing here validates, converts or caches values, so input
' rules and the meaning of each returned Integer or Boolean are set by the service. A caller
' chooses the endpoint through a constructor and then calls methods on that instance; the first
' call opens the channel and later calls reuse it. Transport errors and service faults surface as
' exceptions thrown from the channel call.
Namespace ws_foxpro
    
    ''' <summary>
    ''' DebuggerStepThrough makes step-into pass over these members. GeneratedCode marks the class
    ''' as produced by the System.ServiceModel tooling, so regenerating the service reference
    ''' replaces edits made here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ws_caja_foxproSoapClient
        Inherits System.ServiceModel.ClientBase(Of Reportes.ws_foxpro.ws_caja_foxproSoap)
        Implements Reportes.ws_foxpro.ws_caja_foxproSoap
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract in the application's configuration.
        ''' The base constructor throws InvalidOperationException when no endpoint matches, or when
        ''' more than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element by its name attribute. Use this form when configuration holds
        ''' more than one endpoint for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint but sends to remoteAddress, so one
        ''' configuration can target another server. The base class turns the string into an
        ''' EndpointAddress, and it must be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string form, but takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely. Binding and address come from code, so timeouts and
        ''' message size limits come only from the supplied binding object.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reporte.getReporte calls this with two date strings. They travel as text, so their
        ''' format must match what the service parses. The reply is a DataTable that the caller
        ''' reads by column name.
        ''' </summary>
        Public Function VerBitacora(ByVal vDesde As String, ByVal vHasta As String) As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.VerBitacora
            ' MyBase.Channel gives the contract channel and opens it on first use. After a fault
            ' the client is left Faulted and must be aborted and replaced, not reused.
            Return MyBase.Channel.VerBitacora(vDesde, vHasta)
        End Function
        
        ''' <summary>
        ''' All four arguments are strings, so any formatting of their values is the caller's job.
        ''' The Integer comes straight back from the service.
        ''' </summary>
        Public Function Actualiza_CajaFPRO(ByVal str_cod_cajero As String, ByVal str_num_caja As String, ByVal str_saldo_ini As String, ByVal str_tipo As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_CajaFPRO
            Return MyBase.Channel.Actualiza_CajaFPRO(str_cod_cajero, str_num_caja, str_saldo_ini, str_tipo)
        End Function
        
        ''' <summary>
        ''' Three same-typed arguments follow in the order efe, doc, vuelto. Swapping two of them
        ''' still compiles and sends the values to the wrong fields.
        ''' </summary>
        Public Function Actualiza_CajaPagoFPRO(ByVal str_cod_cajero As String, ByVal str_num_caja As String, ByVal str_mto_efe As String, ByVal str_mto_doc As String, ByVal str_mto_vuelto As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_CajaPagoFPRO
            Return MyBase.Channel.Actualiza_CajaPagoFPRO(str_cod_cajero, str_num_caja, str_mto_efe, str_mto_doc, str_mto_vuelto)
        End Function
        
        ''' <summary>
        ''' Takes and returns a Date rather than a string. The channel serializes it as an XML
        ''' dateTime, so its time part and kind go over the wire too.
        ''' </summary>
        Public Function dia_habil(ByVal dat_fecha_pago As Date, ByVal str_cod_cli As String) As Date Implements Reportes.ws_foxpro.ws_caja_foxproSoap.dia_habil
            Return MyBase.Channel.dia_habil(dat_fecha_pago, str_cod_cli)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean for a Date and client code, with no local check before the
        ''' call.
        ''' </summary>
        Public Function fechahabil(ByVal dt_fecha As Date, ByVal str_cod_cli As String) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.fechahabil
            Return MyBase.Channel.fechahabil(dt_fecha, str_cod_cli)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list and return type as dia_habil, so a call meant for one
        ''' compiles against the other and only the remote operation differs.
        ''' </summary>
        Public Function ant_habil(ByVal dat_fecha_pago As Date, ByVal str_cod_cli As String) As Date Implements Reportes.ws_foxpro.ws_caja_foxproSoap.ant_habil
            Return MyBase.Channel.ant_habil(dat_fecha_pago, str_cod_cli)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet, so callers reach rows through its Tables collection, unlike
        ''' VerBitacora, which hands back a DataTable directly.
        ''' </summary>
        Public Function checkdia(ByVal str_cod_suc As String, ByVal str_cod_cli As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.checkdia
            Return MyBase.Channel.checkdia(str_cod_suc, str_cod_cli)
        End Function
        
        ''' <summary>
        ''' dia_mes is sent as a plain string, so its layout is checked, if at all, only by the
        ''' service.
        ''' </summary>
        Public Function DeterminaFeriado(ByVal dia_mes As String, ByVal str_cod_cli As String) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.DeterminaFeriado
            Return MyBase.Channel.DeterminaFeriado(dia_mes, str_cod_cli)
        End Function
        
        ''' <summary>
        ''' int_dia_sem is the only Integer here; the strings around it are forwarded in declared
        ''' order.
        ''' </summary>
        Public Function tabhora1FPRO(ByVal str_num_caj As String, ByVal str_cod_suc As String, ByVal int_dia_sem As Integer, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.tabhora1FPRO
            Return MyBase.Channel.tabhora1FPRO(str_num_caj, str_cod_suc, int_dia_sem, str_opcion)
        End Function
        
        ''' <summary>
        ''' Sends one date as a string, so the caller decides its format. The Integer result is
        ''' returned unchanged.
        ''' </summary>
        Public Function Elimina_tabhora2(ByVal str_fecha As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Elimina_tabhora2
            Return MyBase.Channel.Elimina_tabhora2(str_fecha)
        End Function
        
        ''' <summary>
        ''' str_fmes_inhab is typed Date despite its prefix, while str_fecha_hoy is a String, so the
        ''' two dates in this call travel in different forms.
        ''' </summary>
        Public Function Inserta_tabhora2(ByVal str_cod_suc As String, ByVal str_fmes_inhab As Date, ByVal str_nom_dia As String, ByVal str_hora_corte As String, ByVal str_glosa_am As String, ByVal str_glosa_pm As String, ByVal str_fecha_hoy As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Inserta_tabhora2
            Return MyBase.Channel.Inserta_tabhora2(str_cod_suc, str_fmes_inhab, str_nom_dia, str_hora_corte, str_glosa_am, str_glosa_pm, str_fecha_hoy)
        End Function
        
        ''' <summary>
        ''' Takes a selector string plus an option string and forwards both untouched, with the
        ''' DataSet coming back as sent.
        ''' </summary>
        Public Function VerDias_tabhora2(ByVal str_var As String, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.VerDias_tabhora2
            Return MyBase.Channel.VerDias_tabhora2(str_var, str_opcion)
        End Function
        
        ''' <summary>
        ''' Takes a Date and returns a DataTable directly rather than inside a DataSet.
        ''' </summary>
        Public Function BuscaDiaCritico(ByVal fecha As Date) As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.BuscaDiaCritico
            Return MyBase.Channel.BuscaDiaCritico(fecha)
        End Function
        
        ''' <summary>
        ''' Has no parameters. In Visual Basic, calling Channel.tabhora2FPRO without parentheses
        ''' still runs the remote operation.
        ''' </summary>
        Public Function tabhora2FPRO() As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.tabhora2FPRO
            Return MyBase.Channel.tabhora2FPRO
        End Function
        
        ''' <summary>
        ''' Returns a plain String rather than a table, so an empty or Nothing result is passed
        ''' through for the caller to handle.
        ''' </summary>
        Public Function venreca(ByVal str_fecha As String, ByVal str_cod_cli As String) As String Implements Reportes.ws_foxpro.ws_caja_foxproSoap.venreca
            Return MyBase.Channel.venreca(str_fecha, str_cod_cli)
        End Function
        
        ''' <summary>
        ''' Forwards a single company string and returns the service's DataSet.
        ''' </summary>
        Public Function Obtiene_ctasCorrientes(ByVal str_empresa As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_ctasCorrientes
            Return MyBase.Channel.Obtiene_ctasCorrientes(str_empresa)
        End Function
        
        ''' <summary>
        ''' Periodo comes before fec_dia in the insert, delete and update calls below, but after it
        ''' here, so each call must follow its own signature.
        ''' </summary>
        Public Function Obtiene_Depositos(ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal fec_dia As String, ByVal Periodo As String, ByVal Cod_suc As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_Depositos
            Return MyBase.Channel.Obtiene_Depositos(Cod_cajero, fec_oper, fec_dia, Periodo, Cod_suc)
        End Function
        
        ''' <summary>
        ''' Eleven string arguments, Monto included, so number text and its decimal separator are
        ''' whatever the caller formats.
        ''' </summary>
        Public Function Inserta_DepositosFPRO(ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal Periodo As String, ByVal fec_dia As String, ByVal Tipo As String, ByVal Monto As String, ByVal boleta As String, ByVal Cod_suc As String, ByVal CtaCorrte As String, ByVal Hora As String, ByVal HoraMov As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Inserta_DepositosFPRO
            Return MyBase.Channel.Inserta_DepositosFPRO(Cod_cajero, fec_oper, Periodo, fec_dia, Tipo, Monto, boleta, Cod_suc, CtaCorrte, Hora, HoraMov)
        End Function
        
        ''' <summary>
        ''' Has exactly the same parameter list as Inserta_DepositosFPRO, so choosing the wrong one
        ''' of the two compiles and runs the other remote operation.
        ''' </summary>
        Public Function Elimina_DepositosFPRO(ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal Periodo As String, ByVal fec_dia As String, ByVal Tipo As String, ByVal Monto As String, ByVal boleta As String, ByVal Cod_suc As String, ByVal CtaCorrte As String, ByVal Hora As String, ByVal HoraMov As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Elimina_DepositosFPRO
            Return MyBase.Channel.Elimina_DepositosFPRO(Cod_cajero, fec_oper, Periodo, fec_dia, Tipo, Monto, boleta, Cod_suc, CtaCorrte, Hora, HoraMov)
        End Function
        
        ''' <summary>
        ''' The first five str_ values come first, then the full eleven-argument list of
        ''' Inserta_DepositosFPRO, sixteen strings in all. Nothing tells the two groups apart by
        ''' type, so their order must be kept exactly.
        ''' </summary>
        Public Function Actualiza_DepositosFPRO(ByVal str_Tipo As String, ByVal str_Monto As String, ByVal str_boleta As String, ByVal str_CtaCorrte As String, ByVal str_HoraMov As String, ByVal Cod_cajero As String, ByVal fec_oper As String, ByVal Periodo As String, ByVal fec_dia As String, ByVal Tipo As String, ByVal Monto As String, ByVal boleta As String, ByVal Cod_suc As String, ByVal CtaCorrte As String, ByVal Hora As String, ByVal HoraMov As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_DepositosFPRO
            Return MyBase.Channel.Actualiza_DepositosFPRO(str_Tipo, str_Monto, str_boleta, str_CtaCorrte, str_HoraMov, Cod_cajero, fec_oper, Periodo, fec_dia, Tipo, Monto, boleta, Cod_suc, CtaCorrte, Hora, HoraMov)
        End Function
        
        ''' <summary>
        ''' Looks up by a correlative string passed as given.
        ''' </summary>
        Public Function Obtiene_DatosTab_nexo(ByVal str_correlat As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_DatosTab_nexo
            Return MyBase.Channel.Obtiene_DatosTab_nexo(str_correlat)
        End Function
        
        ''' <summary>
        ''' Forwards one folio string and returns a DataSet.
        ''' </summary>
        Public Function Obtiene_NC_Tab_Nexo(ByVal str_folio_nc As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_NC_Tab_Nexo
            Return MyBase.Channel.Obtiene_NC_Tab_Nexo(str_folio_nc)
        End Function
        
        ''' <summary>
        ''' The DataSet reply is passed through, so any totals are computed by the service, not
        ''' here.
        ''' </summary>
        Public Function SumaMontos_movdia(ByVal str_folio As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.SumaMontos_movdia
            Return MyBase.Channel.SumaMontos_movdia(str_folio)
        End Function
        
        ''' <summary>
        ''' A separate remote operation from Carga_bancoFPRO, even though both take one bank code
        ''' string.
        ''' </summary>
        Public Function Carga_banco(ByVal str_codbanco As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_banco
            Return MyBase.Channel.Carga_banco(str_codbanco)
        End Function
        
        ''' <summary>
        ''' A separate remote operation from Carga_plazasFPRO, with the same one-string shape.
        ''' </summary>
        Public Function Carga_plazas(ByVal str_codplaza As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_plazas
            Return MyBase.Channel.Carga_plazas(str_codplaza)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. Nothing in this class ties it to Actualiza_Correlativo or
        ''' Inserta_Correlativo, so any read-then-write sequence and its concurrency are up to the
        ''' caller.
        ''' </summary>
        Public Function Obtiene_Correlativo() As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_Correlativo
            Return MyBase.Channel.Obtiene_Correlativo
        End Function
        
        ''' <summary>
        ''' Forwards one string and returns the Integer the service sends.
        ''' </summary>
        Public Function Actualiza_Correlativo(ByVal str_correlativo As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_Correlativo
            Return MyBase.Channel.Actualiza_Correlativo(str_correlativo)
        End Function
        
        ''' <summary>
        ''' Same shape as Actualiza_Correlativo, and the two differ only in the remote operation
        ''' invoked.
        ''' </summary>
        Public Function Inserta_Correlativo(ByVal str_correlativo As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Inserta_Correlativo
            Return MyBase.Channel.Inserta_Correlativo(str_correlativo)
        End Function
        
        ''' <summary>
        ''' The time-of-day argument is a string, so its format is set by the caller.
        ''' </summary>
        Public Function Obtiene_NotasCredito_Movtos(ByVal str_cod_cajero As String, ByVal str_fecha_pago As String, ByVal str_hora_ini As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_NotasCredito_Movtos
            Return MyBase.Channel.Obtiene_NotasCredito_Movtos(str_cod_cajero, str_fecha_pago, str_hora_ini)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable directly, like VerBitacora and BuscaDiaCritico.
        ''' </summary>
        Public Function Obtiene_Pagos(ByVal cod_suc As String) As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_Pagos
            Return MyBase.Channel.Obtiene_Pagos(cod_suc)
        End Function
        
        ''' <summary>
        ''' str_conexion is an ordinary string argument sent to the service; this client does not
        ''' use it to connect.
        ''' </summary>
        Public Function Mae_Cliente(ByVal str_conexion As String, ByVal str_llave As String, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Mae_Cliente
            Return MyBase.Channel.Mae_Cliente(str_conexion, str_llave, str_opcion)
        End Function
        
        ''' <summary>
        ''' Forwards the str_conexion and key strings in order.
        ''' </summary>
        Public Function MaeDeu_Resxalum(ByVal str_conexion As String, ByVal str_llave As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.MaeDeu_Resxalum
            Return MyBase.Channel.MaeDeu_Resxalum(str_conexion, str_llave)
        End Function
        
        ''' <summary>
        ''' Three strings are forwarded unchanged, and none is checked for empty or Nothing before
        ''' sending.
        ''' </summary>
        Public Function StkDeu_Cliente(ByVal str_conexion As String, ByVal str_rut As String, ByVal str_diagra As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.StkDeu_Cliente
            Return MyBase.Channel.StkDeu_Cliente(str_conexion, str_rut, str_diagra)
        End Function
        
        ''' <summary>
        ''' Llave is the only parameter without a prefix; it sits second, between str_conexion and
        ''' str_opcion.
        ''' </summary>
        Public Function StkDeu_llave(ByVal str_conexion As String, ByVal Llave As String, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.StkDeu_llave
            Return MyBase.Channel.StkDeu_llave(str_conexion, Llave, str_opcion)
        End Function
        
        ''' <summary>
        ''' Single client-code lookup returning a DataSet.
        ''' </summary>
        Public Function Cliente_ParametrosxRecaudacion(ByVal str_cod_cli As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Cliente_ParametrosxRecaudacion
            Return MyBase.Channel.Cliente_ParametrosxRecaudacion(str_cod_cli)
        End Function
        
        ''' <summary>
        ''' Takes a code and an option string, and their meaning is set by the service.
        ''' </summary>
        Public Function Obtiene_DatosSucursal(ByVal str_cod As String, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_DatosSucursal
            Return MyBase.Channel.Obtiene_DatosSucursal(str_cod, str_opcion)
        End Function
        
        ''' <summary>
        ''' One branch code string in, DataSet out.
        ''' </summary>
        Public Function Sucursales(ByVal str_cod_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Sucursales
            Return MyBase.Channel.Sucursales(str_cod_sucursal)
        End Function
        
        ''' <summary>
        ''' Delete-style call keyed by one correlative string; the Integer result is the service's
        ''' reply.
        ''' </summary>
        Public Function Elimina_CtediaFPRO(ByVal str_correlat As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Elimina_CtediaFPRO
            Return MyBase.Channel.Elimina_CtediaFPRO(str_correlat)
        End Function
        
        ''' <summary>
        ''' Same shape as Elimina_CtediaFPRO but runs a different remote operation, so a caller that
        ''' needs both makes two calls.
        ''' </summary>
        Public Function Elimina_MovtosFPRO(ByVal str_correlat As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Elimina_MovtosFPRO
            Return MyBase.Channel.Elimina_MovtosFPRO(str_correlat)
        End Function
        
        ''' <summary>
        ''' Nine strings in a fixed order, with str_valorant before str_valoract and str_campo2
        ''' last. Any value left as Nothing is sent as given.
        ''' </summary>
        Public Function Inserta_BitaCaja(ByVal str_correlat As String, ByVal str_estado As String, ByVal str_archivo As String, ByVal str_campo As String, ByVal str_valorant As String, ByVal str_valoract As String, ByVal str_fecha As String, ByVal str_user As String, ByVal str_campo2 As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Inserta_BitaCaja
            Return MyBase.Channel.Inserta_BitaCaja(str_correlat, str_estado, str_archivo, str_campo, str_valorant, str_valoract, str_fecha, str_user, str_campo2)
        End Function
        
        ''' <summary>
        ''' The date argument is a String, not a Date, unlike BuscaDiaCritico.
        ''' </summary>
        Public Function Datos_Tabluf(ByVal str_fecha As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Datos_Tabluf
            Return MyBase.Channel.Datos_Tabluf(str_fecha)
        End Function
        
        ''' <summary>
        ''' Uses the same selector-plus-option string pair as VerDias_tabhora2.
        ''' </summary>
        Public Function Datos_tasa_114(ByVal str_var As String, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Datos_tasa_114
            Return MyBase.Channel.Datos_tasa_114(str_var, str_opcion)
        End Function
        
        ''' <summary>
        ''' User code first, system string second.
        ''' </summary>
        Public Function Obtiene_DatosSistema(ByVal str_cod_usuario As String, ByVal str_sistema As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_DatosSistema
            Return MyBase.Channel.Obtiene_DatosSistema(str_cod_usuario, str_sistema)
        End Function
        
        ''' <summary>
        ''' Forwards one user code string.
        ''' </summary>
        Public Function Obtiene_DatosUsuario(ByVal str_cod_usuario As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_DatosUsuario
            Return MyBase.Channel.Obtiene_DatosUsuario(str_cod_usuario)
        End Function
        
        ''' <summary>
        ''' Adds a menu string after the user and system arguments of Obtiene_DatosSistema.
        ''' </summary>
        Public Function Obtiene_EstadoMenu(ByVal str_cod_usuario As String, ByVal str_sistema As String, ByVal str_menu As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_EstadoMenu
            Return MyBase.Channel.Obtiene_EstadoMenu(str_cod_usuario, str_sistema, str_menu)
        End Function
        
        ''' <summary>
        ''' Like the next several methods, takes str_rut and str_sucursal in that order; both are
        ''' strings, so reversing them compiles.
        ''' </summary>
        Public Function cuenta_rut_movdiaFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.cuenta_rut_movdiaFPRO
            Return MyBase.Channel.cuenta_rut_movdiaFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Shares its signature with DebitoFPRO and cuenta_rut_movdiaFPRO; only the remote
        ''' operation differs.
        ''' </summary>
        Public Function Carga_Grilla_DebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_Grilla_DebitoFPRO
            Return MyBase.Channel.Carga_Grilla_DebitoFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Forwards str_rut and str_sucursal unchanged.
        ''' </summary>
        Public Function DebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.DebitoFPRO
            Return MyBase.Channel.DebitoFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Adds a third str_tipo string to the rut and branch pair.
        ''' </summary>
        Public Function ImprimeDebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String, ByVal str_tipo As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.ImprimeDebitoFPRO
            Return MyBase.Channel.ImprimeDebitoFPRO(str_rut, str_sucursal, str_tipo)
        End Function
        
        ''' <summary>
        ''' Has the same three-string signature as ImprimeDebitoFPRO.
        ''' </summary>
        Public Function DebitoPagadoFPRO(ByVal str_rut As String, ByVal str_sucursal As String, ByVal str_tipo As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.DebitoPagadoFPRO
            Return MyBase.Channel.DebitoPagadoFPRO(str_rut, str_sucursal, str_tipo)
        End Function
        
        ''' <summary>
        ''' One client code string in, DataSet out.
        ''' </summary>
        Public Function ClienteFPRO(ByVal str_cod_cli As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.ClienteFPRO
            Return MyBase.Channel.ClienteFPRO(str_cod_cli)
        End Function
        
        ''' <summary>
        ''' No arguments; called without parentheses on the channel.
        ''' </summary>
        Public Function Obtiene_Clientes() As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_Clientes
            Return MyBase.Channel.Obtiene_Clientes
        End Function
        
        ''' <summary>
        ''' One code string lookup.
        ''' </summary>
        Public Function EjecutivoFPRO(ByVal str_cod_ejec As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.EjecutivoFPRO
            Return MyBase.Channel.EjecutivoFPRO(str_cod_ejec)
        End Function
        
        ''' <summary>
        ''' Takes str_rut then str_folio, unlike the rut-and-branch methods nearby.
        ''' </summary>
        Public Function impresion_nota_creditoFPRO(ByVal str_rut As String, ByVal str_folio As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.impresion_nota_creditoFPRO
            Return MyBase.Channel.impresion_nota_creditoFPRO(str_rut, str_folio)
        End Function
        
        ''' <summary>
        ''' Has the same two-string signature as impresion_nota_creditoFPRO.
        ''' </summary>
        Public Function CreditoFPRO(ByVal str_rut As String, ByVal str_folio As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.CreditoFPRO
            Return MyBase.Channel.CreditoFPRO(str_rut, str_folio)
        End Function
        
        ''' <summary>
        ''' Another str_rut and str_sucursal pair forwarded in order.
        ''' </summary>
        Public Function Carga_Grilla_CuotaFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_Grilla_CuotaFPRO
            Return MyBase.Channel.Carga_Grilla_CuotaFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Same rut-and-branch shape as Carga_Grilla_CuotaFPRO.
        ''' </summary>
        Public Function Carga_Reimpresion_CuotaFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_Reimpresion_CuotaFPRO
            Return MyBase.Channel.Carga_Reimpresion_CuotaFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Returns the service's DataSet, so any count or test on it is done by the caller.
        ''' </summary>
        Public Function Mas_de_Un_CLienteFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Mas_de_Un_CLienteFPRO
            Return MyBase.Channel.Mas_de_Un_CLienteFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' int_correlativo is typed String here despite its prefix, so the caller converts any
        ''' number to text before the call.
        ''' </summary>
        Public Function ObtieneDatos_movdiaFPRO(ByVal str_rut As String, ByVal int_correlativo As String, ByVal str_opcion As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.ObtieneDatos_movdiaFPRO
            Return MyBase.Channel.ObtieneDatos_movdiaFPRO(str_rut, int_correlativo, str_opcion)
        End Function
        
        ''' <summary>
        ''' Rut and branch strings forwarded as given.
        ''' </summary>
        Public Function Carga_Grilla_CtaCteFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_Grilla_CtaCteFPRO
            Return MyBase.Channel.Carga_Grilla_CtaCteFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Fifteen strings, int_Mto_Doc and int_correlativo among them. Numeric values go as text,
        ''' while Actualiza_Tab_NexoFPRO takes its correlative as Integer.
        ''' </summary>
        Public Function Actualiza_MovdiaFPRO(ByVal str_rut As String, ByVal str_cod_suc As String, ByVal str_cod_caj As String, ByVal str_tipo_pago As String, ByVal str_num_ope As String, ByVal str_num_cuo As String, ByVal str_fec_liq As String, ByVal str_Banco As String, ByVal str_Num_doc As String, ByVal str_Plaza As String, ByVal int_Mto_Doc As String, ByVal int_correlativo As String, ByVal str_folio_deb As String, ByVal str_fpago As String, ByVal str_time As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_MovdiaFPRO
            Return MyBase.Channel.Actualiza_MovdiaFPRO(str_rut, str_cod_suc, str_cod_caj, str_tipo_pago, str_num_ope, str_num_cuo, str_fec_liq, str_Banco, str_Num_doc, str_Plaza, int_Mto_Doc, int_correlativo, str_folio_deb, str_fpago, str_time)
        End Function
        
        ''' <summary>
        ''' int_correlativo is an Integer here, so a correlative held as a string elsewhere must be
        ''' converted before this call.
        ''' </summary>
        Public Function Actualiza_Tab_NexoFPRO(ByVal int_correlativo As Integer, ByVal str_folio As String, ByVal str_cod_suc As String, ByVal str_tipo_pago As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_Tab_NexoFPRO
            Return MyBase.Channel.Actualiza_Tab_NexoFPRO(int_correlativo, str_folio, str_cod_suc, str_tipo_pago)
        End Function
        
        ''' <summary>
        ''' Twenty arguments. The money-like int_ values are Integer, so any fractional value must
        ''' be converted by the caller before the call. The string arguments before and after them
        ''' must keep their declared order.
        ''' </summary>
        Public Function Actualiza_MovtosFPRO(ByVal str_rut As String, ByVal str_cod_suc As String, ByVal str_cod_caj As String, ByVal str_tipo_pago As String, ByVal str_Banco As String, ByVal str_Num_doc As String, ByVal str_Plaza As String, ByVal int_Mto_Doc As Integer, ByVal int_MtoEfec As Integer, ByVal int_Vuelto As Integer, ByVal int_Total As Integer, ByVal int_ParcialChe As Integer, ByVal int_monto_deb As Integer, ByVal int_correlativo As Integer, ByVal str_tip_liq As String, ByVal str_cod_cli As String, ByVal str_fpago As String, ByVal str_time As String, ByVal str_cod_age As String, ByVal str_fec_hoy As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_MovtosFPRO
            Return MyBase.Channel.Actualiza_MovtosFPRO(str_rut, str_cod_suc, str_cod_caj, str_tipo_pago, str_Banco, str_Num_doc, str_Plaza, int_Mto_Doc, int_MtoEfec, int_Vuelto, int_Total, int_ParcialChe, int_monto_deb, int_correlativo, str_tip_liq, str_cod_cli, str_fpago, str_time, str_cod_age, str_fec_hoy)
        End Function
        
        ''' <summary>
        ''' Adds str_origen after the cashier, date and start-time arguments used by
        ''' Obtiene_NotasCredito_Movtos.
        ''' </summary>
        Public Function Obtiene_MovtosFPRO(ByVal str_cod_cajero As String, ByVal str_fecha_pago As String, ByVal str_hora_ini As String, ByVal str_origen As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_MovtosFPRO
            Return MyBase.Channel.Obtiene_MovtosFPRO(str_cod_cajero, str_fecha_pago, str_hora_ini, str_origen)
        End Function
        
        ''' <summary>
        ''' Correlative first, cashier code second.
        ''' </summary>
        Public Function Obtiene_MovtosCorrelat(ByVal str_correlat As String, ByVal str_cod_cajero As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_MovtosCorrelat
            Return MyBase.Channel.Obtiene_MovtosCorrelat(str_correlat, str_cod_cajero)
        End Function
        
        ''' <summary>
        ''' Rut and branch pair, same shape as Obtiene_NotaDebitoFPRO.
        ''' </summary>
        Public Function Obtiene_NotaCreditoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_NotaCreditoFPRO
            Return MyBase.Channel.Obtiene_NotaCreditoFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Differs from Obtiene_NotaCreditoFPRO only in the remote operation called.
        ''' </summary>
        Public Function Obtiene_NotaDebitoFPRO(ByVal str_rut As String, ByVal str_sucursal As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Obtiene_NotaDebitoFPRO
            Return MyBase.Channel.Obtiene_NotaDebitoFPRO(str_rut, str_sucursal)
        End Function
        
        ''' <summary>
        ''' Parameterless operation returning a DataSet.
        ''' </summary>
        Public Function OperadorFPRO() As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.OperadorFPRO
            Return MyBase.Channel.OperadorFPRO
        End Function
        
        ''' <summary>
        ''' Forwards one rut string.
        ''' </summary>
        Public Function DetalleCtaDiaBloqueado(ByVal str_rut As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.DetalleCtaDiaBloqueado
            Return MyBase.Channel.DetalleCtaDiaBloqueado(str_rut)
        End Function
        
        ''' <summary>
        ''' Five var_ strings in order user, application, screen, action, description, with the
        ''' Integer reply returned unchanged.
        ''' </summary>
        Public Function insertar_log_eventosFPRO(ByVal var_usuario As String, ByVal var_aplicacion As String, ByVal var_pantalla As String, ByVal var_accion As String, ByVal var_descripcion As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.insertar_log_eventosFPRO
            Return MyBase.Channel.insertar_log_eventosFPRO(var_usuario, var_aplicacion, var_pantalla, var_accion, var_descripcion)
        End Function
        
        ''' <summary>
        ''' No arguments. DataSet returned as sent.
        ''' </summary>
        Public Function DetalleLogEventosFPRO() As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.DetalleLogEventosFPRO
            Return MyBase.Channel.DetalleLogEventosFPRO
        End Function
        
        ''' <summary>
        ''' Separate from Carga_banco, though it takes the same single string.
        ''' </summary>
        Public Function Carga_bancoFPRO(ByVal str_codbanco As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_bancoFPRO
            Return MyBase.Channel.Carga_bancoFPRO(str_codbanco)
        End Function
        
        ''' <summary>
        ''' Separate from Carga_plazas; its parameter name differs but its shape is the same.
        ''' </summary>
        Public Function Carga_plazasFPRO(ByVal str_plazas As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Carga_plazasFPRO
            Return MyBase.Channel.Carga_plazasFPRO(str_plazas)
        End Function
        
        ''' <summary>
        ''' Nine strings, with correlat seventh and str_tipo_nota last, so all values must line up
        ''' with this order.
        ''' </summary>
        Public Function Liquida_NotaFPRO(ByVal str_rut_deu As String, ByVal str_cod_caj As String, ByVal str_folio As String, ByVal str_fecha_pago As String, ByVal str_time As String, ByVal str_num_doc As String, ByVal correlat As String, ByVal str_cod_suc As String, ByVal str_tipo_nota As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Liquida_NotaFPRO
            Return MyBase.Channel.Liquida_NotaFPRO(str_rut_deu, str_cod_caj, str_folio, str_fecha_pago, str_time, str_num_doc, correlat, str_cod_suc, str_tipo_nota)
        End Function
        
        ''' <summary>
        ''' Six strings, ending with the time and folio arguments.
        ''' </summary>
        Public Function Actualiza_TabProvFPRO(ByVal str_rut As String, ByVal str_cod_suc As String, ByVal str_cod_caj As String, ByVal str_fpago As String, ByVal str_time As String, ByVal str_folio As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_TabProvFPRO
            Return MyBase.Channel.Actualiza_TabProvFPRO(str_rut, str_cod_suc, str_cod_caj, str_fpago, str_time, str_folio)
        End Function
        
        ''' <summary>
        ''' correlat comes second, after str_rut.
        ''' </summary>
        Public Function Actualiza_DetabonoFPRO(ByVal str_rut As String, ByVal correlat As String, ByVal str_num_doc As String, ByVal str_fpago As String, ByVal str_folio As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_DetabonoFPRO
            Return MyBase.Channel.Actualiza_DetabonoFPRO(str_rut, correlat, str_num_doc, str_fpago, str_folio)
        End Function
        
        ''' <summary>
        ''' Thirteen strings with no prefixes, forwarded in declared order; monto and estado are
        ''' text like the rest.
        ''' </summary>
        Public Function Inserta_DetabonoFPRO(ByVal cod_cli As String, ByVal folio As String, ByVal cod_suc As String, ByVal area As String, ByVal fec_liq As String, ByVal tipoabono As String, ByVal rut_deu As String, ByVal monto As String, ByVal estado As String, ByVal correlat As String, ByVal cod_liq As String, ByVal tipo As String, ByVal estdoc As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Inserta_DetabonoFPRO
            Return MyBase.Channel.Inserta_DetabonoFPRO(cod_cli, folio, cod_suc, area, fec_liq, tipoabono, rut_deu, monto, estado, correlat, cod_liq, tipo, estdoc)
        End Function
        
        ''' <summary>
        ''' Five filter strings forwarded in order.
        ''' </summary>
        Public Function cuenta_retabonoFPRO(ByVal str_cod_cli As String, ByVal str_cod_suc As String, ByVal str_rut_deu As String, ByVal str_area As String, ByVal str_tipoabono As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.cuenta_retabonoFPRO
            Return MyBase.Channel.cuenta_retabonoFPRO(str_cod_cli, str_cod_suc, str_rut_deu, str_area, str_tipoabono)
        End Function
        
        ''' <summary>
        ''' str_tipo_nota closes the list, as in Liquida_NotaFPRO.
        ''' </summary>
        Public Function Actualiza_ReabonoFPRO(ByVal str_rut As String, ByVal str_folio As String, ByVal str_num_doc As String, ByVal str_tipo_nota As String) As Integer Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Actualiza_ReabonoFPRO
            Return MyBase.Channel.Actualiza_ReabonoFPRO(str_rut, str_folio, str_num_doc, str_tipo_nota)
        End Function
        
        ''' <summary>
        ''' Hora_corte is a Date and num_dia an Integer, so the cut-off time travels as a full
        ''' dateTime including its date part.
        ''' </summary>
        Public Function GrabaHoraCorte(ByVal Cod_suc As String, ByVal Hora_corte As Date, ByVal num_dia As Integer, ByVal glosa_am As String, ByVal glosa_pm As String) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.GrabaHoraCorte
            Return MyBase.Channel.GrabaHoraCorte(Cod_suc, Hora_corte, num_dia, glosa_am, glosa_pm)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as GrabaHoraCorte minus Cod_suc, and returns the service's
        ''' Boolean.
        ''' </summary>
        Public Function GrabaHoraCorteTodas(ByVal Hora_corte As Date, ByVal num_dia As Integer, ByVal glosa_am As String, ByVal glosa_pm As String) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.GrabaHoraCorteTodas
            Return MyBase.Channel.GrabaHoraCorteTodas(Hora_corte, num_dia, glosa_am, glosa_pm)
        End Function
        
        ''' <summary>
        ''' Five strings, with var_ant before var_act and dia last, as text.
        ''' </summary>
        Public Function GrabaBitacora(ByVal var_ant As String, ByVal var_act As String, ByVal cod_suc As String, ByVal usuario As String, ByVal dia As String) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.GrabaBitacora
            Return MyBase.Channel.GrabaBitacora(var_ant, var_act, cod_suc, usuario, dia)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable directly, with no parameters.
        ''' </summary>
        Public Function BitacoraXLS() As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.BitacoraXLS
            Return MyBase.Channel.BitacoraXLS
        End Function
        
        ''' <summary>
        ''' opc is an Integer option passed as is.
        ''' </summary>
        Public Function Impresion(ByVal opc As Integer) As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Impresion
            Return MyBase.Channel.Impresion(opc)
        End Function
        
        ''' <summary>
        ''' Rut, operation and installment strings, with the same signature as
        ''' impr_preliquidacion_movdia.
        ''' </summary>
        Public Function impresion_preliquidacionFPRO(ByVal str_rut As String, ByVal str_num_ope As String, ByVal str_num_cuo As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.impresion_preliquidacionFPRO
            Return MyBase.Channel.impresion_preliquidacionFPRO(str_rut, str_num_ope, str_num_cuo)
        End Function
        
        ''' <summary>
        ''' Same three arguments as impresion_preliquidacionFPRO, sent to a different remote
        ''' operation.
        ''' </summary>
        Public Function impr_preliquidacion_movdia(ByVal str_rut As String, ByVal str_num_ope As String, ByVal str_num_cuo As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.impr_preliquidacion_movdia
            Return MyBase.Channel.impr_preliquidacion_movdia(str_rut, str_num_ope, str_num_cuo)
        End Function
        
        ''' <summary>
        ''' Table code first, item code second.
        ''' </summary>
        Public Function TablSys_FPRO(ByVal str_tabl As String, ByVal str_codi As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.TablSys_FPRO
            Return MyBase.Channel.TablSys_FPRO(str_tabl, str_codi)
        End Function
        
        ''' <summary>
        ''' One branch code string in, DataSet out.
        ''' </summary>
        Public Function SucursalFPRO(ByVal str_cod_suc As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.SucursalFPRO
            Return MyBase.Channel.SucursalFPRO(str_cod_suc)
        End Function
        
        ''' <summary>
        ''' Forwards a single str_prod_cli string.
        ''' </summary>
        Public Function StkDeuFPRO(ByVal str_prod_cli As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.StkDeuFPRO
            Return MyBase.Channel.StkDeuFPRO(str_prod_cli)
        End Function
        
        ''' <summary>
        ''' One cashier code lookup.
        ''' </summary>
        Public Function CajaFPRO(ByVal str_cod_cajero As String) As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.CajaFPRO
            Return MyBase.Channel.CajaFPRO(str_cod_cajero)
        End Function
        
        ''' <summary>
        ''' No arguments, DataSet reply.
        ''' </summary>
        Public Function Cajas() As System.Data.DataSet Implements Reportes.ws_foxpro.ws_caja_foxproSoap.Cajas
            Return MyBase.Channel.Cajas
        End Function
        
        ''' <summary>
        ''' No arguments, DataTable reply.
        ''' </summary>
        Public Function CajaActiva() As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.CajaActiva
            Return MyBase.Channel.CajaActiva
        End Function
        
        ''' <summary>
        ''' Returns a DataTable for one cashier code; the caller reads its columns by name.
        ''' </summary>
        Public Function ValidaMontoCaja(ByVal cod_cajero As String) As System.Data.DataTable Implements Reportes.ws_foxpro.ws_caja_foxproSoap.ValidaMontoCaja
            Return MyBase.Channel.ValidaMontoCaja(cod_cajero)
        End Function
        
        ''' <summary>
        ''' monto is a Double, so it is serialized as an XML double with no rounding here.
        ''' </summary>
        Public Function ActualizaMontoCaja(ByVal cod_cajero As String, ByVal monto As Double) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.ActualizaMontoCaja
            Return MyBase.Channel.ActualizaMontoCaja(cod_cajero, monto)
        End Function
        
        ''' <summary>
        ''' Tip_mov is a single Char, so longer codes cannot be passed. The Boolean reply is the
        ''' service's own result.
        ''' </summary>
        Public Function GrabaBitegres(ByVal cod_cajero As String, ByVal monto As Double, ByVal Tip_mov As Char) As Boolean Implements Reportes.ws_foxpro.ws_caja_foxproSoap.GrabaBitegres
            Return MyBase.Channel.GrabaBitegres(cod_cajero, monto, Tip_mov)
        End Function
    End Class
End Namespace
