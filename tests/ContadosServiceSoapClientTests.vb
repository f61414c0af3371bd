' Hosts the stand-in service from stubs/ at the address in App.config for the tests of a class.
Public Class Servicio
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds one Servicio per test class through IClassFixture, so this initializer opens
    ''' the host before the first test and Dispose closes it after the last. Every test of the class
    ''' therefore talks to the same ContadosService object and sees what earlier tests stored.
    ''' </summary>
    Private ReadOnly host As ServiceHost = ContadosService.ContadosService.Iniciar(ConfigurationManager.AppSettings("direccion"))

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Close()
    End Sub
End Class

''' <summary>
''' xUnit creates a new instance of this class for each test, so cliente, encabezado and the output
''' fields start fresh while the service's stored records persist. Tests that query therefore use
''' dates no other test uses, or check with Contains where other tests' records may also match.
''' </summary>
Public Class ContadosServiceSoapClientTests
    Implements IClassFixture(Of Servicio)

    ''' <summary>
    ''' Built from the endpoint configuration named "ContadosServiceSoap";
    ''' UnknownEndpointNameFailsAtConstruction shows that a name without a matching endpoint already
    ''' throws at this point.
    ''' </summary>
    Private ReadOnly cliente As New ContadosServiceSoapClient("ContadosServiceSoap")
    Private ReadOnly encabezado As New AuthenticationHeader()
    ''' <summary>
    ''' Passed as output arguments to every call, so after a helper such as RegistrarVenta or
    ''' NuevaOrden returns, the test reads the reply from these fields.
    ''' </summary>
    Private venta, idordencompra, respuesta, mensaje As String

    ''' <summary>
    ''' All values but numero and fecha are fixed: station 12, pump 3, 40 of Magna, total 997.6,
    ''' paid "contado"; the expected texts below come from these. If(c, cliente) uses the fixture's
    ''' client unless a test passes another, as the unreachable-service test does.
    ''' </summary>
    Private Function RegistrarVenta(numero As String, fecha As Date, Optional c As ContadosServiceSoapClient = Nothing) As Boolean
        Return If(c, cliente).RegistrarVenta(encabezado, numero, 12, fecha, 3, 1, "Magna", 21.5F, 23.99F, 40, 860, 137.6F, 997.6F, "contado", venta, respuesta, mensaje)
    End Function

    ''' <summary>
    ''' Subtotal 1000 plus impuesto 160.5, with no descuento or ieps, gives the total 1160.5.
    ''' idordencompra receives the order's folio, which consultaOrdenEstatus later looks up.
    ''' </summary>
    Private Function NuevaOrden() As Boolean
        Return cliente.nuevaOrdenCompra(encabezado, 4, "XAXX010101000", "admin", 1, 1000D, 0D, 0D, 160.5D, 1160.5D, "diesel", idordencompra, respuesta, mensaje)
    End Function

    ' The other tests create their client by endpoint name; this one takes the single endpoint.
    <Fact>
    Public Sub ParameterlessClientUsesConfiguredEndpoint()
        Assert.True(New ContadosServiceSoapClient().LoginUsuarios(encabezado, "admin", "admin123", respuesta, mensaje))
    End Sub

    <Fact>
    Public Sub RegistrarVentaReturnsFolio()
        Assert.True(RegistrarVenta("T-1", #2021-01-04#))
        ' The folio counts every record the service has stored across all tests of the class, so
        ' its value depends on test order. Only its digit form is checked here before it is reused
        ' in the expected text.
        Assert.Matches("^\d+$", venta)
        ' Traced through the service, the date is written as yyyy-MM-dd, and of the numbers after
        ' the product only 40 and 997.6 appear, so 21.5, 23.99, 860 and 137.6 are not checked
        ' here.
        Assert.Equal("venta T-1 de la estacion 12 el 2021-01-04: bomba 3, 40 de Magna, total 997.6 (folio " & venta & ")", respuesta)
        Assert.Equal("Venta registrada", mensaje)
    End Sub

    <Fact>
    Public Sub RegistrarVentaCampoExtraSendsRfcAndTarjeta()
        Assert.True(cliente.RegistrarVentaCampoExtra(encabezado, "T-2", 12, #2021-01-04#, 3, 1, "Magna", 21.5F, 23.99F, 40, 860, 137.6F, 997.6F, "contado", "XAXX010101000", "debito", venta, respuesta, mensaje))
        ' The base sale text is unchanged, so only the appended rfc and tarjeta parts and the
        ' folio suffix are compared.
        Assert.EndsWith("rfc XAXX010101000, tarjeta debito (folio " & venta & ")", respuesta)
        Assert.Equal("Venta registrada", mensaje)
    End Sub

    <Fact>
    Public Sub RegistrarVentaCampoExtrayPromocionSendsPromocionAndUccv()
        Assert.True(cliente.RegistrarVentaCampoExtrayPromocion(encabezado, "T-3", 12, #2021-01-04#, 3, 1, "Magna", 21.5F, 23.99F, 40, 860, 137.6F, 997.6F, "contado", "XAXX010101000", "debito", "2x1", "U-9", venta, respuesta, mensaje))
        Assert.EndsWith("tarjeta debito, promocion 2x1, uccv U-9 (folio " & venta & ")", respuesta)
        Assert.Equal("Venta registrada", mensaje)
    End Sub

    ' This overload and RegistrarVentaProducto hand back mensaje before respuesta.
    <Fact>
    Public Sub RegistrarEstatusUCCVPs2ActivoReturnsMensajeThenRespuesta()
        Assert.True(cliente.RegistrarEstatusUCCVPs2Activo(encabezado, "T1", "DSL", 12, #2021-01-04#, 5000.5F, 21.5F, mensaje, respuesta))
        Assert.Equal("Estatus registrado", mensaje)
        ' StartsWith is used because the service appends " (folio N)" to the stored text.
        Assert.StartsWith("tanque T1 de DSL en la estacion 12: volumen 5000.5, temperatura 21.5", respuesta)
    End Sub

    <Fact>
    Public Sub RegistrarVentaProductoReturnsMensajeThenRespuesta()
        Assert.True(cliente.RegistrarVentaProducto(encabezado, "DSL", 12, #2021-01-04#, 250.5F, mensaje, respuesta))
        Assert.Equal("Venta de producto registrada", mensaje)
        Assert.StartsWith("venta de DSL en la estacion 12: volumen 250.5", respuesta)
    End Sub

    <Fact>
    Public Sub RegistrarEstatusSendsEstacion()
        Assert.True(cliente.RegistrarEstatus(encabezado, 31, respuesta, mensaje))
        ' The trailing space keeps a reply for station 310 from matching, since the folio suffix
        ' follows the station directly.
        Assert.StartsWith("estatus de la estacion 31 ", respuesta)
        Assert.Equal("Estatus registrado", mensaje)
    End Sub

    <Fact>
    Public Sub RegistrarTanqueAutoabastoKeepsDecimalLitres()
        ' The reply names client 8 and tank 2; the litres value 1234.5 is a Decimal and must
        ' appear as 1234.5 in the text.
        Assert.True(cliente.RegistrarTanqueAutoabasto(encabezado, 8, 2, 20000, 150, 1234.5D, respuesta, mensaje))
        Assert.StartsWith("tanque de autoabasto 2 del cliente 8: capacidad 20000, lectura ocio 150, litros 1234.5 ", respuesta)
        Assert.Equal("Lectura registrada", mensaje)
    End Sub

    <Fact>
    Public Sub RegistrarVentaMinaReturnsFolio()
        Assert.True(cliente.RegistrarVentaMina(encabezado, 77, 12, #2021-01-04#, 255, 32767, "Diesel", 21.5F, 23.99F, 40, 860, 137.6F, 997.6F, "credito", venta, respuesta, mensaje))
        ' Mine sales carry a numeric sale number and the "mina: " prefix, and go to their own
        ' list, which ConsultaVentasUtil reports apart from station sales.
        Assert.Equal("mina: venta 77 de la estacion 12 el 2021-01-04: bomba 255, 40 de Diesel, total 997.6 (folio " & venta & ")", respuesta)
        Assert.Equal("Venta de mina registrada", mensaje)
    End Sub

    <Fact>
    Public Sub ConsultarVentasFindsSalesInRange()
        ' 2021-02-01 is used by no other test, and the range excludes the 2021-01-04 and
        ' 2021-03-01 records, so exactly this one line comes back with no newline separator.
        ' mensaje is Nothing because text was found.
        RegistrarVenta("T-10", #2021-02-01#)
        Dim registrada = respuesta
        Assert.True(cliente.ConsultarVentas(encabezado, #2021-01-31#, #2021-02-02#, "empresa", respuesta, mensaje))
        Assert.Equal(registrada, respuesta)
        Assert.Null(mensaje)
    End Sub

    <Fact>
    Public Sub ConsultaVentasUtilSplitsStationAndMineSales()
        ' 2021-03-01 belongs to this test alone, so each of the two returned lists holds exactly
        ' the record registered here.
        RegistrarVenta("T-20", #2021-03-01#)
        Dim gasolinera = respuesta
        cliente.RegistrarVentaMina(encabezado, 20, 12, #2021-03-01#, 1, 1, "Diesel", 1, 1, 1, 1, 1, 1, "credito", venta, respuesta, mensaje)
        Dim mina = respuesta
        Dim gasolineros As String = Nothing, industriales As String = Nothing
        Assert.True(cliente.ConsultaVentasUtil(encabezado, #2021-03-01#, "admin", gasolineros, industriales, mensaje))
        Assert.Equal(gasolinera, gasolineros)
        Assert.Equal(mina, industriales)
    End Sub

    <Fact>
    Public Sub ConsultaMapaFindsStatusesOfTheDay()
        ' This call fills mensaje before respuesta, so respuesta holds the stored text; the date
        ' 2021-04-01 keeps other status records out of the day's map.
        cliente.RegistrarVentaProducto(encabezado, "MAG", 40, #2021-04-01#, 10, mensaje, respuesta)
        Dim registrada = respuesta
        Assert.True(cliente.ConsultaMapa(encabezado, #2021-04-01#, "admin", respuesta, mensaje))
        Assert.Equal(registrada, respuesta)
    End Sub

    <Fact>
    Public Sub ConsultaComprasFindsTodaysOrders()
        ' Orders are always stamped with today's date, and other tests place orders too, so the
        ' reply may hold several lines and only containment is checked.
        NuevaOrden()
        Dim registrada = respuesta
        Assert.True(cliente.ConsultaCompras(encabezado, Date.Today, "admin", respuesta, mensaje))
        Assert.Contains(registrada, respuesta)
    End Sub

    <Fact>
    Public Sub ConsultaConcoFindsEverything()
        ' ConsultaConco ignores dates and lists every stored sale, status and order, so the new
        ' status is one line among many.
        cliente.RegistrarEstatus(encabezado, 55, respuesta, mensaje)
        Dim registrada = respuesta
        Assert.True(cliente.ConsultaConco(encabezado, "admin", respuesta, mensaje))
        Assert.Contains(registrada, respuesta)
    End Sub

    <Fact>
    Public Sub LoginUsuariosAcceptsConfiguredUser()
        ' This passes only while the configuration holds a "usuario:admin" setting equal to this
        ' password; the reply greets the user by name.
        Assert.True(cliente.LoginUsuarios(encabezado, "admin", "admin123", respuesta, mensaje))
        Assert.Equal("Bienvenido admin", respuesta)
        Assert.Null(mensaje)
    End Sub

    <Fact>
    Public Sub consultaProveedorNamesSupplier()
        ' The name comes from a "proveedor:" setting keyed by this RFC, so the expected value must
        ' match the configuration.
        Assert.True(cliente.consultaProveedor(encabezado, "XAXX010101000", respuesta, mensaje))
        Assert.Equal("Combustibles del Centro SA de CV", respuesta)
    End Sub

    <Fact>
    Public Sub consultaOrdenEstatusFindsPlacedOrder()
        NuevaOrden()
        Dim registrada = respuesta
        ' The lookup searches orders only, by folio, and prefixes "Registrada: " to the stored
        ' text.
        Assert.True(cliente.consultaOrdenEstatus(encabezado, idordencompra, respuesta, mensaje))
        Assert.Equal("Registrada: " & registrada, respuesta)
    End Sub

    <Fact>
    Public Sub nuevaOrdenCompraReturnsOrderId()
        Assert.True(NuevaOrden())
        Assert.Matches("^\d+$", idordencompra)
        Assert.StartsWith("orden de compra de la sucursal 4 al proveedor XAXX010101000 por admin: moneda 1, subtotal 1000, ", respuesta)
        Assert.Equal("Orden de compra registrada", mensaje)
    End Sub

    <Fact>
    Public Sub FalseRepliesRaiseNoException()
        ' A wrong password and an unknown order both come back as False replies carrying a
        ' message, not as faults; folio 999999 lies far beyond the folios this class's tests
        ' create.
        Assert.False(cliente.LoginUsuarios(encabezado, "admin", "otra", respuesta, mensaje))
        Assert.Equal("Usuario o contrasena incorrectos", mensaje)
        Assert.False(cliente.consultaOrdenEstatus(encabezado, "999999", respuesta, mensaje))
        Assert.Equal("No hay orden de compra 999999", mensaje)
    End Sub

    <Fact>
    Public Sub NothingAuthenticationHeaderGoesThrough()
        ' A Nothing header is sent like an empty one, and the call still succeeds.
        Assert.True(cliente.LoginUsuarios(Nothing, "admin", "admin123", respuesta, mensaje))
    End Sub

    <Fact>
    Public Sub UnreachableServiceThrowsAndKeepsOutputs()
        ' The explicit address from the "sinServicio" setting replaces the one configured for the
        ' endpoint, so the call goes where nothing answers.
        Dim sinServicio As New ContadosServiceSoapClient("ContadosServiceSoap", ConfigurationManager.AppSettings("sinServicio"))
        venta = "previo" : respuesta = "previo" : mensaje = "previo"
        ' ThrowsAny also accepts subclasses such as EndpointNotFoundException, whereas Throws
        ' would demand exactly CommunicationException.
        Assert.ThrowsAny(Of CommunicationException)(Function() RegistrarVenta("T-0", Date.Today, sinServicio))
        ' The failed call leaves all three output fields as they were, which the three "previo"
        ' values prove.
        Assert.Equal({"previo", "previo", "previo"}, {venta, respuesta, mensaje})
    End Sub

    <Fact>
    Public Sub UnknownEndpointNameFailsAtConstruction()
        ' Assert.Throws needs exactly InvalidOperationException, the type the WCF client
        ' constructor raises when no endpoint configuration carries the given name.
        Assert.Throws(Of InvalidOperationException)(Function() New ContadosServiceSoapClient("NoExiste"))
    End Sub
End Class
