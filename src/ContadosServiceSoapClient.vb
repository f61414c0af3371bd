' Wraps the remote SOAP operations declared in the ContadosServiceSoap interface at the end of
' this file in a typed WCF client. ContadosServiceSoapClient inherits channel handling from
' ClientBase and implements that interface, whose attributes fix each operation's SOAPAction, the
' contract namespace and XmlSerializer formatting. Each operation has two entry points. One takes
' a request object and forwards it straight to the channel. The other copies loose arguments into
' a new request, calls the first through the interface, and returns the response's fields through
' ByRef arguments plus its Boolean result. The only state is the base class channel, which every
' call on one instance shares. Option Strict On means each argument-to-field copy compiles only if
' it needs no narrowing conversion.
Option Strict On
Option Explicit On



''' <summary>
''' The class adds no fields of its own, so one instance owns exactly one channel. WCF opens that
''' channel on first use. If a call faults it, the instance cannot be reused and has to be aborted
''' and replaced. DebuggerStepThrough makes the debugger step over these members instead of into
''' them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class ContadosServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of SieCom.com.milevex.ws.ContadosServiceSoap)
    Implements SieCom.com.milevex.ws.ContadosServiceSoap
    
    ''' <summary>
    ''' Uses the client endpoint in the application configuration whose contract matches the
    ''' ConfigurationName on the interface. WCF throws when the configuration supplies no matching
    ''' endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configured endpoint by its name attribute, so several endpoints for the same
    ''' contract can sit side by side in configuration and the caller picks one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named endpoint but replaces its address with this
    ''' string, which has to form a valid URI or construction fails.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, but an EndpointAddress can also carry identity and address headers
    ''' along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration entry; binding and address come from code, so the binding's message
    ''' version and security have to agree with the service or calls fail at run time.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Request-object form: the message contract goes to the channel unchanged and the response
    ''' comes back unchanged. The attribute hides this overload from IntelliSense by default, but it
    ''' stays public, and the convenience overload below routes through it. Network errors, timeouts
    ''' and SOAP faults surface here as WCF exceptions, never as a False result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarVenta(ByVal request As SieCom.com.milevex.ws.RegistrarVentaRequest) As SieCom.com.milevex.ws.RegistrarVentaResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarVenta
        Return MyBase.Channel.RegistrarVenta(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: fields go in one by one, and venta, respuesta and mensaje come back
    ''' through ByRef. The Boolean is exactly the service's RegistrarVentaResult; the method adds no
    ''' check of its own. The ByRef arguments are written only after the call returns, so if it
    ''' throws they keep whatever values the caller had.
    ''' </summary>
    Public Function RegistrarVenta( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal numero As String, _
                ByVal estacion As Integer, _
                ByVal fecha As Date, _
                ByVal idbomba As Integer, _
                ByVal idproducto As Integer, _
                ByVal producto As String, _
                ByVal precio As Single, _
                ByVal preciopublico As Single, _
                ByVal cantidad As Single, _
                ByVal importe As Single, _
                ByVal iva As Single, _
                ByVal total As Single, _
                ByVal tipo As String, _
                ByRef venta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        ' A new request object per call keeps calls on the same client independent; nothing from
        ' an earlier request is carried over.
        Dim inValue As SieCom.com.milevex.ws.RegistrarVentaRequest = New SieCom.com.milevex.ws.RegistrarVentaRequest()
        ' The AuthenticationHeader is an ordinary argument set on every request; nothing on the
        ' client instance remembers it between calls, so each caller must pass it every time.
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.numero = numero
        inValue.estacion = estacion
        ' fecha is copied without any time-zone conversion and is serialized from the Date exactly
        ' as the caller passed it.
        inValue.fecha = fecha
        inValue.idbomba = idbomba
        inValue.idproducto = idproducto
        inValue.producto = producto
        ' precio through total are Single, which keeps about seven significant digits; an importe
        ' of 12345.678 goes out as roughly 12345.68.
        inValue.precio = precio
        inValue.preciopublico = preciopublico
        inValue.cantidad = cantidad
        inValue.importe = importe
        inValue.iva = iva
        inValue.total = total
        inValue.tipo = tipo
        ' Casting Me to the interface dispatches to the Implements member, the request-object
        ' overload, which sends the message on the channel. This is the only point where the
        ' convenience overload touches the network.
        Dim retVal As SieCom.com.milevex.ws.RegistrarVentaResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarVenta(inValue)
        ' The outputs are copied whether the result is True or False, so a False result still
        ' comes with the service's venta, respuesta and mensaje.
        venta = retVal.venta
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.RegistrarVentaResult
    End Function
    
    ''' <summary>
    ''' Same pattern as RegistrarVenta with its own request and response types; the service tells
    ''' the two operations apart by the SOAPAction declared on the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarVentaCampoExtra(ByVal request As SieCom.com.milevex.ws.RegistrarVentaCampoExtraRequest) As SieCom.com.milevex.ws.RegistrarVentaCampoExtraResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarVentaCampoExtra
        Return MyBase.Channel.RegistrarVentaCampoExtra(request)
    End Function
    
    ''' <summary>
    ''' Takes every RegistrarVenta argument in the same order, with rfc and tipotarjeta inserted
    ''' after tipo and before the ByRef outputs. A RegistrarVenta call site therefore cannot be
    ''' switched over just by renaming the method.
    ''' </summary>
    Public Function RegistrarVentaCampoExtra( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal numero As String, _
                ByVal estacion As Integer, _
                ByVal fecha As Date, _
                ByVal idbomba As Integer, _
                ByVal idproducto As Integer, _
                ByVal producto As String, _
                ByVal precio As Single, _
                ByVal preciopublico As Single, _
                ByVal cantidad As Single, _
                ByVal importe As Single, _
                ByVal iva As Single, _
                ByVal total As Single, _
                ByVal tipo As String, _
                ByVal rfc As String, _
                ByVal tipotarjeta As String, _
                ByRef venta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarVentaCampoExtraRequest = New SieCom.com.milevex.ws.RegistrarVentaCampoExtraRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.numero = numero
        inValue.estacion = estacion
        inValue.fecha = fecha
        inValue.idbomba = idbomba
        inValue.idproducto = idproducto
        inValue.producto = producto
        inValue.precio = precio
        inValue.preciopublico = preciopublico
        inValue.cantidad = cantidad
        inValue.importe = importe
        inValue.iva = iva
        inValue.total = total
        inValue.tipo = tipo
        ' These two assignments are the only difference from the RegistrarVenta request; every
        ' other field is filled the same way.
        inValue.rfc = rfc
        inValue.tipotarjeta = tipotarjeta
        Dim retVal As SieCom.com.milevex.ws.RegistrarVentaCampoExtraResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarVentaCampoExtra(inValue)
        venta = retVal.venta
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.RegistrarVentaCampoExtraResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarVentaCampoExtrayPromocion(ByVal request As SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionRequest) As SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarVentaCampoExtrayPromocion
        Return MyBase.Channel.RegistrarVentaCampoExtrayPromocion(request)
    End Function
    
    ''' <summary>
    ''' Extends the RegistrarVentaCampoExtra argument list with promocion and ventauccv, again
    ''' placed before the outputs. All four added fields are String, so the compiler does not catch
    ''' two of them passed in swapped order.
    ''' </summary>
    Public Function RegistrarVentaCampoExtrayPromocion( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal numero As String, _
                ByVal estacion As Integer, _
                ByVal fecha As Date, _
                ByVal idbomba As Integer, _
                ByVal idproducto As Integer, _
                ByVal producto As String, _
                ByVal precio As Single, _
                ByVal preciopublico As Single, _
                ByVal cantidad As Single, _
                ByVal importe As Single, _
                ByVal iva As Single, _
                ByVal total As Single, _
                ByVal tipo As String, _
                ByVal rfc As String, _
                ByVal tipotarjeta As String, _
                ByVal promocion As String, _
                ByVal ventauccv As String, _
                ByRef venta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionRequest = New SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.numero = numero
        inValue.estacion = estacion
        inValue.fecha = fecha
        inValue.idbomba = idbomba
        inValue.idproducto = idproducto
        inValue.producto = producto
        inValue.precio = precio
        inValue.preciopublico = preciopublico
        inValue.cantidad = cantidad
        inValue.importe = importe
        inValue.iva = iva
        inValue.total = total
        inValue.tipo = tipo
        inValue.rfc = rfc
        inValue.tipotarjeta = tipotarjeta
        ' promocion and ventauccv are copied as given; the method sends Nothing or an empty string
        ' unchanged, and the service decides how to treat it.
        inValue.promocion = promocion
        inValue.ventauccv = ventauccv
        Dim retVal As SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarVentaCampoExtrayPromocion(inValue)
        venta = retVal.venta
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.RegistrarVentaCampoExtrayPromocionResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarEstatusUCCVPs2Activo(ByVal request As SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoRequest) As SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarEstatusUCCVPs2Activo
        Return MyBase.Channel.RegistrarEstatusUCCVPs2Activo(request)
    End Function
    
    ''' <summary>
    ''' The output order here is mensaje before respuesta, as in RegistrarVentaProducto, the reverse
    ''' of most other operations in this class. Both are String, so swapping them at a call site
    ''' compiles and silently exchanges the two values.
    ''' </summary>
    Public Function RegistrarEstatusUCCVPs2Activo( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal notanque As String, _
                ByVal claveProducto As String, _
                ByVal estacion As Integer, _
                ByVal fecha As Date, _
                ByVal volumen As Single, _
                ByVal temperatura As Single, _
                ByRef mensaje As String, _
                ByRef respuesta As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoRequest = New SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.notanque = notanque
        inValue.claveProducto = claveProducto
        inValue.estacion = estacion
        inValue.fecha = fecha
        ' volumen and temperatura are Single like the sale amounts, so they carry the same limit
        ' of about seven significant digits.
        inValue.volumen = volumen
        inValue.temperatura = temperatura
        Dim retVal As SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarEstatusUCCVPs2Activo(inValue)
        mensaje = retVal.mensaje
        respuesta = retVal.respuesta
        Return retVal.RegistrarEstatusUCCVPs2ActivoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarVentaProducto(ByVal request As SieCom.com.milevex.ws.RegistrarVentaProductoRequest) As SieCom.com.milevex.ws.RegistrarVentaProductoResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarVentaProducto
        Return MyBase.Channel.RegistrarVentaProducto(request)
    End Function
    
    ''' <summary>
    ''' Sends a product key, station, date and volume only; as in RegistrarEstatusUCCVPs2Activo,
    ''' mensaje precedes respuesta among the outputs.
    ''' </summary>
    Public Function RegistrarVentaProducto( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal claveProducto As String, _
                ByVal estacion As Integer, _
                ByVal fecha As Date, _
                ByVal volumen As Single, _
                ByRef mensaje As String, _
                ByRef respuesta As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarVentaProductoRequest = New SieCom.com.milevex.ws.RegistrarVentaProductoRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.claveProducto = claveProducto
        inValue.estacion = estacion
        inValue.fecha = fecha
        inValue.volumen = volumen
        Dim retVal As SieCom.com.milevex.ws.RegistrarVentaProductoResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarVentaProducto(inValue)
        mensaje = retVal.mensaje
        respuesta = retVal.respuesta
        Return retVal.RegistrarVentaProductoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarEstatus(ByVal request As SieCom.com.milevex.ws.RegistrarEstatusRequest) As SieCom.com.milevex.ws.RegistrarEstatusResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarEstatus
        Return MyBase.Channel.RegistrarEstatus(request)
    End Function
    
    ''' <summary>
    ''' Sends only the station number besides the header; respuesta and mensaje come back in that
    ''' order.
    ''' </summary>
    Public Function RegistrarEstatus( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal estacion As Integer, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarEstatusRequest = New SieCom.com.milevex.ws.RegistrarEstatusRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.estacion = estacion
        Dim retVal As SieCom.com.milevex.ws.RegistrarEstatusResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarEstatus(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.RegistrarEstatusResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarTanqueAutoabasto(ByVal request As SieCom.com.milevex.ws.RegistrarTanqueAutoabastoRequest) As SieCom.com.milevex.ws.RegistrarTanqueAutoabastoResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarTanqueAutoabasto
        Return MyBase.Channel.RegistrarTanqueAutoabasto(request)
    End Function
    
    ''' <summary>
    ''' Client, tank, capacity and lecturaocio are Integer, but lecturalitros is Decimal, so a value
    ''' such as 1234.56 keeps its exact digits instead of being rounded as a Single would be.
    ''' </summary>
    Public Function RegistrarTanqueAutoabasto( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal idcliente As Integer, _
                ByVal idtanque As Integer, _
                ByVal capacidad As Integer, _
                ByVal lecturaocio As Integer, _
                ByVal lecturalitros As Decimal, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarTanqueAutoabastoRequest = New SieCom.com.milevex.ws.RegistrarTanqueAutoabastoRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.idcliente = idcliente
        inValue.idtanque = idtanque
        inValue.capacidad = capacidad
        inValue.lecturaocio = lecturaocio
        inValue.lecturalitros = lecturalitros
        Dim retVal As SieCom.com.milevex.ws.RegistrarTanqueAutoabastoResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarTanqueAutoabasto(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.RegistrarTanqueAutoabastoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegistrarVentaMina(ByVal request As SieCom.com.milevex.ws.RegistrarVentaMinaRequest) As SieCom.com.milevex.ws.RegistrarVentaMinaResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.RegistrarVentaMina
        Return MyBase.Channel.RegistrarVentaMina(request)
    End Function
    
    ''' <summary>
    ''' Same argument names as RegistrarVenta, but numero is Integer instead of String, idbomba is
    ''' Byte and idproducto is Short. Values taken from RegistrarVenta calls need explicit
    ''' conversion under Option Strict. A Byte holds only 0 to 255, so CByte(300) throws an
    ''' OverflowException before any request is built.
    ''' </summary>
    Public Function RegistrarVentaMina( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal numero As Integer, _
                ByVal estacion As Integer, _
                ByVal fecha As Date, _
                ByVal idbomba As Byte, _
                ByVal idproducto As Short, _
                ByVal producto As String, _
                ByVal precio As Single, _
                ByVal preciopublico As Single, _
                ByVal cantidad As Single, _
                ByVal importe As Single, _
                ByVal iva As Single, _
                ByVal total As Single, _
                ByVal tipo As String, _
                ByRef venta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.RegistrarVentaMinaRequest = New SieCom.com.milevex.ws.RegistrarVentaMinaRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.numero = numero
        inValue.estacion = estacion
        inValue.fecha = fecha
        inValue.idbomba = idbomba
        inValue.idproducto = idproducto
        inValue.producto = producto
        inValue.precio = precio
        inValue.preciopublico = preciopublico
        inValue.cantidad = cantidad
        inValue.importe = importe
        inValue.iva = iva
        inValue.total = total
        inValue.tipo = tipo
        Dim retVal As SieCom.com.milevex.ws.RegistrarVentaMinaResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).RegistrarVentaMina(inValue)
        venta = retVal.venta
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.RegistrarVentaMinaResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConsultarVentas(ByVal request As SieCom.com.milevex.ws.ConsultarVentasRequest) As SieCom.com.milevex.ws.ConsultarVentasResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.ConsultarVentas
        Return MyBase.Channel.ConsultarVentas(request)
    End Function
    
    ''' <summary>
    ''' Sends a date range and empresa. The method does not compare fechainicial with fechafinal, so
    ''' an inverted range reaches the service as given.
    ''' </summary>
    Public Function ConsultarVentas( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal fechainicial As Date, _
                ByVal fechafinal As Date, _
                ByVal empresa As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.ConsultarVentasRequest = New SieCom.com.milevex.ws.ConsultarVentasRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.fechainicial = fechainicial
        inValue.fechafinal = fechafinal
        inValue.empresa = empresa
        Dim retVal As SieCom.com.milevex.ws.ConsultarVentasResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).ConsultarVentas(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.ConsultarVentasResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConsultaMapa(ByVal request As SieCom.com.milevex.ws.ConsultaMapaRequest) As SieCom.com.milevex.ws.ConsultaMapaResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.ConsultaMapa
        Return MyBase.Channel.ConsultaMapa(request)
    End Function
    
    ''' <summary>
    ''' ConsultaMapa and ConsultaCompras take identical arguments, a date plus usuarioconsulta, and
    ''' differ only in request type and SOAPAction. Passing a request object to the wrong one is
    ''' therefore a compile-time type error, not a silent wrong call.
    ''' </summary>
    Public Function ConsultaMapa( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal fecha As Date, _
                ByVal usuarioconsulta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.ConsultaMapaRequest = New SieCom.com.milevex.ws.ConsultaMapaRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.fecha = fecha
        inValue.usuarioconsulta = usuarioconsulta
        Dim retVal As SieCom.com.milevex.ws.ConsultaMapaResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).ConsultaMapa(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.ConsultaMapaResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConsultaCompras(ByVal request As SieCom.com.milevex.ws.ConsultaComprasRequest) As SieCom.com.milevex.ws.ConsultaComprasResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.ConsultaCompras
        Return MyBase.Channel.ConsultaCompras(request)
    End Function
    
    Public Function ConsultaCompras( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal fecha As Date, _
                ByVal usuarioconsulta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.ConsultaComprasRequest = New SieCom.com.milevex.ws.ConsultaComprasRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.fecha = fecha
        inValue.usuarioconsulta = usuarioconsulta
        Dim retVal As SieCom.com.milevex.ws.ConsultaComprasResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).ConsultaCompras(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.ConsultaComprasResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConsultaConco(ByVal request As SieCom.com.milevex.ws.ConsultaConcoRequest) As SieCom.com.milevex.ws.ConsultaConcoResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.ConsultaConco
        Return MyBase.Channel.ConsultaConco(request)
    End Function
    
    ''' <summary>
    ''' Unlike its neighbours this query takes no date, only usuarioconsulta besides the header.
    ''' </summary>
    Public Function ConsultaConco( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal usuarioconsulta As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.ConsultaConcoRequest = New SieCom.com.milevex.ws.ConsultaConcoRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.usuarioconsulta = usuarioconsulta
        Dim retVal As SieCom.com.milevex.ws.ConsultaConcoResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).ConsultaConco(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.ConsultaConcoResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ConsultaVentasUtil(ByVal request As SieCom.com.milevex.ws.ConsultaVentasUtilRequest) As SieCom.com.milevex.ws.ConsultaVentasUtilResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.ConsultaVentasUtil
        Return MyBase.Channel.ConsultaVentasUtil(request)
    End Function
    
    ''' <summary>
    ''' The only operation that returns two result strings, respuestaGasolineros and
    ''' respuestaindustriales, ahead of mensaje. Code written against the respuesta and mensaje
    ''' shape of the other queries needs a third ByRef variable here.
    ''' </summary>
    Public Function ConsultaVentasUtil( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal fecha As Date, _
                ByVal usuarioconsulta As String, _
                ByRef respuestaGasolineros As String, _
                ByRef respuestaindustriales As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.ConsultaVentasUtilRequest = New SieCom.com.milevex.ws.ConsultaVentasUtilRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.fecha = fecha
        inValue.usuarioconsulta = usuarioconsulta
        Dim retVal As SieCom.com.milevex.ws.ConsultaVentasUtilResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).ConsultaVentasUtil(inValue)
        ' Both result strings are copied before mensaje, in the same order as the parameters.
        respuestaGasolineros = retVal.respuestaGasolineros
        respuestaindustriales = retVal.respuestaindustriales
        mensaje = retVal.mensaje
        Return retVal.ConsultaVentasUtilResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LoginUsuarios(ByVal request As SieCom.com.milevex.ws.LoginUsuariosRequest) As SieCom.com.milevex.ws.LoginUsuariosResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.LoginUsuarios
        Return MyBase.Channel.LoginUsuarios(request)
    End Function
    
    ''' <summary>
    ''' usuario and password are placed in the request body as given, with no transformation in this
    ''' method, in addition to the AuthenticationHeader that every operation carries.
    ''' </summary>
    Public Function LoginUsuarios( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal usuario As String, _
                ByVal password As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.LoginUsuariosRequest = New SieCom.com.milevex.ws.LoginUsuariosRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.usuario = usuario
        inValue.password = password
        Dim retVal As SieCom.com.milevex.ws.LoginUsuariosResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).LoginUsuarios(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.LoginUsuariosResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function consultaProveedor(ByVal request As SieCom.com.milevex.ws.consultaProveedorRequest) As SieCom.com.milevex.ws.consultaProveedorResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.consultaProveedor
        Return MyBase.Channel.consultaProveedor(request)
    End Function
    
    ''' <summary>
    ''' The only lookup key is rfc, sent as a plain String; the same field name also appears on the
    ''' RegistrarVentaCampoExtra and RegistrarVentaCampoExtrayPromocion requests.
    ''' </summary>
    Public Function consultaProveedor( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal rfc As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.consultaProveedorRequest = New SieCom.com.milevex.ws.consultaProveedorRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.rfc = rfc
        Dim retVal As SieCom.com.milevex.ws.consultaProveedorResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).consultaProveedor(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.consultaProveedorResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function consultaOrdenEstatus(ByVal request As SieCom.com.milevex.ws.consultaOrdenEstatusRequest) As SieCom.com.milevex.ws.consultaOrdenEstatusResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.consultaOrdenEstatus
        Return MyBase.Channel.consultaOrdenEstatus(request)
    End Function
    
    ''' <summary>
    ''' Queries by noOrden as a String; respuesta and mensaje come back in the usual order.
    ''' </summary>
    Public Function consultaOrdenEstatus( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal noOrden As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.consultaOrdenEstatusRequest = New SieCom.com.milevex.ws.consultaOrdenEstatusRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.noOrden = noOrden
        Dim retVal As SieCom.com.milevex.ws.consultaOrdenEstatusResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).consultaOrdenEstatus(inValue)
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.consultaOrdenEstatusResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function nuevaOrdenCompra(ByVal request As SieCom.com.milevex.ws.nuevaOrdenCompraRequest) As SieCom.com.milevex.ws.nuevaOrdenCompraResponse Implements SieCom.com.milevex.ws.ContadosServiceSoap.nuevaOrdenCompra
        Return MyBase.Channel.nuevaOrdenCompra(request)
    End Function
    
    ''' <summary>
    ''' Every money field here is Decimal, unlike the Single amounts of the sale operations, so
    ''' subtotal 100.10 with descuento 0.10 keeps exact digits. The method does not check that
    ''' subtotal, descuento, ieps and impuesto agree with total. tipoMoneda is an Integer passed
    ''' through unchanged.
    ''' </summary>
    Public Function nuevaOrdenCompra( _
                ByVal AuthenticationHeader As SieCom.com.milevex.ws.AuthenticationHeader, _
                ByVal sucursal As Integer, _
                ByVal rfcproveedor As String, _
                ByVal usuarioRegistro As String, _
                ByVal tipoMoneda As Integer, _
                ByVal subtotal As Decimal, _
                ByVal descuento As Decimal, _
                ByVal ieps As Decimal, _
                ByVal impuesto As Decimal, _
                ByVal total As Decimal, _
                ByVal comentario As String, _
                ByRef idordencompra As String, _
                ByRef respuesta As String, _
                ByRef mensaje As String) As Boolean
        Dim inValue As SieCom.com.milevex.ws.nuevaOrdenCompraRequest = New SieCom.com.milevex.ws.nuevaOrdenCompraRequest()
        inValue.AuthenticationHeader = AuthenticationHeader
        inValue.sucursal = sucursal
        inValue.rfcproveedor = rfcproveedor
        inValue.usuarioRegistro = usuarioRegistro
        inValue.tipoMoneda = tipoMoneda
        inValue.subtotal = subtotal
        inValue.descuento = descuento
        inValue.ieps = ieps
        inValue.impuesto = impuesto
        inValue.total = total
        inValue.comentario = comentario
        Dim retVal As SieCom.com.milevex.ws.nuevaOrdenCompraResponse = CType(Me,SieCom.com.milevex.ws.ContadosServiceSoap).nuevaOrdenCompra(inValue)
        ' idordencompra is an extra output returned ahead of respuesta and mensaje; like them, it
        ' is overwritten only when the call returns normally.
        idordencompra = retVal.idordencompra
        respuesta = retVal.respuesta
        mensaje = retVal.mensaje
        Return retVal.nuevaOrdenCompraResult
    End Function
End Class

''' <summary>
''' The endpoints' contract attribute in configuration must match this ConfigurationName for the
''' name-based constructors to find them, and Namespace sets the contract's XML namespace. Changing
''' either breaks configuration lookup or compatibility with the service's messages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="com.milevex.ws.ContadosServiceSoap", [Namespace]:="http://milevex.com/")>  _
Public Interface ContadosServiceSoap
    
    ''' <summary>
    ''' Action is the SOAPAction the service dispatches on, so it must match the server's string
    ''' regardless of the method name. ReplyAction "*" accepts a reply carrying any action.
    ''' XmlSerializerFormat makes WCF use XmlSerializer for the request and response types, so their
    ''' XML attributes decide the message layout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarVenta", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarVenta(ByVal request As SieCom.com.milevex.ws.RegistrarVentaRequest) As SieCom.com.milevex.ws.RegistrarVentaResponse
    
    ''' <summary>
    ''' Each operation below repeats this declaration; adding one needs a new Action string, request
    ''' and response types, and a matching pair of overloads in the client class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarVentaCampoExtra", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarVentaCampoExtra(ByVal request As SieCom.com.milevex.ws.RegistrarVentaCampoExtraRequest) As SieCom.com.milevex.ws.RegistrarVentaCampoExtraResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarVentaCampoExtrayPromocion", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarVentaCampoExtrayPromocion(ByVal request As SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionRequest) As SieCom.com.milevex.ws.RegistrarVentaCampoExtrayPromocionResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarEstatusUCCVPs2Activo", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarEstatusUCCVPs2Activo(ByVal request As SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoRequest) As SieCom.com.milevex.ws.RegistrarEstatusUCCVPs2ActivoResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarVentaProducto", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarVentaProducto(ByVal request As SieCom.com.milevex.ws.RegistrarVentaProductoRequest) As SieCom.com.milevex.ws.RegistrarVentaProductoResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarEstatus", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarEstatus(ByVal request As SieCom.com.milevex.ws.RegistrarEstatusRequest) As SieCom.com.milevex.ws.RegistrarEstatusResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarTanqueAutoabasto", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarTanqueAutoabasto(ByVal request As SieCom.com.milevex.ws.RegistrarTanqueAutoabastoRequest) As SieCom.com.milevex.ws.RegistrarTanqueAutoabastoResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/RegistrarVentaMina", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function RegistrarVentaMina(ByVal request As SieCom.com.milevex.ws.RegistrarVentaMinaRequest) As SieCom.com.milevex.ws.RegistrarVentaMinaResponse
    
    ''' <summary>
    ''' ConsultarVentas and the queries after it return their data in String outputs of the
    ''' response, so any further parsing is left to the caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/ConsultarVentas", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function ConsultarVentas(ByVal request As SieCom.com.milevex.ws.ConsultarVentasRequest) As SieCom.com.milevex.ws.ConsultarVentasResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/ConsultaMapa", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function ConsultaMapa(ByVal request As SieCom.com.milevex.ws.ConsultaMapaRequest) As SieCom.com.milevex.ws.ConsultaMapaResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/ConsultaCompras", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function ConsultaCompras(ByVal request As SieCom.com.milevex.ws.ConsultaComprasRequest) As SieCom.com.milevex.ws.ConsultaComprasResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/ConsultaConco", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function ConsultaConco(ByVal request As SieCom.com.milevex.ws.ConsultaConcoRequest) As SieCom.com.milevex.ws.ConsultaConcoResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/ConsultaVentasUtil", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function ConsultaVentasUtil(ByVal request As SieCom.com.milevex.ws.ConsultaVentasUtilRequest) As SieCom.com.milevex.ws.ConsultaVentasUtilResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/LoginUsuarios", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function LoginUsuarios(ByVal request As SieCom.com.milevex.ws.LoginUsuariosRequest) As SieCom.com.milevex.ws.LoginUsuariosResponse
    
    ''' <summary>
    ''' The last three operations start with a lowercase letter, and their Action strings keep that
    ''' casing exactly as the service declares it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/consultaProveedor", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function consultaProveedor(ByVal request As SieCom.com.milevex.ws.consultaProveedorRequest) As SieCom.com.milevex.ws.consultaProveedorResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/consultaOrdenEstatus", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function consultaOrdenEstatus(ByVal request As SieCom.com.milevex.ws.consultaOrdenEstatusRequest) As SieCom.com.milevex.ws.consultaOrdenEstatusResponse
    
    ''' <summary>
    ''' Its response carries the idordencompra field that the convenience overload returns through
    ''' ByRef.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://milevex.com/nuevaOrdenCompra", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function nuevaOrdenCompra(ByVal request As SieCom.com.milevex.ws.nuevaOrdenCompraRequest) As SieCom.com.milevex.ws.nuevaOrdenCompraResponse
    
End Interface
