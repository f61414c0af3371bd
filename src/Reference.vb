
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://milevex.com/")>  _
Partial Public Class AuthenticationHeader
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVenta", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaRequest
    
    ''' <summary>
    ''' The header is stored by reference, so one AuthenticationHeader instance can be assigned to
    ''' many requests. Changing that instance after assignment changes what each of those requests
    ''' carries when it is later sent.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' numero is a String here, while RegistrarVentaMinaRequest declares the same element as
    ''' Integer. A value such as 00123 therefore keeps its leading zeros in this request but becomes
    ''' 123 in that one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public numero As String
    
    ''' <summary>
    ''' estacion is an Integer, so any value from -2147483648 to 2147483647 is accepted. Zero and
    ''' negative values pass through, because this type checks none of them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public estacion As Integer
    
    ''' <summary>
    ''' fecha holds a time of day as well as a date. 2 March at 14:30 and 2 March at midnight are
    ''' different values, and nothing in this type truncates one to the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public fecha As Date
    
    ''' <summary>
    ''' idbomba and idproducto are adjacent Integer fields, so a positional constructor call can
    ''' swap them without a compile error. RegistrarVentaMinaRequest declares the same element names
    ''' as Byte and Short, so a value that is valid here, such as 300 for idbomba, does not fit
    ''' there.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public idbomba As Integer
    
    ''' <summary>
    ''' idproducto and producto sit side by side with different types. Nothing in this type ties the
    ''' number to the String, so the two can disagree and still be sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public idproducto As Integer
    
    ''' <summary>
    ''' A Nothing string and an empty string are different values for producto. This type passes
    ''' either one through and does not turn one into the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=5)>  _
    Public producto As String
    
    ''' <summary>
    ''' precio is a Single, so 0.1 is held as the nearest binary value, about 0.100000001. Any
    ''' arithmetic done on these fields before sending carries that error forward.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=6)>  _
    Public precio As Single
    
    ''' <summary>
    ''' precio and preciopublico are both Single and are neighbours in body Order and in the
    ''' constructor. Passing them in the wrong positions still compiles, and each value then goes
    ''' out under the other's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=7)>  _
    Public preciopublico As Single
    
    ''' <summary>
    ''' A Single holds whole numbers exactly only up to 16777216. A cantidad of 16777217 is stored
    ''' as 16777216.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=8)>  _
    Public cantidad As Single
    
    ''' <summary>
    ''' importe, iva and total are independent fields. This type does not compute total from importe
    ''' and iva, or check that they agree, so importe 100 and iva 16 can go out with any total at
    ''' all.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=9)>  _
    Public importe As Single
    
    ''' <summary>
    ''' iva takes any Single that is assigned to it, including zero and negative values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=10)>  _
    Public iva As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=11)>  _
    Public total As Single
    
    ''' <summary>
    ''' tipo closes this body at Order 12. The CampoExtra requests keep Orders 0 to 12 identical to
    ''' this type and add their own members after it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=12)>  _
    Public tipo As String
    
    ''' <summary>
    ''' Once a constructor with parameters is declared, Visual Basic no longer supplies a default
    ''' one. This explicit empty constructor is what allows New RegistrarVentaRequest() and object
    ''' initializers. It leaves the strings Nothing, the numbers 0 and fecha at Date.MinValue.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header and then all thirteen body values in body Order, fourteen parameters in
    ''' all. The six Single parameters from precio to total run back to back, so only their
    ''' positions keep them apart.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal numero As String, ByVal estacion As Integer, ByVal fecha As Date, ByVal idbomba As Integer, ByVal idproducto As Integer, ByVal producto As String, ByVal precio As Single, ByVal preciopublico As Single, ByVal cantidad As Single, ByVal importe As Single, ByVal iva As Single, ByVal total As Single, ByVal tipo As String)
        MyBase.New
        ' Every assignment is qualified with Me because each parameter has the same name as its
        ' field. Without Me, numero = numero would assign the parameter to itself and leave the
        ' field unset.
        Me.AuthenticationHeader = AuthenticationHeader
        Me.numero = numero
        Me.estacion = estacion
        Me.fecha = fecha
        Me.idbomba = idbomba
        Me.idproducto = idproducto
        Me.producto = producto
        Me.precio = precio
        Me.preciopublico = preciopublico
        Me.cantidad = cantidad
        Me.importe = importe
        Me.iva = iva
        Me.total = total
        Me.tipo = tipo
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaResponse
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so False here does not by itself show whether the reply set
    ''' this value. The three strings that follow are the only other data in the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarVentaResult As Boolean
    
    ''' <summary>
    ''' venta sits at Order 1, between the Boolean and respuesta. The CampoExtra and
    ''' CampoExtrayPromocion replies use the same four-member layout, so venta, respuesta and
    ''' mensaje can be read from any of them by the same names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public venta As String
    
    ''' <summary>
    ''' In this reply respuesta comes before mensaje. In RegistrarEstatusUCCVPs2ActivoResponse and
    ''' RegistrarVentaProductoResponse the two swap places.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public mensaje As String
    
    ''' <summary>
    ''' Leaves RegistrarVentaResult False and the three strings Nothing. Code that builds a reply by
    ''' hand must set every member itself.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters run in body Order. The three String parameters are adjacent, so swapping venta,
    ''' respuesta or mensaje at a call site compiles without any warning.
    ''' </summary>
    Public Sub New(ByVal RegistrarVentaResult As Boolean, ByVal venta As String, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.RegistrarVentaResult = RegistrarVentaResult
        Me.venta = venta
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaCampoExtra", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaCampoExtraRequest
    
    ''' <summary>
    ''' The header has the same type as in RegistrarVentaRequest, so a header object built once can
    ''' be assigned to requests of either operation.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' Orders 0 through 12 repeat RegistrarVentaRequest member for member, with the same names and
    ''' types. A caller can copy those thirteen fields across without any conversion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public numero As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public estacion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public fecha As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public idbomba As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public idproducto As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=5)>  _
    Public producto As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=6)>  _
    Public precio As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=7)>  _
    Public preciopublico As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=8)>  _
    Public cantidad As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=9)>  _
    Public importe As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=10)>  _
    Public iva As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=11)>  _
    Public total As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=12)>  _
    Public tipo As String
    
    ''' <summary>
    ''' rfc is new at Order 13 and comes after tipo. Because the earlier Orders are unchanged, the
    ''' first thirteen elements keep the same sequence as in RegistrarVentaRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=13)>  _
    Public rfc As String
    
    ''' <summary>
    ''' tipotarjeta follows rfc and is also a String, so the last two constructor arguments can be
    ''' swapped without a compile error.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=14)>  _
    Public tipotarjeta As String
    
    ''' <summary>
    ''' This constructor is needed next to the parameterized one, for the same reason as in
    ''' RegistrarVentaRequest. rfc and tipotarjeta start as Nothing, like the other strings.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes sixteen parameters. The first fourteen match RegistrarVentaRequest's constructor
    ''' position for position, and rfc and tipotarjeta follow them. An existing call can therefore
    ''' be moved to this type by appending two arguments.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal numero As String, ByVal estacion As Integer, ByVal fecha As Date, ByVal idbomba As Integer, ByVal idproducto As Integer, ByVal producto As String, ByVal precio As Single, ByVal preciopublico As Single, ByVal cantidad As Single, ByVal importe As Single, ByVal iva As Single, ByVal total As Single, ByVal tipo As String, ByVal rfc As String, ByVal tipotarjeta As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.numero = numero
        Me.estacion = estacion
        Me.fecha = fecha
        Me.idbomba = idbomba
        Me.idproducto = idproducto
        Me.producto = producto
        Me.precio = precio
        Me.preciopublico = preciopublico
        Me.cantidad = cantidad
        Me.importe = importe
        Me.iva = iva
        Me.total = total
        Me.tipo = tipo
        Me.rfc = rfc
        Me.tipotarjeta = tipotarjeta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaCampoExtraResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaCampoExtraResponse
    
    ''' <summary>
    ''' The Boolean element takes the operation's name, RegistrarVentaCampoExtraResult. This reply
    ''' therefore cannot be read through RegistrarVentaResponse, even though venta, respuesta and
    ''' mensaje match it at Orders 1 to 3.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarVentaCampoExtraResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public venta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public mensaje As String
    
    ''' <summary>
    ''' Leaves the Boolean False and all three strings Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes its arguments in the same order as RegistrarVentaResponse's constructor. Only the name
    ''' of the first parameter differs.
    ''' </summary>
    Public Sub New(ByVal RegistrarVentaCampoExtraResult As Boolean, ByVal venta As String, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.RegistrarVentaCampoExtraResult = RegistrarVentaCampoExtraResult
        Me.venta = venta
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaCampoExtrayPromocion", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaCampoExtrayPromocionRequest
    
    ''' <summary>
    ''' The header is not part of body Order, so appending promocion and ventauccv below does not
    ''' change where it is carried.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' Orders 0 to 14 match RegistrarVentaCampoExtraRequest member for member. Orders 0 to 12 also
    ''' match RegistrarVentaRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public numero As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public estacion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public fecha As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public idbomba As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public idproducto As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=5)>  _
    Public producto As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=6)>  _
    Public precio As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=7)>  _
    Public preciopublico As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=8)>  _
    Public cantidad As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=9)>  _
    Public importe As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=10)>  _
    Public iva As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=11)>  _
    Public total As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=12)>  _
    Public tipo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=13)>  _
    Public rfc As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=14)>  _
    Public tipotarjeta As String
    
    ''' <summary>
    ''' promocion extends the CampoExtra body at Order 15. It is a String, so numeric data meant for
    ''' it has to be formatted by the caller first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=15)>  _
    Public promocion As String
    
    ''' <summary>
    ''' ventauccv is the last body member. It and promocion are both Strings and are the final two
    ''' constructor parameters, so swapping them compiles.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=16)>  _
    Public ventauccv As String
    
    ''' <summary>
    ''' Leaves the seven String fields Nothing, the three Integer fields 0, the six Single fields 0
    ''' and fecha at Date.MinValue.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes eighteen parameters. The sixteen of RegistrarVentaCampoExtraRequest keep their places,
    ''' and promocion and ventauccv follow them.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal numero As String, ByVal estacion As Integer, ByVal fecha As Date, ByVal idbomba As Integer, ByVal idproducto As Integer, ByVal producto As String, ByVal precio As Single, ByVal preciopublico As Single, ByVal cantidad As Single, ByVal importe As Single, ByVal iva As Single, ByVal total As Single, ByVal tipo As String, ByVal rfc As String, ByVal tipotarjeta As String, ByVal promocion As String, ByVal ventauccv As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.numero = numero
        Me.estacion = estacion
        Me.fecha = fecha
        Me.idbomba = idbomba
        Me.idproducto = idproducto
        Me.producto = producto
        Me.precio = precio
        Me.preciopublico = preciopublico
        Me.cantidad = cantidad
        Me.importe = importe
        Me.iva = iva
        Me.total = total
        Me.tipo = tipo
        Me.rfc = rfc
        Me.tipotarjeta = tipotarjeta
        Me.promocion = promocion
        Me.ventauccv = ventauccv
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaCampoExtrayPromocionResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaCampoExtrayPromocionResponse
    
    ''' <summary>
    ''' The element name RegistrarVentaCampoExtrayPromocionResult contains a lowercase y, and that
    ''' spelling has to stay as it is for the reply to be matched.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarVentaCampoExtrayPromocionResult As Boolean
    
    ''' <summary>
    ''' venta at Order 1 keeps the four-member layout that this reply shares with the other
    ''' RegistrarVenta replies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public venta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public mensaje As String
    
    ''' <summary>
    ''' Leaves the Boolean False and venta, respuesta and mensaje Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body Order. The three adjacent Strings are told apart only by their
    ''' position.
    ''' </summary>
    Public Sub New(ByVal RegistrarVentaCampoExtrayPromocionResult As Boolean, ByVal venta As String, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.RegistrarVentaCampoExtrayPromocionResult = RegistrarVentaCampoExtrayPromocionResult
        Me.venta = venta
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarEstatusUCCVPs2Activo", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarEstatusUCCVPs2ActivoRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' notanque is a String rather than a number, so a value such as T01 or 007 reaches the service
    ''' exactly as typed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public notanque As String
    
    ''' <summary>
    ''' claveProducto is a String, while the RegistrarVenta requests carry an Integer idproducto.
    ''' The two are separate fields, and this type converts neither into the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public claveProducto As String
    
    ''' <summary>
    ''' estacion is at Order 2 here, after the two String members. In RegistrarVentaProductoRequest
    ''' the same field is at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public estacion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public fecha As Date
    
    ''' <summary>
    ''' volumen and temperatura are adjacent Singles. Swapping them in the constructor compiles, so
    ''' a volumen of 15000 and a temperatura of 20 would arrive reversed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public volumen As Single
    
    ''' <summary>
    ''' temperatura accepts any Single, negative values included. This type enforces no unit or
    ''' range.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=5)>  _
    Public temperatura As Single
    
    ''' <summary>
    ''' Leaves both strings Nothing, estacion 0, fecha at Date.MinValue and both Singles 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes seven parameters: the header, then the six body values in Order.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal notanque As String, ByVal claveProducto As String, ByVal estacion As Integer, ByVal fecha As Date, ByVal volumen As Single, ByVal temperatura As Single)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.notanque = notanque
        Me.claveProducto = claveProducto
        Me.estacion = estacion
        Me.fecha = fecha
        Me.volumen = volumen
        Me.temperatura = temperatura
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarEstatusUCCVPs2ActivoResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarEstatusUCCVPs2ActivoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarEstatusUCCVPs2ActivoResult As Boolean
    
    ''' <summary>
    ''' Here mensaje comes before respuesta, the reverse of RegistrarEstatusResponse and the
    ''' RegistrarVenta replies. Reading the fields by name is unaffected, but the constructor takes
    ''' mensaje second and respuesta third.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public mensaje As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both String parameters follow body Order, so the second one is mensaje and the third is
    ''' respuesta. Passing them in the order that RegistrarEstatusResponse's constructor uses swaps
    ''' the two fields with no compile error.
    ''' </summary>
    Public Sub New(ByVal RegistrarEstatusUCCVPs2ActivoResult As Boolean, ByVal mensaje As String, ByVal respuesta As String)
        MyBase.New
        Me.RegistrarEstatusUCCVPs2ActivoResult = RegistrarEstatusUCCVPs2ActivoResult
        Me.mensaje = mensaje
        Me.respuesta = respuesta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaProducto", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaProductoRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' This body is RegistrarEstatusUCCVPs2ActivoRequest without notanque and temperatura.
    ''' claveProducto, estacion, fecha and volumen keep their types, and each Order is one lower.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public claveProducto As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public estacion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public fecha As Date
    
    ''' <summary>
    ''' volumen is a Single, so values above 16777216 lose their fraction. For example, 12345678.9
    ''' is stored as 12345679.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public volumen As Single
    
    ''' <summary>
    ''' Leaves claveProducto Nothing, estacion 0, fecha at Date.MinValue and volumen 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes five parameters: the header, then claveProducto, estacion, fecha and volumen in body
    ''' Order.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal claveProducto As String, ByVal estacion As Integer, ByVal fecha As Date, ByVal volumen As Single)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.claveProducto = claveProducto
        Me.estacion = estacion
        Me.fecha = fecha
        Me.volumen = volumen
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaProductoResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaProductoResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarVentaProductoResult As Boolean
    
    ''' <summary>
    ''' As in RegistrarEstatusUCCVPs2ActivoResponse, mensaje is at Order 1 and respuesta at Order 2.
    ''' This is the opposite of RegistrarEstatusResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public mensaje As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The second argument becomes mensaje and the third becomes respuesta. Both are Strings, so
    ''' reversing them still compiles.
    ''' </summary>
    Public Sub New(ByVal RegistrarVentaProductoResult As Boolean, ByVal mensaje As String, ByVal respuesta As String)
        MyBase.New
        Me.RegistrarVentaProductoResult = RegistrarVentaProductoResult
        Me.mensaje = mensaje
        Me.respuesta = respuesta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarEstatus", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarEstatusRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' estacion is the whole body. A request built with the parameterless constructor and never
    ''' assigned carries estacion 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public estacion As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal estacion As Integer)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.estacion = estacion
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarEstatusResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarEstatusResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarEstatusResult As Boolean
    
    ''' <summary>
    ''' Here respuesta comes before mensaje, unlike RegistrarEstatusUCCVPs2ActivoResponse and
    ''' RegistrarVentaProductoResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The second argument becomes respuesta and the third becomes mensaje. That is the reverse of
    ''' the constructors of the two replies where mensaje comes first.
    ''' </summary>
    Public Sub New(ByVal RegistrarEstatusResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.RegistrarEstatusResult = RegistrarEstatusResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarTanqueAutoabasto", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarTanqueAutoabastoRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' idcliente, idtanque, capacidad and lecturaocio are four consecutive Integer fields. Any two
    ''' of them can be swapped in the constructor without a compile error.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public idcliente As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public idtanque As Integer
    
    ''' <summary>
    ''' capacidad holds only whole numbers. A value of 10000.5 converted with CInt becomes 10000,
    ''' because CInt rounds halves to the even neighbour.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public capacidad As Integer
    
    ''' <summary>
    ''' lecturaocio is an Integer and lecturalitros is a Decimal. This type keeps them as separate
    ''' values and does not relate one to the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public lecturaocio As Integer
    
    ''' <summary>
    ''' A Decimal stores 1234.567 exactly in base 10. That differs from the Single volumen fields of
    ''' the UCCV and Producto requests, which keep only the nearest binary value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public lecturalitros As Decimal
    
    ''' <summary>
    ''' Leaves the four Integer fields 0 and lecturalitros at 0D.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes six parameters: the header, then the five body values in Order. Only the last one is a
    ''' Decimal.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal idcliente As Integer, ByVal idtanque As Integer, ByVal capacidad As Integer, ByVal lecturaocio As Integer, ByVal lecturalitros As Decimal)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.idcliente = idcliente
        Me.idtanque = idtanque
        Me.capacidad = capacidad
        Me.lecturaocio = lecturaocio
        Me.lecturalitros = lecturalitros
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarTanqueAutoabastoResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarTanqueAutoabastoResponse
    
    ''' <summary>
    ''' Regenerating these Partial types from the service description replaces this file, so
    ''' additions belong in a separate Partial declaration. The wrapper element is named by
    ''' WrapperName. Body members are read in Order sequence. Each field name is also its XML
    ''' element name, so renaming, reordering or re-casing a member changes what the other side
    ''' matches.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarTanqueAutoabastoResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    ''' <summary>
    ''' The parameterless constructor leaves the Boolean False and both strings Nothing until
    ''' they are assigned. Because of DebuggerStepThrough, stepping into any constructor here
    ''' skips it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each argument is copied straight into the field of the same name, in body Order. No
    ''' value is checked or converted on the way.
    ''' </summary>
    Public Sub New(ByVal RegistrarTanqueAutoabastoResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        ' RegistrarTanqueAutoabastoResult needs the Me prefix as well, because inside this
        ' constructor the parameter of that name hides the field.
        Me.RegistrarTanqueAutoabastoResult = RegistrarTanqueAutoabastoResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaMina", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaMinaRequest
    
    ''' <summary>
    ''' AuthenticationHeader is sent as a SOAP header, not in the body, so it has no Order and
    ''' sits outside the wrapper element. Every request type in this file carries it the same
    ''' way.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' numero is an Integer here, not a String as in the other RegistrarVenta requests. It cannot
    ''' carry letters, and any leading zeros are gone before it is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public numero As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public estacion As Integer
    
    ''' <summary>
    ''' fecha is a Date value and cannot be Nothing. If it is left unset it goes out as
    ''' Date.MinValue rather than being omitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public fecha As Date
    
    ''' <summary>
    ''' idbomba is a Byte, so only 0 through 255 fit. Converting 256 with CByte throws
    ''' OverflowException before the request is ever built.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public idbomba As Byte
    
    ''' <summary>
    ''' idproducto is a Short, so it holds -32768 through 32767. A product id of 40000 from an
    ''' Integer source overflows on conversion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public idproducto As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=5)>  _
    Public producto As String
    
    ''' <summary>
    ''' precio through total are Single, with about seven significant digits. A value such as
    ''' 12345.678 goes out as the nearest Single, not as that exact decimal, unlike the Decimal
    ''' amounts of nuevaOrdenCompraRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=6)>  _
    Public precio As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=7)>  _
    Public preciopublico As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=8)>  _
    Public cantidad As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=9)>  _
    Public importe As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=10)>  _
    Public iva As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=11)>  _
    Public total As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=12)>  _
    Public tipo As String
    
    ''' <summary>
    ''' Leaves idbomba and idproducto 0 like the other numeric fields. 0 fits both Byte and Short.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The fourteen parameters follow the header and then the body Order. Passing them
    ''' positionally depends on that order staying fixed.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal numero As Integer, ByVal estacion As Integer, ByVal fecha As Date, ByVal idbomba As Byte, ByVal idproducto As Short, ByVal producto As String, ByVal precio As Single, ByVal preciopublico As Single, ByVal cantidad As Single, ByVal importe As Single, ByVal iva As Single, ByVal total As Single, ByVal tipo As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.numero = numero
        Me.estacion = estacion
        Me.fecha = fecha
        Me.idbomba = idbomba
        Me.idproducto = idproducto
        Me.producto = producto
        Me.precio = precio
        Me.preciopublico = preciopublico
        Me.cantidad = cantidad
        Me.importe = importe
        Me.iva = iva
        Me.total = total
        Me.tipo = tipo
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegistrarVentaMinaResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class RegistrarVentaMinaResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. Here venta sits at Order 1 ahead of
    ''' respuesta and mensaje, so this reply has a different layout from the three-member
    ''' responses, and code that reads them alike by position gets the wrong field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public RegistrarVentaMinaResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public venta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public mensaje As String
    
    ''' <summary>
    ''' Leaves RegistrarVentaMinaResult False and the three strings Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Has the same shape as RegistrarVentaResponse's constructor, with the three adjacent Strings
    ''' told apart only by position.
    ''' </summary>
    Public Sub New(ByVal RegistrarVentaMinaResult As Boolean, ByVal venta As String, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.RegistrarVentaMinaResult = RegistrarVentaMinaResult
        Me.venta = venta
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultarVentas", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultarVentasRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' Both bounds are Date values and are sent as they stand. This type neither checks that
    ''' fechainicial precedes fechafinal nor strips the time of day from either.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public fechainicial As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public fechafinal As Date
    
    ''' <summary>
    ''' empresa is the only String in the body. Nothing or an empty string passes through unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public empresa As String
    
    ''' <summary>
    ''' Leaves both dates at Date.MinValue. A range from Date.MinValue to Date.MinValue is then what
    ''' goes out if neither bound is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The two Date parameters are adjacent, so reversing fechainicial and fechafinal at a call
    ''' site compiles.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal fechainicial As Date, ByVal fechafinal As Date, ByVal empresa As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.fechainicial = fechainicial
        Me.fechafinal = fechafinal
        Me.empresa = empresa
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultarVentasResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultarVentasResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public ConsultarVentasResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The second argument becomes respuesta and the third becomes mensaje, as body Order requires.
    ''' </summary>
    Public Sub New(ByVal ConsultarVentasResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.ConsultarVentasResult = ConsultarVentasResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaMapa", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaMapaRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' This body has the same members as ConsultaComprasRequest and ConsultaVentasUtilRequest,
    ''' but each has its own wrapper element. The types are therefore not interchangeable even
    ''' though their fields line up.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public fecha As Date
    
    ''' <summary>
    ''' usuarioconsulta is carried in the body, separately from anything the AuthenticationHeader
    ''' holds in the header.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public usuarioconsulta As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes three parameters: the header, then fecha and usuarioconsulta in body Order.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal fecha As Date, ByVal usuarioconsulta As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.fecha = fecha
        Me.usuarioconsulta = usuarioconsulta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaMapaResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaMapaResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public ConsultaMapaResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConsultaMapaResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.ConsultaMapaResult = ConsultaMapaResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaCompras", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaComprasRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public fecha As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public usuarioconsulta As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The shape is identical to ConsultaMapaRequest's constructor. The class chosen, not the
    ''' arguments, decides which wrapper element is sent.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal fecha As Date, ByVal usuarioconsulta As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.fecha = fecha
        Me.usuarioconsulta = usuarioconsulta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaComprasResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaComprasResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public ConsultaComprasResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConsultaComprasResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.ConsultaComprasResult = ConsultaComprasResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaConco", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaConcoRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' The body carries only the querying user. Unlike the map, purchase and profit queries, it
    ''' has no date.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public usuarioconsulta As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes two parameters: the header and usuarioconsulta.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal usuarioconsulta As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.usuarioconsulta = usuarioconsulta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaConcoResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaConcoResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public ConsultaConcoResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ConsultaConcoResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.ConsultaConcoResult = ConsultaConcoResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaVentasUtil", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaVentasUtilRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' This has the same members as the map and purchase queries but its own wrapper element.
    ''' The reply splits its result into two strings instead of one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public fecha As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public usuarioconsulta As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The shape is identical to the constructors of the map and purchase requests. Only the
    ''' wrapper element differs.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal fecha As Date, ByVal usuarioconsulta As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.fecha = fecha
        Me.usuarioconsulta = usuarioconsulta
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaVentasUtilResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class ConsultaVentasUtilResponse
    
    ''' <summary>
    ''' The Boolean keeps Order 0 as in every reply here, so only Orders 1 and 2 differ from the
    ''' three-member layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public ConsultaVentasUtilResult As Boolean
    
    ''' <summary>
    ''' This reply has two result strings in place of the single respuesta. Their mixed
    ''' capitals, respuestaGasolineros against respuestaindustriales, must stay as they are,
    ''' because XML element names are case-sensitive and a re-cased name no longer matches.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuestaGasolineros As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuestaindustriales As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body Order. respuestaGasolineros and respuestaindustriales are adjacent
    ''' Strings and can be swapped without a compile error.
    ''' </summary>
    Public Sub New(ByVal ConsultaVentasUtilResult As Boolean, ByVal respuestaGasolineros As String, ByVal respuestaindustriales As String, ByVal mensaje As String)
        MyBase.New
        Me.ConsultaVentasUtilResult = ConsultaVentasUtilResult
        Me.respuestaGasolineros = respuestaGasolineros
        Me.respuestaindustriales = respuestaindustriales
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LoginUsuarios", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class LoginUsuariosRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' usuario and password travel as plain body strings, and this type adds no protection of
    ''' its own. How they are guarded on the wire depends only on the binding's transport or
    ''' message security.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public usuario As String
    
    ''' <summary>
    ''' password follows usuario as another String. The constructor takes them in that order and
    ''' cannot tell them apart by type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public password As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes three parameters: the header, usuario and password, in body Order.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal usuario As String, ByVal password As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.usuario = usuario
        Me.password = password
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LoginUsuariosResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class LoginUsuariosResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public LoginUsuariosResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LoginUsuariosResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.LoginUsuariosResult = LoginUsuariosResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProveedor", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class consultaProveedorRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' The class and wrapper names start with a lowercase letter to match the service's element
    ''' names exactly. Capitalising them would change the wrapper element and break the match.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public rfc As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes two parameters: the header and rfc.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal rfc As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.rfc = rfc
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProveedorResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class consultaProveedorResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public consultaProveedorResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal consultaProveedorResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.consultaProveedorResult = consultaProveedorResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="consultaOrdenEstatus", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class consultaOrdenEstatusRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' noOrden is a String, so leading zeros or letters in an order number reach the service
    ''' unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public noOrden As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes two parameters: the header and noOrden.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal noOrden As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.noOrden = noOrden
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="consultaOrdenEstatusResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class consultaOrdenEstatusResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. respuesta and mensaje follow it in body
    ''' Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public consultaOrdenEstatusResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal consultaOrdenEstatusResult As Boolean, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.consultaOrdenEstatusResult = consultaOrdenEstatusResult
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="nuevaOrdenCompra", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class nuevaOrdenCompraRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://milevex.com/")>  _
    Public AuthenticationHeader As AuthenticationHeader
    
    ''' <summary>
    ''' sucursal and tipoMoneda are Integer codes that this type passes through without
    ''' checking.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public sucursal As Integer
    
    ''' <summary>
    ''' rfcproveedor and usuarioRegistro are adjacent Strings, so swapping them in the constructor
    ''' compiles and sends each value under the other's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public rfcproveedor As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public usuarioRegistro As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public tipoMoneda As Integer
    
    ''' <summary>
    ''' The amounts are Decimal and keep exact base-10 values, so 0.1 + 0.2 gives exactly 0.3.
    ''' This type does not check that total agrees with subtotal, descuento, ieps and impuesto;
    ''' it sends whatever was assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=4)>  _
    Public subtotal As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=5)>  _
    Public descuento As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=6)>  _
    Public ieps As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=7)>  _
    Public impuesto As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=8)>  _
    Public total As Decimal
    
    ''' <summary>
    ''' comentario is the last body member. This type places no limit on its length and does not
    ''' turn Nothing into an empty string.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=9)>  _
    Public comentario As String
    
    ''' <summary>
    ''' Leaves the five Decimal amounts at 0D, sucursal and tipoMoneda at 0, and the three Strings
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the header and then the body Order. Seven of the ten body values share
    ''' a type with a neighbour, such as the five Decimal amounts, so swapping two of them still
    ''' compiles and the service receives the amounts under the wrong names.
    ''' </summary>
    Public Sub New(ByVal AuthenticationHeader As AuthenticationHeader, ByVal sucursal As Integer, ByVal rfcproveedor As String, ByVal usuarioRegistro As String, ByVal tipoMoneda As Integer, ByVal subtotal As Decimal, ByVal descuento As Decimal, ByVal ieps As Decimal, ByVal impuesto As Decimal, ByVal total As Decimal, ByVal comentario As String)
        MyBase.New
        Me.AuthenticationHeader = AuthenticationHeader
        Me.sucursal = sucursal
        Me.rfcproveedor = rfcproveedor
        Me.usuarioRegistro = usuarioRegistro
        Me.tipoMoneda = tipoMoneda
        Me.subtotal = subtotal
        Me.descuento = descuento
        Me.ieps = ieps
        Me.impuesto = impuesto
        Me.total = total
        Me.comentario = comentario
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="nuevaOrdenCompraResponse", WrapperNamespace:="http://milevex.com/", IsWrapped:=true)>  _
Partial Public Class nuevaOrdenCompraResponse
    
    ''' <summary>
    ''' Order 0 is the operation's Boolean return value. The strings that follow are the extra
    ''' values the operation hands back.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=0)>  _
    Public nuevaOrdenCompraResult As Boolean
    
    ''' <summary>
    ''' Order 1 places the new order's id ahead of respuesta and mensaje. Like venta in
    ''' RegistrarVentaMinaResponse, this breaks the usual three-member layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=1)>  _
    Public idordencompra As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=2)>  _
    Public respuesta As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://milevex.com/", Order:=3)>  _
    Public mensaje As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body Order, so idordencompra comes second, ahead of respuesta and mensaje.
    ''' All three are Strings and are told apart only by position.
    ''' </summary>
    Public Sub New(ByVal nuevaOrdenCompraResult As Boolean, ByVal idordencompra As String, ByVal respuesta As String, ByVal mensaje As String)
        MyBase.New
        Me.nuevaOrdenCompraResult = nuevaOrdenCompraResult
        Me.idordencompra = idordencompra
        Me.respuesta = respuesta
        Me.mensaje = mensaje
    End Sub
End Class
