' Client side of a SOAP CURP lookup service built on WCF. CurpRes holds the reply fields of the
' Curp operation and raises PropertyChanged after each assignment so that bound views refresh.
' ValidateMexicoPortTypeClient offers four operations, each in three forms. A plain method wraps
' the inner payload in a request envelope, calls through the contract interface and returns the
' reply's Return member. The interface method it reaches forwards the envelope to the channel, and
' an Async method forwards an envelope the caller built. The constructor chosen decides the
' endpoint, binding and address.
Imports System.ComponentModel
Imports System.ServiceModel


Namespace wsCURP
    
    ''' <summary>
    ''' Serialized in the urn:ValidateMexico SOAP namespace. Each public property maps to a private
    ''' backing field, and no property validates or converts its value, so all text, dates included,
    ''' arrives exactly as the service sent it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")>  _
    Public Class CurpRes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs Response; like every field here it is Nothing until the deserializer or a caller
        ''' sets it, so readers must allow for missing values.
        ''' </summary>
        Private responseField As String
        
        Private curpField As String
        
        ''' <summary>
        ''' A nested object rather than a string; it stays Nothing when the reply carries no such
        ''' element, so dereferencing it needs a check.
        ''' </summary>
        Private datosSeguroSocialField As ArregloDatosSeguroSocial
        
        Private datosFiscalesField As ArregloDatosFiscales
        
        Private paternoField As String
        
        Private maternoField As String
        
        Private nombreField As String
        
        Private sexoField As String
        
        ''' <summary>
        ''' Kept as text, not Date, so any parsing and its culture rules fall to the caller.
        ''' </summary>
        Private fechaNacimientoField As String
        
        Private nacionalidadField As String
        
        Private docProbatorioField As String
        
        ''' <summary>
        ''' The year is held as a string, so no numeric range is enforced.
        ''' </summary>
        Private anioRegField As String
        
        Private fojaField As String
        
        Private tomoField As String
        
        Private libroField As String
        
        Private numActaField As String
        
        Private numEntidadRegField As String
        
        Private cRIPField As String
        
        Private cveMunicipioRegField As String
        
        Private numRegExtranjerosField As String
        
        Private folioCartaField As String
        
        Private cveEntidadEmisoraField As String
        
        ''' <summary>
        ''' Stored as raw text; no set of allowed status values is enforced here.
        ''' </summary>
        Private statusCurpField As String
        
        '''<remarks/>
        Public Property Response() As String
            Get
                Return Me.responseField
            End Get
            Set
                ' Storing before notifying matters: handlers that read Response back during
                ' PropertyChanged see the new value. The event fires even when the value is
                ' unchanged.
                Me.responseField = value
                Me.RaisePropertyChanged("Response")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
                ' The name passed must match the property exactly; a typo would notify bindings of
                ' a property that does not exist and leave bindings on Curp stale.
                Me.RaisePropertyChanged("Curp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DatosSeguroSocial() As ArregloDatosSeguroSocial
            Get
                Return Me.datosSeguroSocialField
            End Get
            Set
                ' This replaces the whole nested object; changes made inside an existing instance
                ' raise no event from this class.
                Me.datosSeguroSocialField = value
                Me.RaisePropertyChanged("DatosSeguroSocial")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DatosFiscales() As ArregloDatosFiscales
            Get
                Return Me.datosFiscalesField
            End Get
            Set
                Me.datosFiscalesField = value
                Me.RaisePropertyChanged("DatosFiscales")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Paterno() As String
            Get
                Return Me.paternoField
            End Get
            Set
                Me.paternoField = value
                Me.RaisePropertyChanged("Paterno")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Materno() As String
            Get
                Return Me.maternoField
            End Get
            Set
                Me.maternoField = value
                Me.RaisePropertyChanged("Materno")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sexo() As String
            Get
                Return Me.sexoField
            End Get
            Set
                Me.sexoField = value
                Me.RaisePropertyChanged("Sexo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaNacimiento() As String
            Get
                Return Me.fechaNacimientoField
            End Get
            Set
                ' No format check: any string, Nothing included, is accepted and announced.
                Me.fechaNacimientoField = value
                Me.RaisePropertyChanged("FechaNacimiento")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nacionalidad() As String
            Get
                Return Me.nacionalidadField
            End Get
            Set
                Me.nacionalidadField = value
                Me.RaisePropertyChanged("Nacionalidad")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DocProbatorio() As String
            Get
                Return Me.docProbatorioField
            End Get
            Set
                Me.docProbatorioField = value
                Me.RaisePropertyChanged("DocProbatorio")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AnioReg() As String
            Get
                Return Me.anioRegField
            End Get
            Set
                Me.anioRegField = value
                Me.RaisePropertyChanged("AnioReg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Foja() As String
            Get
                Return Me.fojaField
            End Get
            Set
                Me.fojaField = value
                Me.RaisePropertyChanged("Foja")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tomo() As String
            Get
                Return Me.tomoField
            End Get
            Set
                Me.tomoField = value
                Me.RaisePropertyChanged("Tomo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Libro() As String
            Get
                Return Me.libroField
            End Get
            Set
                Me.libroField = value
                Me.RaisePropertyChanged("Libro")
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumActa() As String
            Get
                Return Me.numActaField
            End Get
            Set
                Me.numActaField = value
                Me.RaisePropertyChanged("NumActa")
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumEntidadReg() As String
            Get
                Return Me.numEntidadRegField
            End Get
            Set
                Me.numEntidadRegField = value
                Me.RaisePropertyChanged("NumEntidadReg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CRIP() As String
            Get
                Return Me.cRIPField
            End Get
            Set
                Me.cRIPField = value
                Me.RaisePropertyChanged("CRIP")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CveMunicipioReg() As String
            Get
                Return Me.cveMunicipioRegField
            End Get
            Set
                Me.cveMunicipioRegField = value
                Me.RaisePropertyChanged("CveMunicipioReg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumRegExtranjeros() As String
            Get
                Return Me.numRegExtranjerosField
            End Get
            Set
                Me.numRegExtranjerosField = value
                Me.RaisePropertyChanged("NumRegExtranjeros")
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioCarta() As String
            Get
                Return Me.folioCartaField
            End Get
            Set
                Me.folioCartaField = value
                Me.RaisePropertyChanged("FolioCarta")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CveEntidadEmisora() As String
            Get
                Return Me.cveEntidadEmisoraField
            End Get
            Set
                Me.cveEntidadEmisoraField = value
                Me.RaisePropertyChanged("CveEntidadEmisora")
            End Set
        End Property
        
        '''<remarks/>
        Public Property StatusCurp() As String
            Get
                Return Me.statusCurpField
            End Get
            Set
                Me.statusCurpField = value
                ' The last property, using the same store-then-notify order as every setter above.
                Me.RaisePropertyChanged("StatusCurp")
            End Set
        End Property
        
        ''' <summary>
        ''' One event is shared by all properties; listeners tell them apart by PropertyName in the
        ''' event args.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers RaiseEvent does nothing, so setters behave the same before any
            ' binding attaches; each call builds a fresh args object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ValidateMexicoPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of wsCURP.ValidateMexicoPortType)
        Implements wsCURP.ValidateMexicoPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the single endpoint configured for this contract in the application
            ' configuration; ClientBase throws if there is none or more than one.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks a configured endpoint by name, keeping its binding and address.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviors from the named configured endpoint but sends to the
            ' given address string instead.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the EndpointAddress can also carry identity and
            ' headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration: both binding and address are supplied in code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsCURP_ValidateMexicoPortType_Curp(ByVal request As wsCURP.CurpRequest) As wsCURP.CurpResponse Implements wsCURP.ValidateMexicoPortType.Curp
            ' Reached through the interface, as Curp below does; it passes the envelope unchanged
            ' to the channel proxy that ClientBase maintains.
            Return MyBase.Channel.Curp(request)
        End Function
        
        ''' <summary>
        ''' Trace: a CurpReq payload becomes inValue.Return, the call goes out through the contract,
        ''' and retVal.Return, a CurpRes, comes back. A Nothing payload is wrapped and sent as is.
        ''' </summary>
        Public Function Curp(ByVal [return] As wsCURP.CurpReq) As wsCURP.CurpRes
            Dim inValue As wsCURP.CurpRequest = New wsCURP.CurpRequest()
            inValue.Return = [return]
            ' The cast is needed because the contract method is implemented under a different,
            ' longer name; calling through the interface lands on it.
            Dim retVal As wsCURP.CurpResponse = CType(Me,wsCURP.ValidateMexicoPortType).Curp(inValue)
            ' Only the inner Return is handed back; the envelope is dropped.
            Return retVal.Return
        End Function
        
        '''<remarks/>
        Public Function CurpAsync(ByVal request As wsCURP.CurpRequest) As System.Threading.Tasks.Task(Of wsCURP.CurpResponse) Implements wsCURP.ValidateMexicoPortType.CurpAsync
            ' Unlike Curp, this takes and returns envelopes, so callers build a CurpRequest and
            ' read Return from the completed task themselves.
            Return MyBase.Channel.CurpAsync(request)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsCURP_ValidateMexicoPortType_VariosCurp(ByVal request As wsCURP.VariosCurpRequest) As wsCURP.VariosCurpResponse Implements wsCURP.ValidateMexicoPortType.VariosCurp
            ' Forwards this envelope unchanged to the channel.
            Return MyBase.Channel.VariosCurp(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, cast and unwrap path as Curp, with a DatosEntrada payload in and
        ''' a RespuestaVariosCurps out.
        ''' </summary>
        Public Function VariosCurp(ByVal [return] As wsCURP.DatosEntrada) As wsCURP.RespuestaVariosCurps
            Dim inValue As wsCURP.VariosCurpRequest = New wsCURP.VariosCurpRequest()
            inValue.Return = [return]
            Dim retVal As wsCURP.VariosCurpResponse = CType(Me,wsCURP.ValidateMexicoPortType).VariosCurp(inValue)
            Return retVal.Return
        End Function
        
        '''<remarks/>
        Public Function VariosCurpAsync(ByVal request As wsCURP.VariosCurpRequest) As System.Threading.Tasks.Task(Of wsCURP.VariosCurpResponse) Implements wsCURP.ValidateMexicoPortType.VariosCurpAsync
            ' An envelope-level async call; the caller wraps and unwraps Return.
            Return MyBase.Channel.VariosCurpAsync(request)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsCURP_ValidateMexicoPortType_ConsultaSaldo(ByVal request As wsCURP.ConsultaSaldoRequest) As wsCURP.ConsultaSaldoResponse Implements wsCURP.ValidateMexicoPortType.ConsultaSaldo
            ' Forwards the ConsultaSaldo envelope to the channel proxy untouched.
            Return MyBase.Channel.ConsultaSaldo(request)
        End Function
        
        ''' <summary>
        ''' Wraps the ConsultaSaldoReq payload, routes it through the contract cast to the method
        ''' above, and returns the unwrapped ConsultaSaldoRes.
        ''' </summary>
        Public Function ConsultaSaldo(ByVal [return] As wsCURP.ConsultaSaldoReq) As wsCURP.ConsultaSaldoRes
            Dim inValue As wsCURP.ConsultaSaldoRequest = New wsCURP.ConsultaSaldoRequest()
            inValue.Return = [return]
            Dim retVal As wsCURP.ConsultaSaldoResponse = CType(Me,wsCURP.ValidateMexicoPortType).ConsultaSaldo(inValue)
            Return retVal.Return
        End Function
        
        '''<remarks/>
        Public Function ConsultaSaldoAsync(ByVal request As wsCURP.ConsultaSaldoRequest) As System.Threading.Tasks.Task(Of wsCURP.ConsultaSaldoResponse) Implements wsCURP.ValidateMexicoPortType.ConsultaSaldoAsync
            ' An async counterpart that works on envelopes, like the other Async methods.
            Return MyBase.Channel.ConsultaSaldoAsync(request)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsCURP_ValidateMexicoPortType_ConsultaPeticiones(ByVal request As wsCURP.ConsultaPeticionesRequest) As wsCURP.ConsultaPeticionesResponse Implements wsCURP.ValidateMexicoPortType.ConsultaPeticiones
            ' Passes the ConsultaPeticiones envelope straight to the channel.
            Return MyBase.Channel.ConsultaPeticiones(request)
        End Function
        
        ''' <summary>
        ''' Same pattern: ConsultaPeticionesReq goes in as inValue.Return, and ConsultaPeticionesRes
        ''' comes out from retVal.Return.
        ''' </summary>
        Public Function ConsultaPeticiones(ByVal [return] As wsCURP.ConsultaPeticionesReq) As wsCURP.ConsultaPeticionesRes
            Dim inValue As wsCURP.ConsultaPeticionesRequest = New wsCURP.ConsultaPeticionesRequest()
            inValue.Return = [return]
            ' Any service fault or transport error from the channel propagates out of this call
            ' unhandled.
            Dim retVal As wsCURP.ConsultaPeticionesResponse = CType(Me,wsCURP.ValidateMexicoPortType).ConsultaPeticiones(inValue)
            Return retVal.Return
        End Function
        
        '''<remarks/>
        Public Function ConsultaPeticionesAsync(ByVal request As wsCURP.ConsultaPeticionesRequest) As System.Threading.Tasks.Task(Of wsCURP.ConsultaPeticionesResponse) Implements wsCURP.ValidateMexicoPortType.ConsultaPeticionesAsync
            ' Returns the channel's task directly, so errors surface to whichever caller awaits
            ' it.
            Return MyBase.Channel.ConsultaPeticionesAsync(request)
        End Function
    End Class
End Namespace
