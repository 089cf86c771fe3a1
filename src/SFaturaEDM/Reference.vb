Option Strict On
Option Explicit On

Namespace SFaturaEDM
    
    ''' <summary>
    ''' Request carrying only the Token element. The type belongs to the tempuri.org namespace,
    ''' while the Unqualified form writes the Token child element without a namespace, so the
    ''' receiving side must expect unqualified children. Stepping into these members in the debugger
    ''' passes over them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MaliMusavirListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing leaves the Token element out of the request entirely, while an empty string
        ''' sends an empty Token element.
        ''' </summary>
        Private tokenField As String
        
        '''<summary>
        '''Gets or sets the token value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Token() As String
            Get
                ' The getter returns the stored reference unchanged and puts no default in its
                ' place. A new instance returns Nothing, and so does one read from XML that had no
                ' Token element. A request that is never given a token therefore goes out with no
                ' Token element.
                Return Me.tokenField
            End Get
            Set
                ' There is no equality check or validation: assigning the same value, or Nothing,
                ' still stores it and still raises the notification.
                Me.tokenField = value
                ' The string must match the property name exactly, because listeners that bind by
                ' name compare against it; renaming the property without this string breaks them
                ' silently.
                Me.RaisePropertyChanged("Token")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters called by the
            ' deserializer on a fresh object notify no one. The event is raised after the field is
            ' stored, so handlers read the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Header wrapper holding a single traceIdentifier; if that is Nothing, the element is omitted
    ''' and the header serializes with no children.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class vfHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field holds the header's only child. vfHeader never creates a traceIdentifiervf
        ''' itself, so the caller builds one, fills it and assigns it here. Code that reads a
        ''' received header has to test for Nothing before it touches any trace member.
        ''' </summary>
        Private traceIdentifierField As traceIdentifiervf
        
        '''<summary>
        '''Gets or sets the traceIdentifier value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property traceIdentifier() As traceIdentifiervf
            Get
                ' Returns the stored instance itself, not a copy. An assignment such as
                ' header.traceIdentifier.serviceId = x edits the object this header will write.
                Return Me.traceIdentifierField
            End Get
            Set
                ' Changes made inside the held traceIdentifiervf, such as a new referenceId, raise
                ' on that object only, not on this header.
                Me.traceIdentifierField = value
                ' The notification names only "traceIdentifier". A handler watching this header
                ' learns that the reference was replaced, and must then read the members of the
                ' new object itself; any of those members may still be Nothing.
                Me.RaisePropertyChanged("traceIdentifier")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread, in the order they were attached.
            ' If one handler throws, the exception leaves the setter after the field has already
            ' been stored, and the handlers after it are not called.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Trace details carried inside vfHeader. Every string member that is Nothing is left out of
    ''' the XML, but timestamp is always present.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class traceIdentifiervf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires it on every serialized member of the
        ''' type. Elements are written as applicationId, serviceId, serviceInterfaceVersion,
        ''' timestamp, referenceId, identityId, and renumbering or inserting a member changes the
        ''' element order the service receives.
        ''' </summary>
        Private applicationIdField As String
        
        ''' <summary>
        ''' Stored exactly as assigned, with no trimming or case folding. "abc " and "abc" therefore
        ''' produce different element text.
        ''' </summary>
        Private serviceIdField As String
        
        ''' <summary>
        ''' The string is never parsed. The text assigned is the exact text sent, and a value read
        ''' from a reply is kept as received. Any comparison of interface versions has to happen in
        ''' the calling code.
        ''' </summary>
        Private serviceInterfaceVersionField As String
        
        ''' <summary>
        ''' Date is a value type, so this element is always written; if it is never set, the minimum
        ''' Date value goes out rather than the element being left out. The offset in the text
        ''' depends on the Kind of the assigned value: Utc ends in Z, Local carries the machine's
        ''' offset, and Unspecified carries none.
        ''' </summary>
        Private timestampField As Date
        
        ''' <summary>
        ''' Written fifth, after timestamp. Unlike timestamp, it is dropped entirely when Nothing,
        ''' so a header can carry a timestamp but no referenceId.
        ''' </summary>
        Private referenceIdField As String
        
        ''' <summary>
        ''' This is the last element, at Order 5. The serializer sorts by Order, not by where a
        ''' member is declared, so a member added to this type needs Order 6 or higher to be written
        ''' after this one.
        ''' </summary>
        Private identityIdField As String
        
        '''<summary>
        '''Gets or sets the applicationId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property applicationId() As String
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
                ' Each setter raises exactly one notification, naming its own property. Filling
                ' all six members of a header object therefore produces six separate
                ' PropertyChanged calls, one per assignment.
                Me.RaisePropertyChanged("applicationId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the serviceId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property serviceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
                Me.RaisePropertyChanged("serviceId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the serviceInterfaceVersion value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property serviceInterfaceVersion() As String
            Get
                Return Me.serviceInterfaceVersionField
            End Get
            Set
                Me.serviceInterfaceVersionField = value
                Me.RaisePropertyChanged("serviceInterfaceVersion")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the timestamp value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                ' Assigning a Date with the same instant but a different Kind still changes the
                ' serialized text.
                Me.timestampField = value
                Me.RaisePropertyChanged("timestamp")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the referenceId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property referenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
                Me.RaisePropertyChanged("referenceId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the identityId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property identityId() As String
            Get
                Return Me.identityIdField
            End Get
            Set
                Me.identityIdField = value
                Me.RaisePropertyChanged("identityId")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' resultCode is kept as text and never parsed here. If the element is absent from a reply, the
    ''' property stays Nothing, so callers must handle Nothing as well as unexpected codes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PostEventResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In a reply, an empty resultCode element gives an empty string, while a missing element
        ''' leaves Nothing. Calling a member such as resultCode.Trim() throws NullReferenceException
        ''' in the Nothing case, so test for Nothing first.
        ''' </summary>
        Private resultCodeField As String
        
        '''<summary>
        '''Gets or sets the resultCode value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property resultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                Me.RaisePropertyChanged("resultCode")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers receive this PostEventResponse as the sender argument. A single handler
            ' attached to several responses can use it to tell which object changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' newTariff is free text; no list of allowed tariffs is enforced by this type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class tariffChange
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only child of tariffChange, at Order 0. When it is Nothing, the tariffChange element
        ''' is written with no content at all.
        ''' </summary>
        Private newTariffField As String
        
        '''<summary>
        '''Gets or sets the newTariff value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property newTariff() As String
            Get
                Return Me.newTariffField
            End Get
            Set
                Me.newTariffField = value
                Me.RaisePropertyChanged("newTariff")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds at most one tariffChange; if that is Nothing, this element serializes with no
    ''' children.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class changeEvent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held by reference. If the same tariffChange object is assigned to two changeEvent
        ''' instances, both write it, and a later edit to its newTariff appears in both outputs.
        ''' </summary>
        Private tariffChangeField As tariffChange
        
        '''<summary>
        '''Gets or sets the tariffChange value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tariffChange() As tariffChange
            Get
                Return Me.tariffChangeField
            End Get
            Set
                ' Only replacing the reference raises a notification here. Setting newTariff on
                ' the held tariffChange raises on that object alone, so listeners on this
                ' changeEvent do not hear it.
                Me.tariffChangeField = value
                Me.RaisePropertyChanged("tariffChange")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' lostOrStolenFlag is a string rather than a Boolean, so the serializer accepts any text for
    ''' it instead of only true or false.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class accountEvent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first inside accountEvent, before lostOrStolenFlag. Because it is a String, the
        ''' property accepts any text. An empty string writes an empty element; Nothing writes none.
        ''' </summary>
        Private accountActivityActionField As String
        
        Private lostOrStolenFlagField As String
        
        '''<summary>
        '''Gets or sets the accountActivityAction value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property accountActivityAction() As String
            Get
                Return Me.accountActivityActionField
            End Get
            Set
                Me.accountActivityActionField = value
                Me.RaisePropertyChanged("accountActivityAction")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the lostOrStolenFlag value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property lostOrStolenFlag() As String
            Get
                ' Returns the raw text. String.Equals compares case-sensitively by default, so
                ' values such as "true" and "True" from different senders are not equal unless the
                ' caller chooses a case-insensitive comparison.
                Return Me.lostOrStolenFlagField
            End Get
            Set
                Me.lostOrStolenFlagField = value
                Me.RaisePropertyChanged("lostOrStolenFlag")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Event request written in this order: customerId, eventTimestamp, accountEvent, changeEvent.
    ''' Both string members are sent as given, with no format check.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PostEventRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' customerId is sent as given; an empty string is written as an empty element, while
        ''' Nothing omits the element.
        ''' </summary>
        Private customerIdField As String
        
        ''' <summary>
        ''' Unlike the timestamp in the trace header, this is a plain string, so no date format is
        ''' produced or checked here; the caller decides the exact text that is sent.
        ''' </summary>
        Private eventTimestampField As String
        
        ''' <summary>
        ''' When left as Nothing, the accountEvent element is omitted from the XML rather than
        ''' written empty, and the same holds for changeEvent; the serializer lets a request carry
        ''' either, both or neither.
        ''' </summary>
        Private accountEventField As accountEvent
        
        ''' <summary>
        ''' Written last in the request, whatever order the setters were called in. Element order
        ''' depends only on the Order values on the properties.
        ''' </summary>
        Private changeEventField As changeEvent
        
        '''<summary>
        '''Gets or sets the customerId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property customerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
                Me.RaisePropertyChanged("customerId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the eventTimestamp value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property eventTimestamp() As String
            Get
                Return Me.eventTimestampField
            End Get
            Set
                Me.eventTimestampField = value
                Me.RaisePropertyChanged("eventTimestamp")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the accountEvent value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property accountEvent() As accountEvent
            Get
                ' Returns Nothing until an accountEvent is assigned. On a fresh request,
                ' request.accountEvent.accountActivityAction = x throws NullReferenceException, so
                ' the caller creates an accountEvent and assigns it here first.
                Return Me.accountEventField
            End Get
            Set
                ' Listeners on this request hear only when the accountEvent reference is replaced,
                ' not when accountActivityAction or lostOrStolenFlag change on the held object.
                Me.accountEventField = value
                Me.RaisePropertyChanged("accountEvent")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the changeEvent value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property changeEvent() As changeEvent
            Get
                ' Setting newTariff on a fresh request takes two levels of setup. A changeEvent
                ' must be created and assigned here, and a tariffChange assigned to it; only then
                ' does request.changeEvent.tariffChange.newTariff refer to a real object.
                Return Me.changeEventField
            End Get
            Set
                Me.changeEventField = value
                Me.RaisePropertyChanged("changeEvent")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as PostEventResponse, but a separate type, so a value of one cannot be assigned
    ''' where the other is expected.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class updateServiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every new updateServiceResponse starts with this field as Nothing. The deserializer
        ''' assigns it only when the reply contains a resultCode element.
        ''' </summary>
        Private resultCodeField As String
        
        '''<summary>
        '''Gets or sets the resultCode value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property resultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                Me.RaisePropertyChanged("resultCode")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds only SESSION_ID. This class, and the later classes that declare their own event, raise
    ''' PropertyChanged through a local copy of the hidden PropertyChangedEvent field instead of
    ''' RaiseEvent; handlers see the same result either way. The attribute list here starts with
    ''' GeneratedCodeAttribute, but attribute order has no effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class REQUEST_HEADERType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session text is kept exactly as given. When it is Nothing, the SESSION_ID element is
        ''' omitted, so a header that was created but never filled is written with no children.
        ''' </summary>
        Private sESSION_IDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SESSION_ID() As String
            Get
                Return Me.sESSION_IDField
            End Get
            Set
                Me.sESSION_IDField = value
                Me.RaisePropertyChanged("SESSION_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden delegate field named PropertyChangedEvent
        ''' in this class. RaisePropertyChanged below reads that field directly, so renaming the
        ''' event also renames the field and stops the method compiling.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden field once into a local. Delegates are immutable, so the local is a
            ' fixed snapshot: a handler removed on another thread just after this line cannot turn
            ' the later call into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds more tightly than Not, so this reads as Not (propertyChanged Is Nothing).
            ' With no handler attached, the test fails, nothing is invoked, and no
            ' PropertyChangedEventArgs is created.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes the snapshot synchronously, with Me as sender and only the property name
                ' as data. A handler that needs the new value must read the property back.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class REQUEST_RETURNType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' There is no RETURN_CODESpecified member, so this element is written every time, and an
        ''' unassigned instance sends 0. When reading, a missing element also leaves 0, so a missing
        ''' code and a real 0 cannot be told apart.
        ''' </summary>
        Private rETURN_CODEField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property RETURN_CODE() As Integer
            Get
                Return Me.rETURN_CODEField
            End Get
            Set
                Me.rETURN_CODEField = value
                Me.RaisePropertyChanged("RETURN_CODE")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB names are case-insensitive, so the local propertyChanged shadows the event
            ' PropertyChanged inside this method. The next two lines act on the local snapshot,
            ' not on the event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a byte array whose bytes become the base64 text of the enclosing element. For bytes 1,
    ''' 2, 3 the text written is "AQID", and reading "AQID" back gives those same three bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class base64Binary
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The setter stores the caller's array reference, not a copy. Changing bytes in that array
        ''' afterwards changes what will be written, and such in-place edits raise no
        ''' PropertyChanged.
        ''' </summary>
        Private valueField As Byte()
        
        ''' <summary>
        ''' XmlText puts the encoded bytes directly into the element's text rather than into a child
        ''' element. Nothing and a zero-length array both give an element with no text, so the
        ''' receiver cannot tell them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>  _
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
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
    ''' Adds USER_NAME and PASSWORD to the members of REQUEST. This class declares no event and no
    ''' RaisePropertyChanged of its own, so the calls in its setters go to the member it inherits
    ''' from REQUEST.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoginRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' The serializer writes the members REQUEST contributes before this class's own elements.
        ''' Among those own elements, USER_NAME comes first and PASSWORD follows.
        ''' </summary>
        Private uSER_NAMEField As String
        
        ''' <summary>
        ''' Held as an ordinary String for the life of the object and written verbatim as element
        ''' text. Nothing in this class masks or encodes it before serialization.
        ''' </summary>
        Private pASSWORDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property USER_NAME() As String
            Get
                Return Me.uSER_NAMEField
            End Get
            Set
                Me.uSER_NAMEField = value
                Me.RaisePropertyChanged("USER_NAME")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps this element after USER_NAME. As with the other string members, Nothing
        ''' drops it from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property PASSWORD() As String
            Get
                Return Me.pASSWORDField
            End Get
            Set
                Me.pASSWORDField = value
                Me.RaisePropertyChanged("PASSWORD")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries SESSION_ID back in a reply. It has the same single-string shape as
    ''' REQUEST_HEADERType but is a separate type. Carrying a session into a later header means
    ''' copying the string, for example header.SESSION_ID = reply.SESSION_ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoginResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing on a new instance, and also Nothing after reading a reply that lacks the
        ''' element. Code that only sees this object cannot tell whether a reply was read at all.
        ''' </summary>
        Private sESSION_IDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SESSION_ID() As String
            Get
                Return Me.sESSION_IDField
            End Get
            Set
                Me.sESSION_IDField = value
                Me.RaisePropertyChanged("SESSION_ID")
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
    ''' Declares no members of its own, so its content is whatever REQUEST contributes. Because
    ''' XmlType sets only a namespace, the serializer uses the class name, LogoutRequest, as the XML
    ''' type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LogoutRequest
        Inherits REQUEST
    End Class
    
    ''' <summary>
    ''' Has the same empty body as LogoutRequest, so both write the same content. They are still not
    ''' interchangeable in code, because neither derives from the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CheckCounterRequest
        Inherits REQUEST
    End Class
    
    ''' <summary>
    ''' Five ordered elements. The four strings drop out when Nothing. REGISTER_TIME is a Date with
    ''' no Specified member, so it is always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GIBUSER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first child, at Order 0, of each USER element in a GetUserListResponse. It is a
        ''' String, so it is sent and received exactly as text, with no format check here.
        ''' </summary>
        Private iDENTIFIERField As String
        
        Private aLIASField As String
        
        Private tITLEField As String
        
        Private dOCUMENT_TYPEField As String
        
        ''' <summary>
        ''' Date is a value type. An instance built in code without a time sends Date.MinValue, and
        ''' a reply without the element also reads back as Date.MinValue. Comparing against that
        ''' value is how a missing time shows, though a real minimum date would look the same.
        ''' </summary>
        Private rEGISTER_TIMEField As Date
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property IDENTIFIER() As String
            Get
                Return Me.iDENTIFIERField
            End Get
            Set
                Me.iDENTIFIERField = value
                Me.RaisePropertyChanged("IDENTIFIER")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the VB keyword Alias and are not part of the name. The element is
        ''' written as ALIAS, and the notification string below is "ALIAS", without brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property [ALIAS]() As String
            Get
                Return Me.aLIASField
            End Get
            Set
                Me.aLIASField = value
                Me.RaisePropertyChanged("ALIAS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property TITLE() As String
            Get
                Return Me.tITLEField
            End Get
            Set
                Me.tITLEField = value
                Me.RaisePropertyChanged("TITLE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property DOCUMENT_TYPE() As String
            Get
                Return Me.dOCUMENT_TYPEField
            End Get
            Set
                Me.dOCUMENT_TYPEField = value
                Me.RaisePropertyChanged("DOCUMENT_TYPE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property REGISTER_TIME() As Date
            Get
                Return Me.rEGISTER_TIMEField
            End Get
            Set
                Me.rEGISTER_TIMEField = value
                Me.RaisePropertyChanged("REGISTER_TIME")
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
    ''' Holds GIBUSER entries in a plain array rather than a list type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetUserListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays have a fixed length. Adding an entry means building a new array and assigning it,
        ''' which raises PropertyChanged; changing an element already in the array does not.
        ''' </summary>
        Private uSERField() As GIBUSER
        
        ''' <summary>
        ''' Naming the element "USER" on an array property writes each GIBUSER as a repeated USER
        ''' element directly under the response, with no wrapping element. Three entries give three
        ''' USER siblings; Nothing or a zero-length array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("USER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property USER() As GIBUSER()
            Get
                ' Returns the stored array itself. A new instance holds Nothing, so code that
                ' loops over it should check for Nothing before the loop.
                Return Me.uSERField
            End Get
            Set
                Me.uSERField = value
                Me.RaisePropertyChanged("USER")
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
    ''' A single CONTENT element carries bytes as base64 text instead of structured USER elements.
    ''' Decoding and interpreting those bytes is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetUserListBinaryResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two empty cases differ. A CONTENT left as Nothing drops the element. A base64Binary
        ''' whose Value is Nothing writes a CONTENT element with no text.
        ''' </summary>
        Private cONTENTField As base64Binary
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property CONTENT() As base64Binary
            Get
                Return Me.cONTENTField
            End Get
            Set
                Me.cONTENTField = value
                Me.RaisePropertyChanged("CONTENT")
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
    ''' Holds one USER_NAME string. Nothing drops the element, and an empty string writes an empty
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetSessionInfoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private uSER_NAMEField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property USER_NAME() As String
            Get
                Return Me.uSER_NAMEField
            End Get
            Set
                Me.uSER_NAMEField = value
                Me.RaisePropertyChanged("USER_NAME")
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
    ''' COUNTER_LEFT is an Integer with no Specified member, so it is always written and read as a
    ''' number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CheckCounterResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer holds values up to 2147483647. A reply whose COUNTER_LEFT text is larger than
        ''' that, or not a whole number, makes deserialization throw rather than store a partial
        ''' value.
        ''' </summary>
        Private cOUNTER_LEFTField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property COUNTER_LEFT() As Integer
            Get
                Return Me.cOUNTER_LEFTField
            End Get
            Set
                Me.cOUNTER_LEFTField = value
                Me.RaisePropertyChanged("COUNTER_LEFT")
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
    ''' Mapped as an anonymous XML type. The serializer writes the member name as text, and an
    ''' incoming value that matches no member makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum GetUserListBinaryRequestTYPE
        
        ''' <summary>
        ''' The only member, with value 0. A field of this enum that is never assigned already holds
        ''' XML and is written as the text "XML".
        ''' </summary>
        XML
    End Enum
    
    ''' <summary>
    ''' Has no members of its own, like GetErpRequest, GetCompanyRequest and UserRequest below. What
    ''' these types send comes from REQUEST, and their distinct class names give them distinct XML
    ''' type names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetStokRequest
        Inherits REQUEST
    End Class
    
    ''' <summary>
    ''' Its body matches GetStokRequest, but renaming the class would change the XML type name the
    ''' serializer uses, because XmlType sets only the namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetErpRequest
        Inherits REQUEST
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetCompanyRequest
        Inherits REQUEST
    End Class
    
    ''' <summary>
    ''' Another REQUEST subclass with an empty body. An instance can be passed wherever a REQUEST is
    ''' expected, because it inherits from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UserRequest
        Inherits REQUEST
    End Class
    
    ''' <summary>
    ''' Holds one REQUEST_RETURN element. Many reply types below have exactly this shape but are
    ''' separate classes, so shared handling has to go through each type's own REQUEST_RETURN
    ''' property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LogoutResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing when the reply has no REQUEST_RETURN element. In that case reading
        ''' reply.REQUEST_RETURN.RETURN_CODE throws NullReferenceException, so test the nested
        ''' object for Nothing before reading its code.
        ''' </summary>
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                ' Returns the nested object itself. A handler on this response hears when the
                ' object is replaced, but not when RETURN_CODE changes inside it.
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Same one-member shape as LogoutResponse. Its RETURN_CODE is an Integer, so the code reaches
    ''' the caller already parsed, unlike the text resultCode of PostEventResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' If a REQUEST_RETURNType already held by another response is assigned here, both
        ''' responses share one object. A later RETURN_CODE change through either one shows in both.
        ''' </summary>
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Another single REQUEST_RETURN reply, different from LoadInvoiceResponse only in its name. A
    ''' value of one cannot be assigned to a variable of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadInvoiceModelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing on every new instance. The deserializer creates a REQUEST_RETURNType
        ''' only when the element is present.
        ''' </summary>
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' A REQUEST_RETURN wrapper again. The caller decides which RETURN_CODE values count as
    ''' success; this type stores only the number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Same wrapper shape as the replies above. Its PropertyChanged fires only when the
    ''' REQUEST_RETURN reference is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MarkInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Same REQUEST_RETURN wrapper. Like its siblings, it uses the local-snapshot form of
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetInvoiceStatusResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' The name ends in ResponseResponse, and that doubled suffix is part of the XML type name the
    ''' serializer uses. The shape is still the single REQUEST_RETURN wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceResponseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' A single REQUEST_RETURN reply type, kept separate from SendInvoiceResponseResponse even
    ''' though the two have the same members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceResponseWithServerSignResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' A REQUEST_RETURN wrapper for a reply. The nested RETURN_CODE is always present whenever the
    ''' wrapper itself is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MarkEnvelopeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Same shape again. The caller must check both that REQUEST_RETURN is not Nothing and what its
    ''' integer code is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CancelInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Identical members to CancelInvoiceResponse, but a distinct class, so code that handles both
    ''' needs two parameter types or separate overloads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DeCancelInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' A REQUEST_RETURN wrapper. Order 0 places the only child element first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ObjectionInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' A single nested return object. Replacing it raises "REQUEST_RETURN" on this instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class EmailInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Same shape as the other REQUEST_RETURN replies. Nothing here interprets the code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ArchiveInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' The last of the single REQUEST_RETURN reply types in this namespace. The same Nothing checks
    ''' apply before the code is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadExpenseSlipResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                Me.rEQUEST_RETURNField = value
                Me.RaisePropertyChanged("REQUEST_RETURN")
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
    ''' Written as four ordered elements: ID, UUID, HEADER, CONTENT. HEADER is a structured
    ''' INVOICEHEADER, and CONTENT carries bytes as base64 text. Any member left as Nothing is
    ''' omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class INVOICE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0, written first. As a String it is omitted when Nothing, so no Specified member
        ''' is needed.
        ''' </summary>
        Private iDField As String
        
        Private uUIDField As String
        
        ''' <summary>
        ''' A nested object held by reference. Nothing omits HEADER entirely, and an assigned but
        ''' empty INVOICEHEADER writes a HEADER element with no children.
        ''' </summary>
        Private hEADERField As INVOICEHEADER
        
        ''' <summary>
        ''' CONTENT holds a base64Binary, so the invoice bytes travel as text inside this element.
        ''' The wrapped array is not copied, so later edits to that array change the output.
        ''' </summary>
        Private cONTENTField As base64Binary
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property HEADER() As INVOICEHEADER
            Get
                Return Me.hEADERField
            End Get
            Set
                Me.hEADERField = value
                Me.RaisePropertyChanged("HEADER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property CONTENT() As base64Binary
            Get
                Return Me.cONTENTField
            End Get
            Set
                Me.cONTENTField = value
                Me.RaisePropertyChanged("CONTENT")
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
    ''' Six string elements, each omitted when Nothing. None of them is validated or restricted to a
    ''' list of values here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class INVOICEHEADER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain string here, unlike the SENDER of the load and send requests, which is an object
        ''' written with attributes.
        ''' </summary>
        Private sENDERField As String
        
        Private rECEIVERField As String
        
        Private sTATUSField As String
        
        Private sTATUS_DESCRIPTIONField As String
        
        ''' <summary>
        ''' Free text rather than an enum, so any value received is kept as is, and the caller
        ''' compares strings.
        ''' </summary>
        Private dIRECTIONField As String
        
        Private eNVELOPE_IDENTIFIERField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SENDER() As String
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property RECEIVER() As String
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property STATUS_DESCRIPTION() As String
            Get
                Return Me.sTATUS_DESCRIPTIONField
            End Get
            Set
                Me.sTATUS_DESCRIPTIONField = value
                Me.RaisePropertyChanged("STATUS_DESCRIPTION")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property DIRECTION() As String
            Get
                Return Me.dIRECTIONField
            End Get
            Set
                Me.dIRECTIONField = value
                Me.RaisePropertyChanged("DIRECTION")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ENVELOPE_IDENTIFIER() As String
            Get
                Return Me.eNVELOPE_IDENTIFIERField
            End Get
            Set
                Me.eNVELOPE_IDENTIFIERField = value
                Me.RaisePropertyChanged("ENVELOPE_IDENTIFIER")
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
    ''' Declares no serialized members. An instance is written as an element with no content, and
    ''' child content arriving in that element is skipped on reading, because the serializer ignores
    ''' unknown nodes by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class INVOICEHEADERINTERNETSALESDETAILS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Four ordered strings. Unlike INVOICE, it has no HEADER or CONTENT, and its SENDER and
    ''' RECEIVER are plain text rather than attribute-bearing objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class INVOICEMODEL
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0. Nothing drops the element, and an empty string writes an empty one.
        ''' </summary>
        Private iDField As String
        
        Private uUIDField As String
        
        Private sENDERField As String
        
        Private rECEIVERField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property SENDER() As String
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property RECEIVER() As String
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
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
    ''' Adds SENDER, RECEIVER and a list of INVOICE elements after the members from REQUEST. The
    ''' setters call the RaisePropertyChanged it inherits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Its type writes vkn and alias as attributes on the SENDER element, not as child
        ''' elements.
        ''' </summary>
        Private sENDERField As LoadInvoiceRequestSENDER
        
        Private rECEIVERField As LoadInvoiceRequestRECEIVER
        
        ''' <summary>
        ''' A fixed-length array of invoices. To add one, build a longer array and assign it, which
        ''' raises "INVOICE"; editing elements in place raises nothing.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SENDER() As LoadInvoiceRequestSENDER
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property RECEIVER() As LoadInvoiceRequestRECEIVER
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit "INVOICE" name with an array type writes each invoice as a repeated INVOICE
        ''' sibling, with no wrapper. Two invoices give two INVOICE elements after RECEIVER.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property INVOICE() As INVOICE()
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An anonymous type used only as the SENDER of LoadInvoiceRequest. Both members are written as
    ''' attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class LoadInvoiceRequestSENDER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vknField As String
        
        Private aliasField As String
        
        ''' <summary>
        ''' XmlAttribute writes this as an attribute named vkn on the SENDER element. Nothing omits
        ''' the attribute, and an empty string writes vkn="".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property vkn() As String
            Get
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
                Me.RaisePropertyChanged("vkn")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the VB keyword Alias. The attribute name in the XML is alias, in
        ''' lower case, matching the property.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [alias]() As String
            Get
                Return Me.aliasField
            End Get
            Set
                Me.aliasField = value
                Me.RaisePropertyChanged("alias")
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
    ''' The same two attributes as LoadInvoiceRequestSENDER, but a separate type, so an instance of
    ''' one cannot be assigned where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class LoadInvoiceRequestRECEIVER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vknField As String
        
        Private aliasField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property vkn() As String
            Get
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
                Me.RaisePropertyChanged("vkn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [alias]() As String
            Get
                Return Me.aliasField
            End Get
            Set
                Me.aliasField = value
                Me.RaisePropertyChanged("alias")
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
    ''' Has the same members as LoadInvoiceRequest, but uses its own SENDER and RECEIVER types. A
    ''' LoadInvoiceRequest cannot be converted into one of these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Because this is a different type from LoadInvoiceRequestSENDER, values have to be copied
        ''' member by member, for example s.vkn = other.vkn.
        ''' </summary>
        Private sENDERField As SendInvoiceRequestSENDER
        
        Private rECEIVERField As SendInvoiceRequestRECEIVER
        
        ''' <summary>
        ''' Each element is an INVOICE, written as a repeated sibling in the same way as in
        ''' LoadInvoiceRequest.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SENDER() As SendInvoiceRequestSENDER
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property RECEIVER() As SendInvoiceRequestRECEIVER
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property INVOICE() As INVOICE()
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Written with the vkn and alias attributes only. The element itself has no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceRequestSENDER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vknField As String
        
        Private aliasField As String
        
        ''' <summary>
        ''' An attribute on SENDER. Nothing omits it from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property vkn() As String
            Get
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
                Me.RaisePropertyChanged("vkn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [alias]() As String
            Get
                Return Me.aliasField
            End Get
            Set
                Me.aliasField = value
                Me.RaisePropertyChanged("alias")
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
    ''' The RECEIVER counterpart with the same two attributes. It is anonymous in the schema and a
    ''' separate class in code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceRequestRECEIVER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vknField As String
        
        Private aliasField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property vkn() As String
            Get
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
                Me.RaisePropertyChanged("vkn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [alias]() As String
            Get
                Return Me.aliasField
            End Get
            Set
                Me.aliasField = value
                Me.RaisePropertyChanged("alias")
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
    ''' Search criteria in which each value-type member has a matching Specified flag. A member is
    ''' sent only when its flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceRequestINVOICE_SEARCH_KEY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' LIMIT is an Integer. Its value alone never decides whether it is sent; LIMITSpecified
        ''' does.
        ''' </summary>
        Private lIMITField As Integer
        
        ''' <summary>
        ''' Backs LIMITSpecified. It starts False, so a new search key sends no LIMIT element.
        ''' </summary>
        Private lIMITFieldSpecified As Boolean
        
        Private iDField As String
        
        Private uUIDField As String
        
        Private rEAD_INCLUDEDField As Boolean
        
        Private rEAD_INCLUDEDFieldSpecified As Boolean
        
        Private dIRECTIONField As String
        
        Private iSARCHIVEDField As Boolean
        
        Private iSARCHIVEDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting LIMIT = 50 while LIMITSpecified stays False writes no LIMIT element at all. Both
        ''' assignments are needed for the value to go out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property LIMIT() As Integer
            Get
                Return Me.lIMITField
            End Get
            Set
                Me.lIMITField = value
                Me.RaisePropertyChanged("LIMIT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer recognises it by the LIMIT plus
        ''' "Specified" naming pattern, and sets it True on reading when a LIMIT element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LIMITSpecified() As Boolean
            Get
                Return Me.lIMITFieldSpecified
            End Get
            Set
                Me.lIMITFieldSpecified = value
                ' Setting LIMIT does not set this flag, and setting this flag does not change
                ' LIMIT. Each raises only its own notification.
                Me.RaisePropertyChanged("LIMITSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1, a String. Reference types are omitted when Nothing, so this member needs no
        ''' Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ID() As String
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as "true" or "false", and only when READ_INCLUDEDSpecified is True. Otherwise
        ''' the element is left out, even when the value is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property READ_INCLUDED() As Boolean
            Get
                Return Me.rEAD_INCLUDEDField
            End Get
            Set
                Me.rEAD_INCLUDEDField = value
                Me.RaisePropertyChanged("READ_INCLUDED")
            End Set
        End Property
        
        ''' <summary>
        ''' Starts False. Assigning READ_INCLUDED = False with this flag True sends an explicit
        ''' "false", which is different from sending no element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property READ_INCLUDEDSpecified() As Boolean
            Get
                Return Me.rEAD_INCLUDEDFieldSpecified
            End Get
            Set
                Me.rEAD_INCLUDEDFieldSpecified = value
                Me.RaisePropertyChanged("READ_INCLUDEDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text. Nothing omits it, so a search with no direction simply has no DIRECTION
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property DIRECTION() As String
            Get
                Return Me.dIRECTIONField
            End Get
            Set
                Me.dIRECTIONField = value
                Me.RaisePropertyChanged("DIRECTION")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as Order 5 only when ISARCHIVEDSpecified is True. The Boolean default False is
        ''' never sent on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ISARCHIVED() As Boolean
            Get
                Return Me.iSARCHIVEDField
            End Get
            Set
                Me.iSARCHIVEDField = value
                Me.RaisePropertyChanged("ISARCHIVED")
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored by XML itself. It controls whether ISARCHIVED appears, and reading XML that
        ''' contains ISARCHIVED sets it True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ISARCHIVEDSpecified() As Boolean
            Get
                Return Me.iSARCHIVEDFieldSpecified
            End Get
            Set
                Me.iSARCHIVEDFieldSpecified = value
                Me.RaisePropertyChanged("ISARCHIVEDSpecified")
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
    ''' A named schema type, unlike the anonymous enums nearby. Its single member is written by
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum INVOICE_CONTENT_TYPE
        
        ''' <summary>
        ''' With value 0 as the only member, an unassigned field already holds XML.
        ''' </summary>
        XML
    End Enum
    
    ''' <summary>
    ''' Two members, READ = 0 and UNREAD = 1. Any other integer cast into this enum makes
    ''' serialization throw, because there is no name to write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum MarkInvoiceRequestMARKValue
        
        ''' <summary>
        ''' Value 0, so a field of this enum that is never assigned holds READ.
        ''' </summary>
        READ
        
        UNREAD
    End Enum
    
    ''' <summary>
    ''' Same members as MarkInvoiceRequestMARKValue, but a distinct enum. Converting between them
    ''' needs an explicit cast, which maps by number: READ to READ and UNREAD to UNREAD.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum MarkEnvelopeRequestMARKValue
        
        READ
        
        UNREAD
    End Enum
    
    ''' <summary>
    ''' ARCHIVE = 0 and UNARCHIVE = 1. Incoming text matching neither name makes deserialization
    ''' throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum ArchiveInvoiceRequestARCHIVEValue
        
        ''' <summary>
        ''' Value 0, so it is the default of any unassigned field of this type.
        ''' </summary>
        ARCHIVE
        
        UNARCHIVE
    End Enum
    
    ''' <summary>
    ''' Adds a single MARK element after the members from REQUEST. The setter uses the inherited
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MarkEnvelopeRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Nothing omits MARK entirely, so the request then carries no envelopes and no mark value.
        ''' </summary>
        Private mARKField As MarkEnvelopeRequestMARK
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property MARK() As MarkEnvelopeRequestMARK
            Get
                Return Me.mARKField
            End Get
            Set
                Me.mARKField = value
                Me.RaisePropertyChanged("MARK")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a list of ENVELOPE elements and an optional value attribute. The attribute is written
    ''' only while valueSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class MarkEnvelopeRequestMARK
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An array written as repeated ENVELOPE children of MARK. Nothing or a zero-length array
        ''' writes none.
        ''' </summary>
        Private eNVELOPEField() As ENVELOPE
        
        ''' <summary>
        ''' Defaults to READ, the 0 member. Without valueSpecified that default is never sent.
        ''' </summary>
        Private valueField As MarkEnvelopeRequestMARKValue
        
        ''' <summary>
        ''' Starts False, so a new MARK sends no value attribute until the flag is set.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        ''' <summary>
        ''' The explicit "ENVELOPE" name makes each array item a repeated sibling, with no wrapping
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ENVELOPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ENVELOPE() As ENVELOPE()
            Get
                Return Me.eNVELOPEField
            End Get
            Set
                Me.eNVELOPEField = value
                Me.RaisePropertyChanged("ENVELOPE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute named value on the MARK element, using the enum member name, for
        ''' example value="UNREAD".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As MarkEnvelopeRequestMARKValue
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set block, value refers to the implicit setter parameter, not to the
                ' property that shares its name, so the incoming enum is what gets stored.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning mark.value = UNREAD without also setting this flag writes no value attribute.
        ''' Reading XML that has the attribute sets the flag True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                ' Here value is the Boolean setter parameter. The notification names
                ' "valueSpecified", not "value".
                Me.valueFieldSpecified = value
                Me.RaisePropertyChanged("valueSpecified")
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
    ''' Five ordered string elements. Each is omitted when Nothing, and none is checked against a
    ''' set of allowed statuses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ENVELOPE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0, written first inside each ENVELOPE.
        ''' </summary>
        Private uUIDField As String
        
        Private sENDERField As String
        
        Private rECEIVERField As String
        
        Private sTATUSField As String
        
        Private sTATUS_DESCRIPTIONField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SENDER() As String
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property RECEIVER() As String
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property STATUS_DESCRIPTION() As String
            Get
                Return Me.sTATUS_DESCRIPTIONField
            End Get
            Set
                Me.sTATUS_DESCRIPTIONField = value
                Me.RaisePropertyChanged("STATUS_DESCRIPTION")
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
    ''' Adds a single optional Boolean after the members from REQUEST. It is sent only when
    ''' READ_INCLUDEDSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetEnvelopeRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' When sent, the Boolean value is written as "true" or "false".
        ''' </summary>
        Private rEAD_INCLUDEDField As Boolean
        
        ''' <summary>
        ''' Starts False, so a new GetEnvelopeRequest sends no READ_INCLUDED element.
        ''' </summary>
        Private rEAD_INCLUDEDFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property READ_INCLUDED() As Boolean
            Get
                Return Me.rEAD_INCLUDEDField
            End Get
            Set
                Me.rEAD_INCLUDEDField = value
                Me.RaisePropertyChanged("READ_INCLUDED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property READ_INCLUDEDSpecified() As Boolean
            Get
                Return Me.rEAD_INCLUDEDFieldSpecified
            End Get
            Set
                Me.rEAD_INCLUDEDFieldSpecified = value
                Me.RaisePropertyChanged("READ_INCLUDEDSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An anonymous type holding one UUID string. Nothing gives an element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetEnvelopeStatusRequestENVELOPE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private uUIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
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
    ''' Two status strings, kept exactly as received. Nothing here parses or compares them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceStatusResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing when the reply lacks the element. An empty element gives an empty string
        ''' instead.
        ''' </summary>
        Private sTATUSField As String
        
        Private sTATUS_DESCRIPTIONField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property STATUS_DESCRIPTION() As String
            Get
                Return Me.sTATUS_DESCRIPTIONField
            End Get
            Set
                Me.sTATUS_DESCRIPTIONField = value
                Me.RaisePropertyChanged("STATUS_DESCRIPTION")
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
    ''' One UUID string, written unqualified at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class getAppRespRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private uUIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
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
    ''' A list of base64Binary entries, each decoded to its own byte array on reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class getAppRespResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored by reference. A new instance holds Nothing, so code that loops over it should
        ''' check for Nothing first.
        ''' </summary>
        Private aPPRESPONSEField() As base64Binary
        
        ''' <summary>
        ''' The explicit "APPRESPONSE" name writes each entry as a repeated APPRESPONSE sibling,
        ''' whose text is that entry's base64 bytes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("APPRESPONSE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property APPRESPONSE() As base64Binary()
            Get
                Return Me.aPPRESPONSEField
            End Get
            Set
                Me.aPPRESPONSEField = value
                Me.RaisePropertyChanged("APPRESPONSE")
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
    ''' Adds one nested search key after the members from REQUEST. Nothing omits the key element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceSerialRequest
        Inherits REQUEST
        
        Private iNVOICESERIAL_SEARCH_KEYField As GetInvoiceSerialRequestINVOICESERIAL_SEARCH_KEY
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICESERIAL_SEARCH_KEY() As GetInvoiceSerialRequestINVOICESERIAL_SEARCH_KEY
            Get
                Return Me.iNVOICESERIAL_SEARCH_KEYField
            End Get
            Set
                Me.iNVOICESERIAL_SEARCH_KEYField = value
                Me.RaisePropertyChanged("INVOICESERIAL_SEARCH_KEY")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A string code followed by an Integer YEAR. YEAR has no Specified flag, so it is always
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceSerialRequestINVOICESERIAL_SEARCH_KEY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private iNVOICESERIALCODEField As String
        
        ''' <summary>
        ''' An unassigned key sends YEAR as 0. A reply or request with a non-numeric YEAR makes
        ''' deserialization throw.
        ''' </summary>
        Private yEARField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICESERIALCODE() As String
            Get
                Return Me.iNVOICESERIALCODEField
            End Get
            Set
                Me.iNVOICESERIALCODEField = value
                Me.RaisePropertyChanged("INVOICESERIALCODE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property YEAR() As Integer
            Get
                Return Me.yEARField
            End Get
            Set
                Me.yEARField = value
                Me.RaisePropertyChanged("YEAR")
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
    ''' One SERIAL_NUMBER string, returned as text with no format check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceSerialResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sERIAL_NUMBERField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SERIAL_NUMBER() As String
            Get
                Return Me.sERIAL_NUMBERField
            End Get
            Set
                Me.sERIAL_NUMBERField = value
                Me.RaisePropertyChanged("SERIAL_NUMBER")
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
    ''' Wraps an array of entries, each holding a number string and a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceResponseDateResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A fixed-length array. Replacing it raises "INVOICERESPONSEDATE"; editing an entry inside
        ''' it does not.
        ''' </summary>
        Private iNVOICERESPONSEDATEField() As GetInvoiceResponseDateResponseINVOICERESPONSEDATE
        
        <System.Xml.Serialization.XmlElementAttribute("INVOICERESPONSEDATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICERESPONSEDATE() As GetInvoiceResponseDateResponseINVOICERESPONSEDATE()
            Get
                Return Me.iNVOICERESPONSEDATEField
            End Get
            Set
                Me.iNVOICERESPONSEDATEField = value
                Me.RaisePropertyChanged("INVOICERESPONSEDATE")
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
    ''' An anonymous type for each entry. INVOICENUMBER is omitted when Nothing, but RESPONSEDATE is
    ''' always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceResponseDateResponseINVOICERESPONSEDATE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private iNVOICENUMBERField As String
        
        ''' <summary>
        ''' A Date with no Specified flag. An entry with no date in the reply reads back as
        ''' Date.MinValue, the same as an entry never given one.
        ''' </summary>
        Private rESPONSEDATEField As Date
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICENUMBER() As String
            Get
                Return Me.iNVOICENUMBERField
            End Get
            Set
                Me.iNVOICENUMBERField = value
                Me.RaisePropertyChanged("INVOICENUMBER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property RESPONSEDATE() As Date
            Get
                Return Me.rESPONSEDATEField
            End Get
            Set
                Me.rESPONSEDATEField = value
                Me.RaisePropertyChanged("RESPONSEDATE")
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
    ''' Three ordered strings per entry. Each is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetArchiveInvoiceResponseList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private uUIDField As String
        
        Private sTATUSField As String
        
        Private sTATUS_DESCRIPTIONField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property STATUS_DESCRIPTION() As String
            Get
                Return Me.sTATUS_DESCRIPTIONField
            End Get
            Set
                Me.sTATUS_DESCRIPTIONField = value
                Me.RaisePropertyChanged("STATUS_DESCRIPTION")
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
    ''' Holds an array of STOKLIST entries written as repeated STOKLIST siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetStokResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field and property share the name of their element type. In VB the As clause still
        ''' resolves STOKLIST to the type.
        ''' </summary>
        Private sTOKLISTField() As STOKLIST
        
        <System.Xml.Serialization.XmlElementAttribute("STOKLIST", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property STOKLIST() As STOKLIST()
            Get
                Return Me.sTOKLISTField
            End Get
            Set
                Me.sTOKLISTField = value
                Me.RaisePropertyChanged("STOKLIST")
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
    ''' Two ordered strings, VKN then UNVAN. Each is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MaliMusavirList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept as text, so any leading zeros in the value survive the round trip.
        ''' </summary>
        Private vKNField As String
        
        Private uNVANField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property VKN() As String
            Get
                Return Me.vKNField
            End Get
            Set
                Me.vKNField = value
                Me.RaisePropertyChanged("VKN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property UNVAN() As String
            Get
                Return Me.uNVANField
            End Get
            Set
                Me.uNVANField = value
                Me.RaisePropertyChanged("UNVAN")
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
    ''' The same two members as MaliMusavirList, but a separate class, so the two cannot be assigned
    ''' to each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetCompanyBasicResponseList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vKNField As String
        
        Private uNVANField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property VKN() As String
            Get
                Return Me.vKNField
            End Get
            Set
                Me.vKNField = value
                Me.RaisePropertyChanged("VKN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property UNVAN() As String
            Get
                Return Me.uNVANField
            End Get
            Set
                Me.uNVANField = value
                Me.RaisePropertyChanged("UNVAN")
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
    ''' PERIOD and STATUS are both strings. Nothing here parses the period text into a date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetEDefterResponseList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0. The text assigned is the text sent.
        ''' </summary>
        Private pERIODField As String
        
        Private sTATUSField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property PERIOD() As String
            Get
                Return Me.pERIODField
            End Get
            Set
                Me.pERIODField = value
                Me.RaisePropertyChanged("PERIOD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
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
    ''' Three ordered elements: ID, UUID and CONTENT. CONTENT carries its bytes as base64 text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GiderPusulasi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private iDField As String
        
        Private uUIDField As String
        
        ''' <summary>
        ''' Nothing omits CONTENT. A base64Binary whose Value is Nothing writes an empty CONTENT
        ''' element.
        ''' </summary>
        Private cONTENTField As base64Binary
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property UUID() As String
            Get
                Return Me.uUIDField
            End Get
            Set
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property CONTENT() As base64Binary
            Get
                Return Me.cONTENTField
            End Get
            Set
                Me.cONTENTField = value
                Me.RaisePropertyChanged("CONTENT")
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
    ''' Declares no serialized members. Any instance is written as an element with no content, and
    ''' child content or text received in it is skipped on reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class IDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No members, so every NameType instance serializes the same way. Its event can only be raised
    ''' by this class or by a class derived from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NameType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty type. Anything inside a received element of this type is dropped on reading,
    ''' because unknown nodes are skipped by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TelephoneType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No properties. The Protected RaisePropertyChanged is reachable only from this class or from
    ''' a subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TelefaxType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no members, so the content of such an element in XML is not kept in the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicMailType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty type. Two instances always produce identical XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NoteType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No serialized members. The same local-snapshot notification pattern is present as in the
    ''' other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ChannelCodeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty, so an instance is written as an element with no children and no attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ChannelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Inside the SFaturaEDM namespace, an unqualified ValueType names this class rather than
    ''' System.ValueType, because the current namespace is searched before imported ones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValueType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No properties. Any name text received in such an element is skipped when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FirstNameType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty type. An instance carries no data between sender and receiver.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FamilyNameType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No serialized members, so the element is written empty whatever the object holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TitleType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares only the event and its raising method, and no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MiddleNameType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty, so an element of this type is written with no content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NameSuffixType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No members. Reading an element of this type keeps none of its content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NationalityIDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty type. Any code text inside a received element of this type is dropped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CurrencyCodeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No properties, so there is nothing to serialize beyond the element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentNoteType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty. Two instances write identical XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LineIDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' No serialized members. The event is declared only to satisfy INotifyPropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LineStatusCodeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data. An instance is written as an empty element, and received content inside it
    ''' is skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DocumentReferenceType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
