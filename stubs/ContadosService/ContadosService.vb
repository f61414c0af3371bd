' Stand-in for the ContadosService SOAP server (http://milevex.com/), which is not part of this
' project and can't be reached here. It implements the library's own ContadosServiceSoap contract,
' keeps in memory what it is sent and answers from that. AuthenticationHeader is ignored: the
' service's sign-in is not rebuilt.
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class ContadosService
    Implements ContadosServiceSoap

    Private Class Registro
        Public Folio As String
        Public Fecha As Date
        Public Texto As String
    End Class

    Private ultimoFolio As Integer
    Private ReadOnly ventas As New List(Of Registro)
    Private ReadOnly ventasMina As New List(Of Registro)
    Private ReadOnly mapa As New List(Of Registro)
    Private ReadOnly ordenes As New List(Of Registro)

    Public Shared Sub Main()
        Dim direccion = ConfigurationManager.AppSettings("direccion")
        Iniciar(direccion)
        Console.WriteLine("ContadosService (stand-in) listening on " & direccion)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Shared Function Iniciar(direccion As String) As ServiceHost
        Dim host As New ServiceHost(New ContadosService())
        host.AddServiceEndpoint(GetType(ContadosServiceSoap), New BasicHttpBinding(), direccion)
        host.Open()
        Return host
    End Function

    Private Function Guardar(lista As List(Of Registro), fecha As Date, texto As String) As Registro
        ultimoFolio += 1
        Dim r As New Registro With {.Folio = ultimoFolio.ToString(), .Fecha = fecha, .Texto = texto & " (folio " & ultimoFolio & ")"}
        lista.Add(r)
        Return r
    End Function

    Private Shared Function Venta(numero As Object, estacion As Integer, fecha As Date, idbomba As Integer, producto As String, cantidad As Single, total As Single) As String
        Return "venta " & numero & " de la estacion " & estacion & " el " & fecha.ToString("yyyy-MM-dd") & ": bomba " & idbomba & ", " & cantidad & " de " & producto & ", total " & total
    End Function

    Private Shared Function Lineas(lista As IEnumerable(Of Registro), desde As Date, hasta As Date) As String
        Return String.Join(vbLf, From r In lista Where r.Fecha.Date >= desde.Date AndAlso r.Fecha.Date <= hasta.Date Select r.Texto)
    End Function

    Private Shared Function SinCoincidencias(texto As String) As String
        Return If(texto = "", "No hay registros que coincidan con la consulta", Nothing)
    End Function

    Public Function RegistrarVenta(request As RegistrarVentaRequest) As RegistrarVentaResponse Implements ContadosServiceSoap.RegistrarVenta
        With request
            Dim r = Guardar(ventas, .fecha, Venta(.numero, .estacion, .fecha, .idbomba, .producto, .cantidad, .total))
            Return New RegistrarVentaResponse(True, r.Folio, r.Texto, "Venta registrada")
        End With
    End Function

    Public Function RegistrarVentaCampoExtra(request As RegistrarVentaCampoExtraRequest) As RegistrarVentaCampoExtraResponse Implements ContadosServiceSoap.RegistrarVentaCampoExtra
        With request
            Dim r = Guardar(ventas, .fecha, Venta(.numero, .estacion, .fecha, .idbomba, .producto, .cantidad, .total) & ", rfc " & .rfc & ", tarjeta " & .tipotarjeta)
            Return New RegistrarVentaCampoExtraResponse(True, r.Folio, r.Texto, "Venta registrada")
        End With
    End Function

    Public Function RegistrarVentaCampoExtrayPromocion(request As RegistrarVentaCampoExtrayPromocionRequest) As RegistrarVentaCampoExtrayPromocionResponse Implements ContadosServiceSoap.RegistrarVentaCampoExtrayPromocion
        With request
            Dim r = Guardar(ventas, .fecha, Venta(.numero, .estacion, .fecha, .idbomba, .producto, .cantidad, .total) & ", rfc " & .rfc & ", tarjeta " & .tipotarjeta & ", promocion " & .promocion & ", uccv " & .ventauccv)
            Return New RegistrarVentaCampoExtrayPromocionResponse(True, r.Folio, r.Texto, "Venta registrada")
        End With
    End Function

    Public Function RegistrarVentaMina(request As RegistrarVentaMinaRequest) As RegistrarVentaMinaResponse Implements ContadosServiceSoap.RegistrarVentaMina
        With request
            Dim r = Guardar(ventasMina, .fecha, "mina: " & Venta(.numero, .estacion, .fecha, .idbomba, .producto, .cantidad, .total))
            Return New RegistrarVentaMinaResponse(True, r.Folio, r.Texto, "Venta de mina registrada")
        End With
    End Function

    Public Function RegistrarEstatusUCCVPs2Activo(request As RegistrarEstatusUCCVPs2ActivoRequest) As RegistrarEstatusUCCVPs2ActivoResponse Implements ContadosServiceSoap.RegistrarEstatusUCCVPs2Activo
        With request
            Dim r = Guardar(mapa, .fecha, "tanque " & .notanque & " de " & .claveProducto & " en la estacion " & .estacion & ": volumen " & .volumen & ", temperatura " & .temperatura)
            Return New RegistrarEstatusUCCVPs2ActivoResponse(True, "Estatus registrado", r.Texto)
        End With
    End Function

    Public Function RegistrarVentaProducto(request As RegistrarVentaProductoRequest) As RegistrarVentaProductoResponse Implements ContadosServiceSoap.RegistrarVentaProducto
        With request
            Dim r = Guardar(mapa, .fecha, "venta de " & .claveProducto & " en la estacion " & .estacion & ": volumen " & .volumen)
            Return New RegistrarVentaProductoResponse(True, "Venta de producto registrada", r.Texto)
        End With
    End Function

    Public Function RegistrarEstatus(request As RegistrarEstatusRequest) As RegistrarEstatusResponse Implements ContadosServiceSoap.RegistrarEstatus
        Dim r = Guardar(mapa, Date.Today, "estatus de la estacion " & request.estacion)
        Return New RegistrarEstatusResponse(True, r.Texto, "Estatus registrado")
    End Function

    Public Function RegistrarTanqueAutoabasto(request As RegistrarTanqueAutoabastoRequest) As RegistrarTanqueAutoabastoResponse Implements ContadosServiceSoap.RegistrarTanqueAutoabasto
        With request
            Dim r = Guardar(mapa, Date.Today, "tanque de autoabasto " & .idtanque & " del cliente " & .idcliente & ": capacidad " & .capacidad & ", lectura ocio " & .lecturaocio & ", litros " & .lecturalitros)
            Return New RegistrarTanqueAutoabastoResponse(True, r.Texto, "Lectura registrada")
        End With
    End Function

    Public Function ConsultarVentas(request As ConsultarVentasRequest) As ConsultarVentasResponse Implements ContadosServiceSoap.ConsultarVentas
        Dim texto = Lineas(ventas.Concat(ventasMina), request.fechainicial, request.fechafinal)
        Return New ConsultarVentasResponse(texto <> "", texto, SinCoincidencias(texto))
    End Function

    Public Function ConsultaMapa(request As ConsultaMapaRequest) As ConsultaMapaResponse Implements ContadosServiceSoap.ConsultaMapa
        Dim texto = Lineas(mapa, request.fecha, request.fecha)
        Return New ConsultaMapaResponse(texto <> "", texto, SinCoincidencias(texto))
    End Function

    Public Function ConsultaCompras(request As ConsultaComprasRequest) As ConsultaComprasResponse Implements ContadosServiceSoap.ConsultaCompras
        Dim texto = Lineas(ordenes, request.fecha, request.fecha)
        Return New ConsultaComprasResponse(texto <> "", texto, SinCoincidencias(texto))
    End Function

    Public Function ConsultaConco(request As ConsultaConcoRequest) As ConsultaConcoResponse Implements ContadosServiceSoap.ConsultaConco
        Dim texto = Lineas(ventas.Concat(ventasMina).Concat(mapa).Concat(ordenes), Date.MinValue, Date.MaxValue)
        Return New ConsultaConcoResponse(texto <> "", texto, SinCoincidencias(texto))
    End Function

    Public Function ConsultaVentasUtil(request As ConsultaVentasUtilRequest) As ConsultaVentasUtilResponse Implements ContadosServiceSoap.ConsultaVentasUtil
        Dim gasolineros = Lineas(ventas, request.fecha, request.fecha)
        Dim industriales = Lineas(ventasMina, request.fecha, request.fecha)
        Return New ConsultaVentasUtilResponse(gasolineros & industriales <> "", gasolineros, industriales, SinCoincidencias(gasolineros & industriales))
    End Function

    Public Function LoginUsuarios(request As LoginUsuariosRequest) As LoginUsuariosResponse Implements ContadosServiceSoap.LoginUsuarios
        Dim clave = ConfigurationManager.AppSettings("usuario:" & request.usuario)
        If clave IsNot Nothing AndAlso clave.Equals(request.password) Then
            Return New LoginUsuariosResponse(True, "Bienvenido " & request.usuario, Nothing)
        End If
        Return New LoginUsuariosResponse(False, Nothing, "Usuario o contrasena incorrectos")
    End Function

    Public Function consultaProveedor(request As consultaProveedorRequest) As consultaProveedorResponse Implements ContadosServiceSoap.consultaProveedor
        Dim nombre = ConfigurationManager.AppSettings("proveedor:" & request.rfc)
        If nombre Is Nothing Then Return New consultaProveedorResponse(False, Nothing, "No hay proveedor con el RFC " & request.rfc)
        Return New consultaProveedorResponse(True, nombre, Nothing)
    End Function

    Public Function consultaOrdenEstatus(request As consultaOrdenEstatusRequest) As consultaOrdenEstatusResponse Implements ContadosServiceSoap.consultaOrdenEstatus
        Dim orden = ordenes.FirstOrDefault(Function(r) r.Folio = request.noOrden)
        If orden Is Nothing Then Return New consultaOrdenEstatusResponse(False, Nothing, "No hay orden de compra " & request.noOrden)
        Return New consultaOrdenEstatusResponse(True, "Registrada: " & orden.Texto, Nothing)
    End Function

    Public Function nuevaOrdenCompra(request As nuevaOrdenCompraRequest) As nuevaOrdenCompraResponse Implements ContadosServiceSoap.nuevaOrdenCompra
        With request
            Dim r = Guardar(ordenes, Date.Today, "orden de compra de la sucursal " & .sucursal & " al proveedor " & .rfcproveedor & " por " & .usuarioRegistro & ": moneda " & .tipoMoneda & ", subtotal " & .subtotal & ", descuento " & .descuento & ", ieps " & .ieps & ", impuesto " & .impuesto & ", total " & .total & ", " & .comentario)
            Return New nuevaOrdenCompraResponse(True, r.Folio, r.Texto, "Orden de compra registrada")
        End With
    End Function
End Class
