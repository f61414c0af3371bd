''' <summary>
''' Signs in with fixed credentials, registers one sale dated today and then queries today's sales,
''' passing the same empty AuthenticationHeader each time. It prints each call's Boolean result
''' beside the strings that call filled in, and closes the client only after all three calls.
''' </summary>
Module Program
    Sub Main()
        Dim cliente As New ContadosServiceSoapClient()
        Dim encabezado As New AuthenticationHeader()
        Dim venta As String = Nothing, respuesta As String = Nothing, mensaje As String = Nothing

        Dim ok = cliente.LoginUsuarios(encabezado, "admin", "admin123", respuesta, mensaje)
        Console.WriteLine("LoginUsuarios: {0} | {1} | {2}", ok, respuesta, mensaje)

        ok = cliente.RegistrarVenta(encabezado, "T-1001", 12, Date.Today, 3, 1, "Magna", 21.5F, 23.99F, 40, 860, 137.6F, 997.6F, "contado", venta, respuesta, mensaje)
        Console.WriteLine("RegistrarVenta: {0} | venta {1} | {2} | {3}", ok, venta, respuesta, mensaje)

        ok = cliente.ConsultarVentas(encabezado, Date.Today, Date.Today, "empresa", respuesta, mensaje)
        Console.WriteLine("ConsultarVentas: {0} | {1} | {2}", ok, respuesta, mensaje)

        cliente.Close()
    End Sub
End Module
