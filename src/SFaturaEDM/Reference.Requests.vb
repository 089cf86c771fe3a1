' Defines the request messages for an XML service, all serialized by XmlSerializer under the
' tempuri.org namespace with unqualified child elements. REQUEST is the shared base that holds the
' REQUEST_HEADER element, and each operation-specific request inherits it and adds its own
' elements, which XmlSerializer writes after the header in their Order sequence. The nested
' classes marked as anonymous types describe inline element content, such as a search key or an
' archive block. They do not derive from REQUEST, so each one implements change notification
' itself. Every property setter stores the new value and then raises PropertyChanged with the
' property's name.
Namespace SFaturaEDM
    
    ''' <summary>
    ''' The XmlInclude list names the derived request types to XmlSerializer, so a member or
    ''' parameter declared as REQUEST can hold any of them. The serializer marks such an element
    ''' with xsi:type naming the concrete class, and reads that marker back to build the right
    ''' subclass. A new subclass sent through a REQUEST-typed slot must be added to this list, or
    ''' the serializer rejects it as an unexpected type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoadExpenseSlipRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEDefterRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTurmobRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInvoiceResponseDateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetArchiveInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ArchiveInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSessionInfoRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ObjectionInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeCancelInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetInvoiceStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoadInvoiceRequestModel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEnvelopeStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MarkEnvelopeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEnvelopeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoadInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInvoiceStatusAllRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInvoiceStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckUserRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserListBinaryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserListRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendInvoiceResponseWithServerSignRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendInvoiceResponseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PrepareInvoiceResponseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MarkInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendInvoiceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UserRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LogoutRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompanyRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckCounterRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInvoiceSerialRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStokRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetErpRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginRequest))>  _
    Public Class REQUEST
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the backing store for the header that every derived request inherits. While it
        ''' is Nothing, XmlSerializer omits the REQUEST_HEADER element. The header's Order 0 does
        ''' not clash with the Order 0 used in subclasses, because ordering applies within each type
        ''' and base-class elements are written before derived-class ones.
        ''' </summary>
        Private rEQUEST_HEADERField As REQUEST_HEADERType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_HEADER() As REQUEST_HEADERType
            Get
                Return Me.rEQUEST_HEADERField
            End Get
            Set
                Me.rEQUEST_HEADERField = value
                ' This fires on every assignment, even when the new value equals the old one,
                ' because no comparison is made. Handlers must tolerate repeated notifications and
                ' should not assign back to this property.
                Me.RaisePropertyChanged("REQUEST_HEADER")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all derived requests. They raise it through the protected helper below,
        ''' because VB allows RaiseEvent only inside the class that declares the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The helper is protected so that subclass setters can notify. Each caller passes its
        ''' property name as a literal string, so renaming a property without updating the string
        ''' leaves bindings listening for the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work before any
            ' subscriber exists. A new PropertyChangedEventArgs is allocated on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadExpenseSlipRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Holds the slip payload, which is written as the ExpenseSlip element after the inherited
        ''' header. The element is omitted while this field is Nothing.
        ''' </summary>
        Private expenseSlipField As GiderPusulasi
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ExpenseSlip() As GiderPusulasi
            Get
                Return Me.expenseSlipField
            End Get
            Set
                Me.expenseSlipField = value
                Me.RaisePropertyChanged("ExpenseSlip")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetEDefterRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' USER_NAME, PASSWORD and TAXNUMBER travel as plain element text in that fixed order,
        ''' which Order values 0 to 2 set. The three follow the inherited header inside the same
        ''' request body.
        ''' </summary>
        Private uSER_NAMEField As String
        
        Private pASSWORDField As String
        
        Private tAXNUMBERField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property USER_NAME() As String
            Get
                Return Me.uSER_NAMEField
            End Get
            Set
                ' The assignment comes before the notification, so a handler reading USER_NAME
                ' already sees the new value. The same order holds in every setter here.
                Me.uSER_NAMEField = value
                Me.RaisePropertyChanged("USER_NAME")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property TAXNUMBER() As String
            Get
                Return Me.tAXNUMBERField
            End Get
            Set
                Me.tAXNUMBERField = value
                Me.RaisePropertyChanged("TAXNUMBER")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetTurmobRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' VKN is declared with the xs:token schema type, which the schema defines as
        ''' whitespace-collapsed text. The property itself keeps whatever String is assigned.
        ''' </summary>
        Private vKNField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=0)>  _
        Public Property VKN() As String
            Get
                Return Me.vKNField
            End Get
            Set
                Me.vKNField = value
                Me.RaisePropertyChanged("VKN")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceResponseDateRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' The search criteria sit in an inline schema type with no name, so the nested class
        ''' appears in the XML only as the content of the INVOICERESPONSEDATE_SEARCH_KEY element. A
        ''' Nothing key omits the whole element.
        ''' </summary>
        Private iNVOICERESPONSEDATE_SEARCH_KEYField As GetInvoiceResponseDateRequestINVOICERESPONSEDATE_SEARCH_KEY
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICERESPONSEDATE_SEARCH_KEY() As GetInvoiceResponseDateRequestINVOICERESPONSEDATE_SEARCH_KEY
            Get
                Return Me.iNVOICERESPONSEDATE_SEARCH_KEYField
            End Get
            Set
                Me.iNVOICERESPONSEDATE_SEARCH_KEYField = value
                Me.RaisePropertyChanged("INVOICERESPONSEDATE_SEARCH_KEY")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetInvoiceResponseDateRequestINVOICERESPONSEDATE_SEARCH_KEY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The start and end dates are non-nullable Date values, so both elements are always
        ''' written. An unset date goes out as Date.MinValue (0001-01-01T00:00:00), which the
        ''' receiver sees as a real date rather than a missing one.
        ''' </summary>
        Private iNVOICERESPONSESTARTDATEField As Date
        
        Private iNVOICERESPONSEENDDATEField As Date
        
        ''' <summary>
        ''' Unlike the two dates, these strings are reference values. Leaving one as Nothing omits
        ''' its element, while an empty string writes an empty element. Both carry the xs:token
        ''' schema type.
        ''' </summary>
        Private iNVOICENUMBERField As String
        
        Private cOMPANYTAXNUMBERField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICERESPONSESTARTDATE() As Date
            Get
                Return Me.iNVOICERESPONSESTARTDATEField
            End Get
            Set
                ' Assigning a Date copies the value into the field, so later changes to the
                ' caller's variable do not reach this object.
                Me.iNVOICERESPONSESTARTDATEField = value
                Me.RaisePropertyChanged("INVOICERESPONSESTARTDATE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property INVOICERESPONSEENDDATE() As Date
            Get
                Return Me.iNVOICERESPONSEENDDATEField
            End Get
            Set
                Me.iNVOICERESPONSEENDDATEField = value
                Me.RaisePropertyChanged("INVOICERESPONSEENDDATE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=2)>  _
        Public Property INVOICENUMBER() As String
            Get
                Return Me.iNVOICENUMBERField
            End Get
            Set
                Me.iNVOICENUMBERField = value
                Me.RaisePropertyChanged("INVOICENUMBER")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=3)>  _
        Public Property COMPANYTAXNUMBER() As String
            Get
                Return Me.cOMPANYTAXNUMBERField
            End Get
            Set
                Me.cOMPANYTAXNUMBERField = value
                Me.RaisePropertyChanged("COMPANYTAXNUMBER")
            End Set
        End Property
        
        ''' <summary>
        ''' Anonymous nested types inherit Object, not REQUEST, so each declares its own event and
        ''' raiser. A subscriber to the outer request is not told about changes made inside this
        ''' object; it must subscribe here as well.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetArchiveInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' A named XmlElement on an array flattens it: each item becomes a sibling INVOICE element
        ''' directly under the request, with no wrapping list element. A Nothing or empty array
        ''' writes no INVOICE elements at all.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICE() As INVOICE()
            Get
                Return Me.iNVOICEField
            End Get
            Set
                ' Only replacing the array reference is reported. Changing an item inside the
                ' existing array raises no PropertyChanged.
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ArchiveInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Wraps the invoices in an ARCHIVE element that can also carry a value attribute; the
        ''' nested anonymous type below defines both.
        ''' </summary>
        Private aRCHIVEField As ArchiveInvoiceRequestARCHIVE
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ARCHIVE() As ArchiveInvoiceRequestARCHIVE
            Get
                Return Me.aRCHIVEField
            End Get
            Set
                Me.aRCHIVEField = value
                Me.RaisePropertyChanged("ARCHIVE")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class ArchiveInvoiceRequestARCHIVE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These INVOICE items are flattened the same way, but here they are repeated directly
        ''' inside the ARCHIVE element instead of under the request.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        ''' <summary>
        ''' The value attribute always holds some member of its type, so it cannot signal absence by
        ''' itself. valueFieldSpecified decides whether it is written.
        ''' </summary>
        Private valueField As ArchiveInvoiceRequestARCHIVEValue
        
        ''' <summary>
        ''' This flag follows XmlSerializer's &lt;name&gt;Specified convention. When it is False,
        ''' the value attribute is left out on serialization, and on reading the serializer sets it
        ''' True only if the attribute was present. Setting value alone does not set this flag, so
        ''' callers must set both.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As ArchiveInvoiceRequestARCHIVEValue
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, the bare name value is the setter's parameter, not the
                ' property, because the local name wins. The property is reached as Me.value.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valueSpecified() As Boolean
            Get
                ' XmlIgnore keeps this switch out of the XML. It only tells the serializer whether
                ' the value attribute is present, and like the other properties it raises its own
                ' change notification.
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
                Me.RaisePropertyChanged("valueSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class EmailInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' The invoices come first as flattened INVOICE siblings, followed by the single EMAILS
        ''' element and then the content type, as Order 0 to 2 fix.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        ''' <summary>
        ''' EMAILS is one string, not an array, so exactly one EMAILS element is written when it is
        ''' set, and none when it is Nothing.
        ''' </summary>
        Private eMAILSField As String
        
        Private iNVOICE_CONTENT_TYPEField As INVOICE_CONTENT_TYPE
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=1)>  _
        Public Property EMAILS() As String
            Get
                Return Me.eMAILSField
            End Get
            Set
                Me.eMAILSField = value
                Me.RaisePropertyChanged("EMAILS")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property INVOICE_CONTENT_TYPE() As INVOICE_CONTENT_TYPE
            Get
                ' This element is written third, after EMAILS, whatever order the properties are
                ' assigned in.
                Return Me.iNVOICE_CONTENT_TYPEField
            End Get
            Set
                Me.iNVOICE_CONTENT_TYPEField = value
                Me.RaisePropertyChanged("INVOICE_CONTENT_TYPE")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetSessionInfoRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' The property name doubles as the element name, so renaming SESION_ID changes the XML. If
        ''' the property must be renamed, pass the current name to XmlElement to keep the wire
        ''' format.
        ''' </summary>
        Private sESION_IDField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SESION_ID() As String
            Get
                Return Me.sESION_IDField
            End Get
            Set
                Me.sESION_IDField = value
                Me.RaisePropertyChanged("SESION_ID")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ObjectionInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Unlike the list-based requests, this one carries a single INVOICE element, followed by
        ''' the objection number, date, method and description in that order.
        ''' </summary>
        Private iNVOICEField As INVOICE
        
        Private oBJECTION_DOCUMENT_NOField As String
        
        ''' <summary>
        ''' IsNullable with a Nullable(Of Date) makes a missing date explicit. Nothing is written as
        ''' an OBJECTION_DOCUMENT_DATE element with xsi:nil="true" instead of being dropped, and a
        ''' nil element reads back as Nothing.
        ''' </summary>
        Private oBJECTION_DOCUMENT_DATEField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' OBJECTION_METHOD and OBJECTION_DESCRIPTION have no token data type, unlike VKN and
        ''' EMAILS, so their schema type is plain string. A Nothing value omits the element, because
        ''' IsNullable is not set on them.
        ''' </summary>
        Private oBJECTION_METHODField As String
        
        Private oBJECTION_DESCRIPTIONField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property OBJECTION_DOCUMENT_NO() As String
            Get
                Return Me.oBJECTION_DOCUMENT_NOField
            End Get
            Set
                Me.oBJECTION_DOCUMENT_NOField = value
                Me.RaisePropertyChanged("OBJECTION_DOCUMENT_NO")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property OBJECTION_DOCUMENT_DATE() As System.Nullable(Of Date)
            Get
                Return Me.oBJECTION_DOCUMENT_DATEField
            End Get
            Set
                Me.oBJECTION_DOCUMENT_DATEField = value
                Me.RaisePropertyChanged("OBJECTION_DOCUMENT_DATE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property OBJECTION_METHOD() As String
            Get
                Return Me.oBJECTION_METHODField
            End Get
            Set
                Me.oBJECTION_METHODField = value
                Me.RaisePropertyChanged("OBJECTION_METHOD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property OBJECTION_DESCRIPTION() As String
            Get
                Return Me.oBJECTION_DESCRIPTIONField
            End Get
            Set
                Me.oBJECTION_DESCRIPTIONField = value
                Me.RaisePropertyChanged("OBJECTION_DESCRIPTION")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DeCancelInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Its content matches CancelInvoiceRequest exactly, so the class itself, reported through
        ''' xsi:type, is what tells the two requests apart. Building the wrong class sends the other
        ''' request type with the same invoices.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        '''<remarks/>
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CancelInvoiceRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' This array is flattened into repeated INVOICE elements after the header. With Nothing or
        ''' an empty array, the request carries the header alone.
        ''' </summary>
        Private iNVOICEField() As INVOICE
        
        '''<remarks/>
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetInvoiceStatusRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Takes one INVOICE, not an array, so one invoice is sent per request.
        ''' </summary>
        Private iNVOICEField As INVOICE
        
        '''<remarks/>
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoadInvoiceRequestModel
        Inherits REQUEST
        
        ''' <summary>
        ''' The element is still named INVOICE, as in the other requests, but its content follows
        ''' INVOICEMODEL rather than INVOICE. Handling code that assumes the INVOICE type here will
        ''' not match.
        ''' </summary>
        Private iNVOICEField As INVOICEMODEL
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property INVOICE() As INVOICEMODEL
            Get
                Return Me.iNVOICEField
            End Get
            Set
                Me.iNVOICEField = value
                Me.RaisePropertyChanged("INVOICE")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetEnvelopeStatusRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Each item becomes a repeated ENVELOPE element directly under the request, with no
        ''' wrapper. A Nothing array writes no ENVELOPE elements.
        ''' </summary>
        Private eNVELOPEField() As GetEnvelopeStatusRequestENVELOPE
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ENVELOPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ENVELOPE() As GetEnvelopeStatusRequestENVELOPE()
            Get
                Return Me.eNVELOPEField
            End Get
            Set
                ' Arrays cannot grow, so adding an envelope means building a new array and
                ' assigning it here. Only that assignment raises the notification; editing entries
                ' in place does not.
                Me.eNVELOPEField = value
                Me.RaisePropertyChanged("ENVELOPE")
            End Set
        End Property
    End Class
    
End Namespace
