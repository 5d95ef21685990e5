' Defines the data objects exchanged with a SOAP service under the urn:ValidateMexico namespace,
' shaped for XmlSerializer with SOAP encoding. A request is either ConsultaSaldoReq, which holds
' only credentials, or DatosEntrada, which adds an array of CurpEntrada items. A response arrives
' as RespuestaVariosCurps, holding a status text, a message and an array of Curp records, each of
' which may nest an ArregloDatosSeguroSocial and an ArregloDatosFiscales. In every class, each
' setter assigns a private field and then raises PropertyChanged with the property's name. None of
' the classes validates, converts or trims what it holds.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace wsCURP
    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class ConsultaSaldoReq
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Request body with credentials only. The serializer uses each property's own name as its
        ''' element name, so the lowercase user and password are what appear in the message.
        ''' Renaming either property changes what the service receives.
        ''' </summary>
        Private userField As String

        Private passwordField As String

        '''<remarks/>
        Public Property user() As String
            Get
                Return Me.userField
            End Get
            Set(ByVal value As String)
                ' The field is written before the event fires, so a handler that reads user back
                ' already sees the new value. There is no equality check, so assigning the same
                ' string again still raises the event.
                Me.userField = value
                Me.RaisePropertyChanged("user")
            End Set
        End Property

        '''<remarks/>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent.
        ''' RaisePropertyChanged reads that field directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Notifies subscribers that propertyName changed, and does nothing when there are none.
        ''' The name passed must match the property name exactly, because binding code compares
        ''' strings. A misspelled name silently stops updates for that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the check and the call, the local still holds a non-null delegate, so no
            ' NullReferenceException occurs.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously on the calling thread. The sender is this instance
                ' and the event args carry only the name, so handlers must read the new value from
                ' the property itself.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class Curp
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One person record from a response. Every scalar value is held as a string exactly as
        ''' received. Parsing and format checks therefore fall to callers, and an element absent
        ''' from the response leaves its field Nothing.
        ''' </summary>
        Private responseField As String

        Private curp1Field As String

        ''' <summary>
        ''' These nested groups stay Nothing unless the response carries them. Callers must check
        ''' for Nothing before reading Nss or Rfc through a Curp.
        ''' </summary>
        Private datosSeguroSocialField As ArregloDatosSeguroSocial

        Private datosFiscalesField As ArregloDatosFiscales

        Private paternoField As String

        Private maternoField As String

        Private nombreField As String

        Private sexoField As String

        ''' <summary>
        ''' The date is kept as text with no DateTime conversion, so its format is whatever the
        ''' service sends.
        ''' </summary>
        Private fechaNacimientoField As String

        Private nacionalidadField As String

        Private docProbatorioField As String

        ''' <summary>
        ''' Registration details such as AnioReg, Foja, Tomo, Libro and NumActa are also strings, so
        ''' any leading zeros in the received text are kept.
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

        Private statusCurpField As String

        '''<remarks/>
        Public Property Response() As String
            Get
                Return Me.responseField
            End Get
            Set(ByVal value As String)
                Me.responseField = value
                Me.RaisePropertyChanged("Response")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute("Curp")> _
        Public Property Curp1() As String
            Get
                Return Me.curp1Field
            End Get
            Set(ByVal value As String)
                ' The attribute names the SOAP element Curp, while both the property and its
                ' change notification use Curp1. Binding code must listen for Curp1, and renaming
                ' the property does not alter the name on the wire.
                Me.curp1Field = value
                Me.RaisePropertyChanged("Curp1")
            End Set
        End Property

        '''<remarks/>
        Public Property DatosSeguroSocial() As ArregloDatosSeguroSocial
            Get
                Return Me.datosSeguroSocialField
            End Get
            Set(ByVal value As ArregloDatosSeguroSocial)
                ' Replacing the nested object raises DatosSeguroSocial here. Edits to Nss or
                ' Empresas on the existing object raise only that object's own PropertyChanged,
                ' not this one.
                Me.datosSeguroSocialField = value
                Me.RaisePropertyChanged("DatosSeguroSocial")
            End Set
        End Property

        '''<remarks/>
        Public Property DatosFiscales() As ArregloDatosFiscales
            Get
                Return Me.datosFiscalesField
            End Get
            Set(ByVal value As ArregloDatosFiscales)
                ' The same rule applies as for DatosSeguroSocial: changes inside the held
                ' ArregloDatosFiscales are reported by that object, not by this property.
                Me.datosFiscalesField = value
                Me.RaisePropertyChanged("DatosFiscales")
            End Set
        End Property

        '''<remarks/>
        Public Property Paterno() As String
            Get
                Return Me.paternoField
            End Get
            Set(ByVal value As String)
                Me.paternoField = value
                Me.RaisePropertyChanged("Paterno")
            End Set
        End Property

        '''<remarks/>
        Public Property Materno() As String
            Get
                Return Me.maternoField
            End Get
            Set(ByVal value As String)
                Me.maternoField = value
                Me.RaisePropertyChanged("Materno")
            End Set
        End Property

        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set(ByVal value As String)
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property

        '''<remarks/>
        Public Property Sexo() As String
            Get
                Return Me.sexoField
            End Get
            Set(ByVal value As String)
                Me.sexoField = value
                Me.RaisePropertyChanged("Sexo")
            End Set
        End Property

        '''<remarks/>
        Public Property FechaNacimiento() As String
            Get
                Return Me.fechaNacimientoField
            End Get
            Set(ByVal value As String)
                Me.fechaNacimientoField = value
                Me.RaisePropertyChanged("FechaNacimiento")
            End Set
        End Property

        '''<remarks/>
        Public Property Nacionalidad() As String
            Get
                Return Me.nacionalidadField
            End Get
            Set(ByVal value As String)
                Me.nacionalidadField = value
                Me.RaisePropertyChanged("Nacionalidad")
            End Set
        End Property

        '''<remarks/>
        Public Property DocProbatorio() As String
            Get
                Return Me.docProbatorioField
            End Get
            Set(ByVal value As String)
                Me.docProbatorioField = value
                Me.RaisePropertyChanged("DocProbatorio")
            End Set
        End Property

        '''<remarks/>
        Public Property AnioReg() As String
            Get
                Return Me.anioRegField
            End Get
            Set(ByVal value As String)
                Me.anioRegField = value
                Me.RaisePropertyChanged("AnioReg")
            End Set
        End Property

        '''<remarks/>
        Public Property Foja() As String
            Get
                Return Me.fojaField
            End Get
            Set(ByVal value As String)
                Me.fojaField = value
                Me.RaisePropertyChanged("Foja")
            End Set
        End Property

        '''<remarks/>
        Public Property Tomo() As String
            Get
                Return Me.tomoField
            End Get
            Set(ByVal value As String)
                Me.tomoField = value
                Me.RaisePropertyChanged("Tomo")
            End Set
        End Property

        '''<remarks/>
        Public Property Libro() As String
            Get
                Return Me.libroField
            End Get
            Set(ByVal value As String)
                Me.libroField = value
                Me.RaisePropertyChanged("Libro")
            End Set
        End Property

        '''<remarks/>
        Public Property NumActa() As String
            Get
                Return Me.numActaField
            End Get
            Set(ByVal value As String)
                Me.numActaField = value
                Me.RaisePropertyChanged("NumActa")
            End Set
        End Property

        '''<remarks/>
        Public Property NumEntidadReg() As String
            Get
                Return Me.numEntidadRegField
            End Get
            Set(ByVal value As String)
                Me.numEntidadRegField = value
                Me.RaisePropertyChanged("NumEntidadReg")
            End Set
        End Property

        '''<remarks/>
        Public Property CRIP() As String
            Get
                Return Me.cRIPField
            End Get
            Set(ByVal value As String)
                Me.cRIPField = value
                Me.RaisePropertyChanged("CRIP")
            End Set
        End Property

        '''<remarks/>
        Public Property CveMunicipioReg() As String
            Get
                Return Me.cveMunicipioRegField
            End Get
            Set(ByVal value As String)
                Me.cveMunicipioRegField = value
                Me.RaisePropertyChanged("CveMunicipioReg")
            End Set
        End Property

        '''<remarks/>
        Public Property NumRegExtranjeros() As String
            Get
                Return Me.numRegExtranjerosField
            End Get
            Set(ByVal value As String)
                Me.numRegExtranjerosField = value
                Me.RaisePropertyChanged("NumRegExtranjeros")
            End Set
        End Property

        '''<remarks/>
        Public Property FolioCarta() As String
            Get
                Return Me.folioCartaField
            End Get
            Set(ByVal value As String)
                Me.folioCartaField = value
                Me.RaisePropertyChanged("FolioCarta")
            End Set
        End Property

        '''<remarks/>
        Public Property CveEntidadEmisora() As String
            Get
                Return Me.cveEntidadEmisoraField
            End Get
            Set(ByVal value As String)
                Me.cveEntidadEmisoraField = value
                Me.RaisePropertyChanged("CveEntidadEmisora")
            End Set
        End Property

        '''<remarks/>
        Public Property StatusCurp() As String
            Get
                Return Me.statusCurpField
            End Get
            Set(ByVal value As String)
                Me.statusCurpField = value
                Me.RaisePropertyChanged("StatusCurp")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and raiser and inherits only from Object, with no
        ''' shared base. A change to notification behaviour therefore has to be repeated in every
        ''' class in this namespace.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class ArregloDatosSeguroSocial
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Group nested under Curp.DatosSeguroSocial. Empresas is a single String rather than an
        ''' array, so the serializer maps it to one element.
        ''' </summary>
        Private nssField As String

        Private empresasField As String

        '''<remarks/>
        Public Property Nss() As String
            Get
                Return Me.nssField
            End Get
            Set(ByVal value As String)
                Me.nssField = value
                Me.RaisePropertyChanged("Nss")
            End Set
        End Property

        '''<remarks/>
        Public Property Empresas() As String
            Get
                Return Me.empresasField
            End Get
            Set(ByVal value As String)
                Me.empresasField = value
                Me.RaisePropertyChanged("Empresas")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This uses the same copy-then-check pattern as the other classes, so raising from one
        ''' thread while another unsubscribes does not throw.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class ArregloDatosFiscales
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Group nested under Curp.DatosFiscales. Every value here is text, including Comprobado.
        ''' </summary>
        Private rfcField As String

        Private sncfField As String

        Private subcontratacionField As String

        Private comprobadoField As String

        '''<remarks/>
        Public Property Rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set(ByVal value As String)
                Me.rfcField = value
                Me.RaisePropertyChanged("Rfc")
            End Set
        End Property

        '''<remarks/>
        Public Property Sncf() As String
            Get
                Return Me.sncfField
            End Get
            Set(ByVal value As String)
                Me.sncfField = value
                Me.RaisePropertyChanged("Sncf")
            End Set
        End Property

        '''<remarks/>
        Public Property Subcontratacion() As String
            Get
                Return Me.subcontratacionField
            End Get
            Set(ByVal value As String)
                Me.subcontratacionField = value
                Me.RaisePropertyChanged("Subcontratacion")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> _
        Public Property Comprobado() As String
            Get
                ' The attribute declares this value to the SOAP serializer as XML Schema integer,
                ' but it is typed as String. The stored text should therefore be an integer
                ' literal such as 0 or 1, and neither accessor checks it.
                Return Me.comprobadoField
            End Get
            Set(ByVal value As String)
                Me.comprobadoField = value
                Me.RaisePropertyChanged("Comprobado")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class RespuestaVariosCurps
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Response to a multi-CURP query. es and Mensaje carry the service's status and message as
        ''' text, and Curps holds the Curp records returned. Any of the three stays Nothing when the
        ''' response omits it.
        ''' </summary>
        Private esField As String

        Private mensajeField As String

        ''' <summary>
        ''' Under SOAP encoding this array of Curp is written as an encoded array, not as repeated
        ''' sibling elements.
        ''' </summary>
        Private curpsField() As Curp

        '''<remarks/>
        Public Property es() As String
            Get
                Return Me.esField
            End Get
            Set(ByVal value As String)
                Me.esField = value
                Me.RaisePropertyChanged("es")
            End Set
        End Property

        '''<remarks/>
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set(ByVal value As String)
                Me.mensajeField = value
                Me.RaisePropertyChanged("Mensaje")
            End Set
        End Property

        '''<remarks/>
        Public Property Curps() As Curp()
            Get
                ' The getter returns the stored array itself, not a copy. A caller that writes
                ' into its elements changes this object without raising PropertyChanged.
                Return Me.curpsField
            End Get
            Set(ByVal value() As Curp)
                ' Only replacing the whole array raises Curps. A Nothing or empty array is
                ' accepted as is.
                Me.curpsField = value
                Me.RaisePropertyChanged("Curps")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class CurpEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One input item inside DatosEntrada.ArregloCurpsEntrada. Its single value is serialized
        ''' as an element named Curp, after the property.
        ''' </summary>
        Private curpField As String

        '''<remarks/>
        Public Property Curp() As String
            Get
                Return Me.curpField
            End Get
            Set(ByVal value As String)
                Me.curpField = value
                Me.RaisePropertyChanged("Curp")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")> _
    Public Class DatosEntrada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Multi-CURP request body: the same user and password pair as ConsultaSaldoReq plus the
        ''' array of CURPs to query. The credential fields are declared separately in each class, so
        ''' a change to one request type does not carry over to the other.
        ''' </summary>
        Private userField As String

        Private passwordField As String

        Private arregloCurpsEntradaField() As CurpEntrada

        '''<remarks/>
        Public Property user() As String
            Get
                Return Me.userField
            End Get
            Set(ByVal value As String)
                Me.userField = value
                Me.RaisePropertyChanged("user")
            End Set
        End Property

        '''<remarks/>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property

        '''<remarks/>
        Public Property ArregloCurpsEntrada() As CurpEntrada()
            Get
                ' As with Curps on the response, the array is handed out by reference. Build the
                ' full array first and then assign it, so that the single PropertyChanged call
                ' reflects the final contents.
                Return Me.arregloCurpsEntradaField
            End Get
            Set(ByVal value() As CurpEntrada)
                Me.arregloCurpsEntradaField = value
                Me.RaisePropertyChanged("ArregloCurpsEntrada")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' Handlers run before the setter returns. A slow or throwing handler therefore
                ' delays or aborts the caller of the setter, though the field has already been
                ' updated by then.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
