' Defines the request bodies that XmlSerializer turns into XML for despatch-related service calls:
' listing users, marking, fetching, sending and loading despatches. Each top-level request class
' inherits REQUEST and adds its own child elements, while nested anonymous types (MARK,
' DESPATCH_SEARCH_KEY, SENDER, RECEIVER) carry the inner elements and attributes. Every setter
' stores its value and then raises PropertyChanged with the property's name, so listeners see each
' assignment, even one that leaves the value unchanged. For Date, Boolean and Integer members, a
' paired XmlIgnore'd Specified flag decides whether the element is written at all, so callers must
' set both the value and its flag.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SIrsaliyeEDM
    
    ''' <summary>
    ''' Filters for a user-list query. The register and removed time bounds and REMOVED_ONLY are
    ''' value types, so each is written only when its Specified companion is True; DOCUMENTTYPE and
    ''' UNIT are left out when Nothing. REGISTER_TIME_END has Order 5, so the element sequence is
    ''' REGISTER_TIME_START, REMOVED_TIME_START, REMOVED_ONLY, DOCUMENTTYPE, UNIT,
    ''' REGISTER_TIME_END, and the two register bounds are not adjacent in the XML.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetUserListRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Starts at Date.MinValue, which would be sent as a real date if
        ''' REGISTER_TIME_STARTSpecified were set to True without assigning this value.
        ''' </summary>
        Private rEGISTER_TIME_STARTField As Date
        
        ''' <summary>
        ''' False on a new instance, so no REGISTER_TIME_START element is sent until the caller sets
        ''' the flag to True.
        ''' </summary>
        Private rEGISTER_TIME_STARTFieldSpecified As Boolean
        
        Private rEMOVED_TIME_STARTField As Date
        
        Private rEMOVED_TIME_STARTFieldSpecified As Boolean
        
        ''' <summary>
        ''' A stored False and an absent element look the same in this field; only
        ''' REMOVED_ONLYFieldSpecified tells them apart on the wire.
        ''' </summary>
        Private rEMOVED_ONLYField As Boolean
        
        Private rEMOVED_ONLYFieldSpecified As Boolean
        
        Private dOCUMENTTYPEField As String
        
        Private uNITField As String
        
        Private rEGISTER_TIME_ENDField As Date
        
        Private rEGISTER_TIME_ENDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position among the class's children, and Unqualified writes
        ''' the element name without a namespace prefix. With no DataType given, the Date is written
        ''' as a full date-and-time value, time of day included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REGISTER_TIME_START() As Date
            Get
                Return Me.rEGISTER_TIME_STARTField
            End Get
            Set
                Me.rEGISTER_TIME_STARTField = value
                ' RaisePropertyChanged is inherited from REQUEST; the string must match the
                ' property name exactly for listeners that filter by name.
                Me.RaisePropertyChanged("REGISTER_TIME_START")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer pairs it with
        ''' REGISTER_TIME_START by the name-plus-Specified pattern, reading it when writing and
        ''' setting it to True when the element is present while reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property REGISTER_TIME_STARTSpecified() As Boolean
            Get
                Return Me.rEGISTER_TIME_STARTFieldSpecified
            End Get
            Set
                Me.rEGISTER_TIME_STARTFieldSpecified = value
                Me.RaisePropertyChanged("REGISTER_TIME_STARTSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as REGISTER_TIME_START: written as a date and time, and only when
        ''' REMOVED_TIME_STARTSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property REMOVED_TIME_START() As Date
            Get
                Return Me.rEMOVED_TIME_STARTField
            End Get
            Set
                Me.rEMOVED_TIME_STARTField = value
                Me.RaisePropertyChanged("REMOVED_TIME_START")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property REMOVED_TIME_STARTSpecified() As Boolean
            Get
                Return Me.rEMOVED_TIME_STARTFieldSpecified
            End Get
            Set
                Me.rEMOVED_TIME_STARTFieldSpecified = value
                Me.RaisePropertyChanged("REMOVED_TIME_STARTSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Because a Boolean cannot be Nothing, setting this to False alone does not send False;
        ''' REMOVED_ONLYSpecified must also be True for the element to appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property REMOVED_ONLY() As Boolean
            Get
                Return Me.rEMOVED_ONLYField
            End Get
            Set
                Me.rEMOVED_ONLYField = value
                Me.RaisePropertyChanged("REMOVED_ONLY")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property REMOVED_ONLYSpecified() As Boolean
            Get
                Return Me.rEMOVED_ONLYFieldSpecified
            End Get
            Set
                Me.rEMOVED_ONLYFieldSpecified = value
                Me.RaisePropertyChanged("REMOVED_ONLYSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String elements carry no Specified flag: a Nothing value leaves the element out, while
        ''' an empty string still writes an empty DOCUMENTTYPE element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property DOCUMENTTYPE() As String
            Get
                Return Me.dOCUMENTTYPEField
            End Get
            Set
                Me.dOCUMENTTYPEField = value
                Me.RaisePropertyChanged("DOCUMENTTYPE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after DOCUMENTTYPE by Order 4; no format check is applied to the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property UNIT() As String
            Get
                Return Me.uNITField
            End Get
            Set
                Me.uNITField = value
                Me.RaisePropertyChanged("UNIT")
            End Set
        End Property
        
        ''' <summary>
        ''' Upper register bound; sent last among this class's elements and only when
        ''' REGISTER_TIME_ENDSpecified is True, independently of whether the start bound is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property REGISTER_TIME_END() As Date
            Get
                Return Me.rEGISTER_TIME_ENDField
            End Get
            Set
                Me.rEGISTER_TIME_ENDField = value
                Me.RaisePropertyChanged("REGISTER_TIME_END")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property REGISTER_TIME_ENDSpecified() As Boolean
            Get
                Return Me.rEGISTER_TIME_ENDFieldSpecified
            End Get
            Set
                Me.rEGISTER_TIME_ENDFieldSpecified = value
                Me.RaisePropertyChanged("REGISTER_TIME_ENDSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single MARK element holding the despatches to mark and the mark value. If MARK is
    ''' Nothing, no MARK element is written and only the inherited REQUEST members remain in the
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MarkDespatchRequest
        Inherits REQUEST
        
        Private mARKField As MarkDespatchRequestMARK
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property MARK() As MarkDespatchRequestMARK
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
    ''' AnonymousType means this shape has no named schema type of its own and exists only as the
    ''' content of the MARK element. Unlike the REQUEST-derived classes, it declares its own
    ''' PropertyChanged event and raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class MarkDespatchRequestMARK
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as an array; with XmlElement on the property, each entry becomes a repeated sibling
        ''' DESPATCH element directly under MARK with no wrapping array element, and a Nothing or
        ''' empty array writes none.
        ''' </summary>
        Private dESPATCHField() As DESPATCH
        
        Private valueField As MarkDespatchRequestMARKValue
        
        Private valueFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("DESPATCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCH() As DESPATCH()
            Get
                Return Me.dESPATCHField
            End Get
            Set
                Me.dESPATCHField = value
                Me.RaisePropertyChanged("DESPATCH")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the MARK element rather than as a child element, and only
        ''' when valueSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As MarkDespatchRequestMARKValue
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value names the implicit setter parameter, not the property
                ' itself, so the incoming value is stored rather than the property being read
                ' back.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls only the value attribute; the DESPATCH elements are written regardless of this
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
                Me.RaisePropertyChanged("valueSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class; RaiseEvent does nothing when no handler is
        ''' attached.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and subclasses raise it; each call builds a fresh
        ''' PropertyChangedEventArgs with this instance as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Fetch request combining a search key, a header-only switch and a content type, written in
    ''' that order by Order 0, 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetDespatchRequest
        Inherits REQUEST
        
        Private dESPATCH_SEARCH_KEYField As GetDespatchRequestDESPATCH_SEARCH_KEY
        
        Private hEADER_ONLYField As String
        
        Private dESPATCH_CONTENT_TYPEField As DESPATCH_CONTENT_TYPE
        
        ''' <summary>
        ''' Gives HEADER_ONLY the same value as its DefaultValue attribute, so a new request omits
        ''' that element, and reading XML that lacks it leaves the property at N.
        ''' </summary>
        Public Sub New()
            ' Runs the REQUEST constructor before the field is set, so the base part is
            ' initialised first.
            MyBase.New
            Me.hEADER_ONLYField = "N"
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCH_SEARCH_KEY() As GetDespatchRequestDESPATCH_SEARCH_KEY
            Get
                Return Me.dESPATCH_SEARCH_KEYField
            End Get
            Set
                Me.dESPATCH_SEARCH_KEYField = value
                Me.RaisePropertyChanged("DESPATCH_SEARCH_KEY")
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue N makes XmlSerializer skip the element whenever the value equals N:
        ''' HEADER_ONLY = N writes nothing, while HEADER_ONLY = Y writes the element. DataType token
        ''' maps the value to the XML Schema token type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=1), System.ComponentModel.DefaultValueAttribute("N")>  _
        Public Property HEADER_ONLY() As String
            Get
                Return Me.hEADER_ONLYField
            End Get
            Set
                ' No check limits the value to N or Y; a Nothing value is also left out of the
                ' XML.
                Me.hEADER_ONLYField = value
                Me.RaisePropertyChanged("HEADER_ONLY")
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Specified companion, unlike the Date, Boolean and Integer members elsewhere in
        ''' this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property DESPATCH_CONTENT_TYPE() As DESPATCH_CONTENT_TYPE
            Get
                Return Me.dESPATCH_CONTENT_TYPEField
            End Get
            Set
                Me.dESPATCH_CONTENT_TYPEField = value
                Me.RaisePropertyChanged("DESPATCH_CONTENT_TYPE")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Search criteria nested inside DESPATCH_SEARCH_KEY, sixteen elements in Order 0 to 15. Unset
    ''' criteria are omitted: strings when Nothing, and Integer, Date and Boolean members when their
    ''' Specified flag is False, so a key with only UUID set sends a single UUID element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetDespatchRequestDESPATCH_SEARCH_KEY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at 0; that 0 is sent only if LIMITSpecified is True, otherwise no LIMIT element
        ''' is written whatever number is stored.
        ''' </summary>
        Private lIMITField As Integer
        
        Private lIMITFieldSpecified As Boolean
        
        Private idField As String
        
        Private uUIDField As String
        
        Private fROMField As String
        
        ''' <summary>
        ''' Named toField because the property is the bracketed keyword TO.
        ''' </summary>
        Private toField As String
        
        Private sTART_DATEField As Date
        
        Private sTART_DATEFieldSpecified As Boolean
        
        Private eND_DATEField As Date
        
        Private eND_DATEFieldSpecified As Boolean
        
        ''' <summary>
        ''' READ_INCLUDED needs READ_INCLUDEDFieldSpecified set to True before either True or False
        ''' reaches the XML.
        ''' </summary>
        Private rEAD_INCLUDEDField As Boolean
        
        Private rEAD_INCLUDEDFieldSpecified As Boolean
        
        Private dIRECTIONField As String
        
        Private sENDERField As String
        
        Private rECEIVERField As String
        
        Private cR_START_DATEField As Date
        
        Private cR_START_DATEFieldSpecified As Boolean
        
        Private cR_END_DATEField As Date
        
        Private cR_END_DATEFieldSpecified As Boolean
        
        Private cONNECTORSTATUSDESCRIPTIONField As String
        
        Private iSARCHIVEDField As Boolean
        
        Private iSARCHIVEDFieldSpecified As Boolean
        
        Private eRP_REFERENCEField As String
        
        ''' <summary>
        ''' Written first among the search criteria because of Order 0.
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LIMITSpecified() As Boolean
            Get
                Return Me.lIMITFieldSpecified
            End Get
            Set
                Me.lIMITFieldSpecified = value
                Me.RaisePropertyChanged("LIMITSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType normalizedString maps ID to the XML Schema normalizedString type; UUID below
        ''' uses the same mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="normalizedString", Order:=1)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="normalizedString", Order:=2)>  _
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
        ''' FROM and TO are token-typed strings; they are written only when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=3)>  _
        Public Property FROM() As String
            Get
                Return Me.fROMField
            End Get
            Set
                Me.fROMField = value
                Me.RaisePropertyChanged("FROM")
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because To is a Visual Basic keyword; the element name and the change
        ''' notification still use the bare name TO.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=4)>  _
        Public Property [TO]() As String
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
                Me.RaisePropertyChanged("TO")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date writes only the calendar day and drops any time of day, so a value at
        ''' 14:30 is sent with its day alone. CR_START_DATE and CR_END_DATE below carry no DataType
        ''' and keep the time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=5)>  _
        Public Property START_DATE() As Date
            Get
                Return Me.sTART_DATEField
            End Get
            Set
                Me.sTART_DATEField = value
                Me.RaisePropertyChanged("START_DATE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property START_DATESpecified() As Boolean
            Get
                Return Me.sTART_DATEFieldSpecified
            End Get
            Set
                Me.sTART_DATEFieldSpecified = value
                Me.RaisePropertyChanged("START_DATESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same date-only format as START_DATE; sent only when END_DATESpecified is True,
        ''' independently of the start bound.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=6)>  _
        Public Property END_DATE() As Date
            Get
                Return Me.eND_DATEField
            End Get
            Set
                Me.eND_DATEField = value
                Me.RaisePropertyChanged("END_DATE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property END_DATESpecified() As Boolean
            Get
                Return Me.eND_DATEFieldSpecified
            End Get
            Set
                Me.eND_DATEFieldSpecified = value
                Me.RaisePropertyChanged("END_DATESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a Boolean element once READ_INCLUDEDSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        
        ''' <summary>
        ''' DIRECTION, SENDER and RECEIVER are free token strings here; nothing in this class
        ''' restricts their values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=8)>  _
        Public Property DIRECTION() As String
            Get
                Return Me.dIRECTIONField
            End Get
            Set
                Me.dIRECTIONField = value
                Me.RaisePropertyChanged("DIRECTION")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=9)>  _
        Public Property SENDER() As String
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=10)>  _
        Public Property RECEIVER() As String
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        ''' <summary>
        ''' No DataType, so unlike START_DATE this bound is written with its time of day; it still
        ''' depends on CR_START_DATESpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property CR_START_DATE() As Date
            Get
                Return Me.cR_START_DATEField
            End Get
            Set
                Me.cR_START_DATEField = value
                Me.RaisePropertyChanged("CR_START_DATE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CR_START_DATESpecified() As Boolean
            Get
                Return Me.cR_START_DATEFieldSpecified
            End Get
            Set
                Me.cR_START_DATEFieldSpecified = value
                Me.RaisePropertyChanged("CR_START_DATESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with CR_START_DATE but sent on its own flag, so either bound can be given alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property CR_END_DATE() As Date
            Get
                Return Me.cR_END_DATEField
            End Get
            Set
                Me.cR_END_DATEField = value
                Me.RaisePropertyChanged("CR_END_DATE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CR_END_DATESpecified() As Boolean
            Get
                Return Me.cR_END_DATEFieldSpecified
            End Get
            Set
                Me.cR_END_DATEFieldSpecified = value
                Me.RaisePropertyChanged("CR_END_DATESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Token-typed string, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=13)>  _
        Public Property CONNECTORSTATUSDESCRIPTION() As String
            Get
                Return Me.cONNECTORSTATUSDESCRIPTIONField
            End Get
            Set
                Me.cONNECTORSTATUSDESCRIPTIONField = value
                Me.RaisePropertyChanged("CONNECTORSTATUSDESCRIPTION")
            End Set
        End Property
        
        ''' <summary>
        ''' Needs ISARCHIVEDSpecified set to True to be sent, even when the stored value is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property ISARCHIVED() As Boolean
            Get
                Return Me.iSARCHIVEDField
            End Get
            Set
                Me.iSARCHIVEDField = value
                Me.RaisePropertyChanged("ISARCHIVED")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Plain string with no DataType, written last by Order 15 and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property ERP_REFERENCE() As String
            Get
                Return Me.eRP_REFERENCEField
            End Get
            Set
                Me.eRP_REFERENCEField = value
                Me.RaisePropertyChanged("ERP_REFERENCE")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each setter in this class with the property's name.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raiser pattern as in MarkDespatchRequestMARK; each anonymous type keeps its own
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one DESPATCHMODEL as a single DESPATCH element, unlike SendDespatchRequest, which
    ''' carries explicit SENDER and RECEIVER parties and an array of DESPATCH elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendDespatchRequestModel
        Inherits REQUEST
        
        ''' <summary>
        ''' One object, not an array, so at most one DESPATCH element is written; Nothing writes
        ''' none.
        ''' </summary>
        Private dESPATCHField As DESPATCHMODEL
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCH() As DESPATCHMODEL
            Get
                Return Me.dESPATCHField
            End Get
            Set
                Me.dESPATCHField = value
                Me.RaisePropertyChanged("DESPATCH")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Order 0, 1 and 2 put SENDER first, then RECEIVER, then the DESPATCH elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendDespatchRequest
        Inherits REQUEST
        
        Private sENDERField As SendDespatchRequestSENDER
        
        Private rECEIVERField As SendDespatchRequestRECEIVER
        
        ''' <summary>
        ''' Each array entry becomes its own DESPATCH sibling after RECEIVER; a Nothing array writes
        ''' no DESPATCH element.
        ''' </summary>
        Private dESPATCHField() As DESPATCH
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SENDER() As SendDespatchRequestSENDER
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property RECEIVER() As SendDespatchRequestRECEIVER
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit name DESPATCH keeps the element name fixed even though the array holds many
        ''' items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DESPATCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property DESPATCH() As DESPATCH()
            Get
                Return Me.dESPATCHField
            End Get
            Set
                Me.dESPATCHField = value
                Me.RaisePropertyChanged("DESPATCH")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both identifiers are XML attributes on the SENDER element, so that element has no children;
    ''' an attribute whose value is Nothing is left off.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class SendDespatchRequestSENDER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vknField As String
        
        Private aliasField As String
        
        ''' <summary>
        ''' Written as the vkn attribute of SENDER; no format check is done on the text.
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
        ''' Bracketed because Alias is a Visual Basic keyword; the attribute and the change
        ''' notification use the bare name alias.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for vkn and alias, with this instance as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as SendDespatchRequestSENDER but a separate class, so changes to one party's
    ''' attributes do not affect the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class SendDespatchRequestRECEIVER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private vknField As String
        
        Private aliasField As String
        
        ''' <summary>
        ''' Written as the vkn attribute of RECEIVER, independently of the sender's value.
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
        ''' Bracketed for the same keyword reason as in the sender class; serialized as the alias
        ''' attribute.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for the receiver's vkn and alias changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Load request that also writes a single DESPATCH element, but its content follows
    ''' DESPATCHNEWMODEL rather than DESPATCHMODEL, so the top-level XML matches
    ''' SendDespatchRequestModel while the inner content differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadDespatchRequestModel
        Inherits REQUEST
        
        ''' <summary>
        ''' Holds one object; Nothing leaves the DESPATCH element out of the request.
        ''' </summary>
        Private dESPATCHField As DESPATCHNEWMODEL
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCH() As DESPATCHNEWMODEL
            Get
                Return Me.dESPATCHField
            End Get
            Set
                ' Like the other REQUEST-derived setters, this relies on the inherited
                ' RaisePropertyChanged and raises for every assignment.
                Me.dESPATCHField = value
                Me.RaisePropertyChanged("DESPATCH")
            End Set
        End Property
    End Class
End Namespace
