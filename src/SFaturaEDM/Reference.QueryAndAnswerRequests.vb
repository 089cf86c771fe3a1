' Request message classes for an invoicing web service, each mapped by XmlSerializer to an ordered
' sequence of XML elements. Every class except MarkInvoiceRequestMARK inherits REQUEST, and each
' setter stores the new value and then calls RaisePropertyChanged with the property's name.
' Optional value-type elements are paired with an XmlIgnore'd ...Specified flag, which the
' serializer reads to decide whether to write that element. The Order numbers fix the element
' sequence. Defaults declared with DefaultValueAttribute are left out of the output, and matching
' field initializers make a new or deserialized object hold that default.
Namespace SFaturaEDM
    
    ''' <summary>
    ''' Carries a list of UUID strings. The XmlElement name on the array makes each entry a sibling
    ''' UUID element with no wrapper element, and a null array writes no UUID elements at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceStatusAllRequest
        Inherits REQUEST
        
        Private uUIDField() As String
        
        ''' <summary>
        ''' DataType token declares each string as the XML Schema token type rather than plain
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("UUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=0)>  _
        Public Property UUID() As String()
            Get
                Return Me.uUIDField
            End Get
            Set
                ' The array is kept by reference. Changing one of its items later goes through no
                ' setter, so it raises no change notification.
                Me.uUIDField = value
                Me.RaisePropertyChanged("UUID")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines one INVOICE with two optional date ranges, START/END and CR_START/CR_END. Each date
    ''' is written only when its Specified flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceStatusRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' A null INVOICE means no INVOICE element is written.
        ''' </summary>
        Private iNVOICEField As INVOICE
        
        Private sTART_DATEField As Date
        
        ''' <summary>
        ''' Until this is set True, START_DATE stays out of the XML, so the Date field's default
        ''' value of Date.MinValue is never sent.
        ''' </summary>
        Private sTART_DATEFieldSpecified As Boolean
        
        Private eND_DATEField As Date
        
        Private eND_DATEFieldSpecified As Boolean
        
        Private cR_START_DATEField As Date
        
        Private cR_START_DATEFieldSpecified As Boolean
        
        Private cR_END_DATEField As Date
        
        Private cR_END_DATEFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICE() As INVOICE
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date writes only the calendar date, so any time of day stored here is dropped
        ''' from the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=1)>  _
        Public Property START_DATE() As Date
            Get
                Return Me.sTART_DATEField
            End Get
            Set
                ' Setting the date does not set START_DATESpecified. Callers must set both, or the
                ' element is left out even though a value is held.
                Me.sTART_DATEField = value
                Me.RaisePropertyChanged("START_DATE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the
        ''' member-name-plus-Specified pattern and sets it True when it reads a START_DATE element.
        ''' </summary>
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
        ''' Same date-only rule as START_DATE, and it is sent only when END_DATESpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=2)>  _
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
        ''' Second, independent date range with Order 3 and 4. It follows the same pairing with its
        ''' own Specified flags, so either range can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=3)>  _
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
        ''' Written only when CR_END_DATESpecified is True, and like the other date fields it loses
        ''' any time of day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=4)>  _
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
    End Class
    
    ''' <summary>
    ''' Carries a single GIBUSER. If USER is null, the request body holds no USER element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CheckUserRequest
        Inherits REQUEST
        
        Private uSERField As GIBUSER
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property USER() As GIBUSER
            Get
                Return Me.uSERField
            End Get
            Set
                Me.uSERField = value
                Me.RaisePropertyChanged("USER")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Names a TYPE and a UNIT. TYPE is left out of the XML when it holds its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetUserListBinaryRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' The initializer matches the DefaultValueAttribute below. When no TYPE element arrives, a
        ''' deserialized object therefore still reads XML instead of the enum's zero value.
        ''' </summary>
        Private tYPEField As GetUserListBinaryRequestTYPE = GetUserListBinaryRequestTYPE.XML
        
        Private uNITField As String
        
        ''' <summary>
        ''' Because of DefaultValueAttribute, the serializer writes no TYPE element while TYPE
        ''' equals XML. Any other member produces a TYPE element before UNIT, so a missing TYPE
        ''' element stands for XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
         System.ComponentModel.DefaultValueAttribute(GetUserListBinaryRequestTYPE.XML)>  _
        Public Property TYPE() As GetUserListBinaryRequestTYPE
            Get
                Return Me.tYPEField
            End Get
            Set
                Me.tYPEField = value
                Me.RaisePropertyChanged("TYPE")
            End Set
        End Property
        
        ''' <summary>
        ''' Token-typed string. When it is null, no UNIT element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=1)>  _
        Public Property UNIT() As String
            Get
                Return Me.uNITField
            End Get
            Set
                Me.uNITField = value
                Me.RaisePropertyChanged("UNIT")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filters a user list by register and removal times, a removed-only flag, a document type and
    ''' a unit. Every value-type filter is optional through its Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetUserListRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Each Date and Boolean field below has a Specified partner. A filter reaches the XML only
        ''' when its partner is True.
        ''' </summary>
        Private rEGISTER_TIME_STARTField As Date
        
        Private rEGISTER_TIME_STARTFieldSpecified As Boolean
        
        Private rEMOVED_TIME_STARTField As Date
        
        Private rEMOVED_TIME_STARTFieldSpecified As Boolean
        
        ''' <summary>
        ''' Combined with REMOVED_ONLYFieldSpecified, this gives three outcomes: no element, true or
        ''' false.
        ''' </summary>
        Private rEMOVED_ONLYField As Boolean
        
        Private rEMOVED_ONLYFieldSpecified As Boolean
        
        Private dOCUMENTTYPEField As String
        
        Private uNITField As String
        
        Private rEGISTER_TIME_ENDField As Date
        
        Private rEGISTER_TIME_ENDFieldSpecified As Boolean
        
        ''' <summary>
        ''' No DataType is given, so this Date is written as xs:dateTime with its time of day. This
        ''' differs from the date-only fields of GetInvoiceStatusRequest.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REGISTER_TIME_START() As Date
            Get
                Return Me.rEGISTER_TIME_STARTField
            End Get
            Set
                Me.rEGISTER_TIME_STARTField = value
                Me.RaisePropertyChanged("REGISTER_TIME_START")
            End Set
        End Property
        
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
        ''' Written as xs:dateTime and only when REMOVED_TIME_STARTSpecified is True.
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
        ''' With REMOVED_ONLY = True but REMOVED_ONLYSpecified = False, no REMOVED_ONLY element is
        ''' written. The True value is therefore not sent.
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
        ''' A plain string with no Specified partner. The element is written whenever the value is
        ''' not null.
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
        ''' Unlike UNIT in GetUserListBinaryRequest, this one has no token DataType, so it is typed
        ''' as an ordinary string.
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
        ''' Order 5 puts REGISTER_TIME_END after UNIT rather than next to REGISTER_TIME_START. The
        ''' Order values define the element sequence, so renumbering them changes the XML that is
        ''' sent.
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
        
        ''' <summary>
        ''' Needs to be True for REGISTER_TIME_END to appear, just like the start time's flag.
        ''' </summary>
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
    ''' Sends a STATUS token with repeated INVOICE, DESCRIPTION and CREATERETURNINVOICE elements.
    ''' The Order values write them as groups: every INVOICE, then every DESCRIPTION, then every
    ''' CREATERETURNINVOICE, never interleaved.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceResponseWithServerSignRequest
        Inherits REQUEST
        
        Private sTATUSField As String
        
        ''' <summary>
        ''' Each array is independent. Nothing in this class checks that the INVOICE, DESCRIPTION
        ''' and CREATERETURNINVOICE arrays have the same length.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        Private dESCRIPTIONField() As String
        
        Private cREATERETURNINVOICEField() As Boolean
        
        ''' <summary>
        ''' Token-typed status string. When it is null, no STATUS element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=0)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement name flattens the array, so two invoices become two sibling INVOICE
        ''' elements with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property INVOICE() As INVOICE()
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DESCRIPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property DESCRIPTION() As String()
            Get
                Return Me.dESCRIPTIONField
            End Get
            Set
                Me.dESCRIPTIONField = value
                Me.RaisePropertyChanged("DESCRIPTION")
            End Set
        End Property
        
        ''' <summary>
        ''' Each Boolean becomes its own CREATERETURNINVOICE element holding true or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CREATERETURNINVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property CREATERETURNINVOICE() As Boolean()
            Get
                Return Me.cREATERETURNINVOICEField
            End Get
            Set
                Me.cREATERETURNINVOICEField = value
                Me.RaisePropertyChanged("CREATERETURNINVOICE")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a list of base64Binary items, each written as a sibling APPRESPONSE element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendInvoiceResponseRequest
        Inherits REQUEST
        
        Private aPPRESPONSEField() As base64Binary
        
        ''' <summary>
        ''' A null or empty array produces a request with no APPRESPONSE elements.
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
    End Class
    
    ''' <summary>
    ''' Same STATUS, INVOICE and DESCRIPTION layout as SendInvoiceResponseWithServerSignRequest, but
    ''' without the CREATERETURNINVOICE list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PrepareInvoiceResponseRequest
        Inherits REQUEST
        
        Private sTATUSField As String
        
        Private iNVOICEField() As INVOICE
        
        Private dESCRIPTIONField() As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=0)>  _
        Public Property STATUS() As String
            Get
                Return Me.sTATUSField
            End Get
            Set
                Me.sTATUSField = value
                Me.RaisePropertyChanged("STATUS")
            End Set
        End Property
        
        ''' <summary>
        ''' INVOICE elements are written after STATUS and before every DESCRIPTION element,
        ''' following the Order values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property INVOICE() As INVOICE()
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DESCRIPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property DESCRIPTION() As String()
            Get
                Return Me.dESCRIPTIONField
            End Get
            Set
                Me.dESCRIPTIONField = value
                Me.RaisePropertyChanged("DESCRIPTION")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single MARK element. All of the marking detail lives in MarkInvoiceRequestMARK.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MarkInvoiceRequest
        Inherits REQUEST
        
        Private mARKField As MarkInvoiceRequestMARK
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property MARK() As MarkInvoiceRequestMARK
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
    ''' Describes the MARK element's inline type. AnonymousType means it is not a named schema type.
    ''' It does not inherit REQUEST, so it implements INotifyPropertyChanged and raises the event
    ''' itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class MarkInvoiceRequestMARK
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as child INVOICE elements of MARK, one per array item.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        Private valueField As MarkInvoiceRequestMARKValue
        
        ''' <summary>
        ''' Governs whether the value attribute appears on MARK at all.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICE() As INVOICE()
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute makes this an attribute named value on the MARK element, not a child
        ''' element. It is written only when valueSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As MarkInvoiceRequestMARKValue
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value means the incoming argument, not the property itself.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, the MARK element carries only its INVOICE children and no value attribute.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent with no subscribers does nothing, so this method needs no null check before
        ''' raising.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Every setter in this class routes here with its own property name. Listeners are
            ' notified on each assignment, even when the new value equals the old one.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Looks up an invoice through a search key. Options control whether only the header is
    ''' returned, which content type is requested and the GENERATE_ENTITY value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceRequest
        Inherits REQUEST
        
        Private iNVOICE_SEARCH_KEYField As GetInvoiceRequestINVOICE_SEARCH_KEY
        
        ''' <summary>
        ''' Starts at "N" to match the DefaultValueAttribute below. A new or deserialized object
        ''' therefore reads "N" when no HEADER_ONLY element is present.
        ''' </summary>
        Private hEADER_ONLYField As String = "N"
        
        Private iNVOICE_CONTENT_TYPEField As INVOICE_CONTENT_TYPE
        
        Private gENERATE_ENTITYField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICE_SEARCH_KEY() As GetInvoiceRequestINVOICE_SEARCH_KEY
            Get
                Return Me.iNVOICE_SEARCH_KEYField
            End Get
            Set
                Me.iNVOICE_SEARCH_KEYField = value
                Me.RaisePropertyChanged("INVOICE_SEARCH_KEY")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer omits HEADER_ONLY when it equals "N". For example, "Y" writes a
        ''' HEADER_ONLY element holding Y, while "N" writes nothing and relies on the default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=1),  _
         System.ComponentModel.DefaultValueAttribute("N")>  _
        Public Property HEADER_ONLY() As String
            Get
                Return Me.hEADER_ONLYField
            End Get
            Set
                Me.hEADER_ONLYField = value
                Me.RaisePropertyChanged("HEADER_ONLY")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the third element, after HEADER_ONLY, whether or not HEADER_ONLY itself is
        ''' emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property INVOICE_CONTENT_TYPE() As INVOICE_CONTENT_TYPE
            Get
                Return Me.iNVOICE_CONTENT_TYPEField
            End Get
            Set
                Me.iNVOICE_CONTENT_TYPEField = value
                Me.RaisePropertyChanged("INVOICE_CONTENT_TYPE")
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string element placed last by Order 3. When it is null, no GENERATE_ENTITY
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property GENERATE_ENTITY() As String
            Get
                Return Me.gENERATE_ENTITYField
            End Get
            Set
                Me.gENERATE_ENTITYField = value
                Me.RaisePropertyChanged("GENERATE_ENTITY")
            End Set
        End Property
    End Class
    
End Namespace
