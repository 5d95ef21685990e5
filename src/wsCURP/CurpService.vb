' Defines the SOAP message types used by the wsCURP service in the urn:ValidateMexico namespace: a
' request carrying a Curp with credentials, a paged history query and its response, a balance
' response, and the Peticion record that fills the history. Each class is a plain data holder
' whose properties read and write a private backing field, and every setter then raises
' PropertyChanged with the property's own name, so listeners see each assignment. The Serializable
' and SoapType attributes let the XML serializer map these classes to the service's encoded types,
' and by default it uses the property names as element names. Property names and types therefore
' have to stay as they are for messages to round-trip.
Option Strict On
Option Explicit On


Namespace wsCURP
    
    ''' <summary>
    ''' Request carrying the login user and password together with the Curp to query; all three
    ''' strings are Nothing until assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")>  _
    Public Class CurpReq
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private userField As String
        
        Private passwordField As String
        
        Private curpField As String
        
        Public Property user() As String
            Get
                Return Me.userField
            End Get
            Set
                ' Assigning the same value again still raises PropertyChanged, because no
                ' comparison is made before the event fires.
                Me.userField = value
                ' The literal must match the property name exactly, since listeners use it to know
                ' which value changed; renaming the property means changing this string too.
                Me.RaisePropertyChanged("user")
            End Set
        End Property
        
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property
        
        Public Property Curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
                Me.RaisePropertyChanged("Curp")
            End Set
        End Property
        
        ''' <summary>
        ''' RaisePropertyChanged reads this event's delegate through the PropertyChangedEvent
        ''' backing field that the language declares for it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate to a local before testing it, so a handler removed between the test
        ''' and the call cannot leave Nothing to invoke. With no subscribers, nothing happens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of the history returned in ConsultaPeticionesRes.Historial. Every value, fecha
    ''' included, is kept as a string, so parsing dates or ids is left to the consumer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")>  _
    Public Class Peticion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As String
        
        Private ipField As String
        
        Private fechaField As String
        
        Private valorField As String
        
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        Public Property ip() As String
            Get
                Return Me.ipField
            End Get
            Set
                Me.ipField = value
                Me.RaisePropertyChanged("ip")
            End Set
        End Property
        
        Public Property fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
                Me.RaisePropertyChanged("fecha")
            End Set
        End Property
        
        Public Property valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
                Me.RaisePropertyChanged("valor")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to a history query, holding a status text, two counters and the array of Peticion
    ''' entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")>  _
    Public Class ConsultaPeticionesRes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private responseField As String
        
        Private totalPeticionesField As Integer
        
        Private actualField As Integer
        
        ''' <summary>
        ''' Historial is Nothing until a value is assigned, so callers must check it before
        ''' iterating.
        ''' </summary>
        Private historialField() As Peticion
        
        Public Property Response() As String
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
                Me.RaisePropertyChanged("Response")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer fields start at 0, so an unset TotalPeticiones or Actual cannot be told apart
        ''' from a real zero.
        ''' </summary>
        Public Property TotalPeticiones() As Integer
            Get
                Return Me.totalPeticionesField
            End Get
            Set
                Me.totalPeticionesField = value
                Me.RaisePropertyChanged("TotalPeticiones")
            End Set
        End Property
        
        Public Property Actual() As Integer
            Get
                Return Me.actualField
            End Get
            Set
                Me.actualField = value
                Me.RaisePropertyChanged("Actual")
            End Set
        End Property
        
        Public Property Historial() As Peticion()
            Get
                Return Me.historialField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. The setter keeps the
                ' array reference it was given, so changing an element of that array sends no
                ' notification.
                Me.historialField = value
                Me.RaisePropertyChanged("Historial")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Query for the request history, with its own user and password pair and the page wanted.
    ''' pagina is a string, so the caller must convert a page number to text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")>  _
    Public Class ConsultaPeticionesReq
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private userField As String
        
        Private passwordField As String
        
        Private paginaField As String
        
        ''' <summary>
        ''' These credentials are separate from CurpReq's, so each request object has to be filled
        ''' in on its own.
        ''' </summary>
        Public Property user() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
                Me.RaisePropertyChanged("user")
            End Set
        End Property
        
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property
        
        Public Property pagina() As String
            Get
                Return Me.paginaField
            End Get
            Set
                Me.paginaField = value
                Me.RaisePropertyChanged("pagina")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to a balance query; the available balance and the per-request cost arrive as
    ''' strings and are not parsed here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ValidateMexico")>  _
    Public Class ConsultaSaldoRes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private responseField As String
        
        Private saldoDispoibleField As String
        
        Private costoPeticionField As String
        
        Public Property Response() As String
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
                Me.RaisePropertyChanged("Response")
            End Set
        End Property
        
        ''' <summary>
        ''' SaldoDispoible is spelled as it stands because that name maps to the serialized element;
        ''' correcting the spelling would break the mapping.
        ''' </summary>
        Public Property SaldoDispoible() As String
            Get
                Return Me.saldoDispoibleField
            End Get
            Set
                Me.saldoDispoibleField = value
                Me.RaisePropertyChanged("SaldoDispoible")
            End Set
        End Property
        
        Public Property CostoPeticion() As String
            Get
                Return Me.costoPeticionField
            End Get
            Set
                Me.costoPeticionField = value
                Me.RaisePropertyChanged("CostoPeticion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected access lets a derived class raise notifications for its own properties through
        ''' the same null-checked path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
