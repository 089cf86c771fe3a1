Option Strict On
Option Explicit On


Namespace SIrsaliyeEDM
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.i2i.com/ei/common")>  _
    Partial Public Class ATTRIBUTESTYPE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One named entry of REQUEST_HEADER.ATTRIBUTES, declared in the common schema namespace
        ''' rather than the request namespace.
        ''' </summary>
        Private nAMEField As String
        
        ''' <summary>
        ''' NAME goes out as an XML attribute, not a child element. When it is Nothing the attribute
        ''' is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property NAME() As String
            Get
                ' The getter returns the stored reference as it is, so NAME reads Nothing until it
                ' is assigned or filled from an incoming NAME attribute.
                Return Me.nAMEField
            End Get
            Set
                ' The string is stored without trimming or checks. The whitespace rules of
                ' xs:token apply only when a schema-aware reader on the other side processes the
                ' attribute.
                Me.nAMEField = value
                ' The literal must spell the property name exactly, because data bindings match a
                ' notification to a property by this string.
                Me.RaisePropertyChanged("NAME")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden private field, PropertyChangedEvent, that
        ''' holds the delegate list. RaisePropertyChanged reads that field directly instead of using
        ''' RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this without comparing old and new values, so assigning the same
        ''' value still notifies listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied to a local before the null test, so a listener removed on
            ' another thread between the test and the call cannot cause a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not (x) Is Nothing is the VB form of IsNot. With no subscribers the field is Nothing
            ' and the call is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously inside the setter, after the new value is already
                ' stored. An exception thrown by a handler therefore leaves the field changed and
                ' surfaces from the property assignment.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.i2i.com/ei/common")>  _
    Partial Public Class CHANGE_INFOType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' CDATE, CPOSITION_ID and CUSER_ID are value types with no Specified flag, so they are
        ''' always written. If never set, the IDs go out as 0 and CDATE as DateTime.MinValue.
        ''' </summary>
        Private cDATEField As Date
        
        ''' <summary>
        ''' Backing field for CPOSITION_ID. A Long covers the full 64-bit range, and XmlSerializer
        ''' writes it as plain xs:long text: a value of 42 becomes the element text 42.
        ''' </summary>
        Private cPOSITION_IDField As Long
        
        ''' <summary>
        ''' Backing field for CUSER_ID. When incoming XML lacks this element, reading leaves the
        ''' field at 0, so 0 cannot tell an absent value from a real zero.
        ''' </summary>
        Private cUSER_IDField As Long
        
        ''' <summary>
        ''' Backing field for UDATE. Its default, DateTime.MinValue, stays out of the XML as long as
        ''' uDATEFieldSpecified is False.
        ''' </summary>
        Private uDATEField As Date
        
        ''' <summary>
        ''' Each U* member is written only while its Specified flag is True. Setting UDATE,
        ''' UPOSITION_ID or UUSER_ID does not set the flag, so both must be assigned. On reading,
        ''' XmlSerializer sets the flag to True when the element is present.
        ''' </summary>
        Private uDATEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing field for UPOSITION_ID. The value stays in memory while its flag is False; it is
        ''' only kept out of the XML.
        ''' </summary>
        Private uPOSITION_IDField As Long
        
        ''' <summary>
        ''' Paired with uPOSITION_IDField through the UPOSITION_IDSpecified property, which
        ''' XmlSerializer finds by the member name followed by Specified.
        ''' </summary>
        Private uPOSITION_IDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing field for UUSER_ID. Read uUSER_IDFieldSpecified as well to know whether incoming
        ''' XML actually carried the element.
        ''' </summary>
        Private uUSER_IDField As Long
        
        ''' <summary>
        ''' False by default, so a freshly created object writes none of the three U* elements until
        ''' their flags are set.
        ''' </summary>
        Private uUSER_IDFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day, so any time of day in the value is dropped
        ''' on send and is midnight on receipt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=0)>  _
        Public Property [CDATE]() As Date
            Get
                ' Returns the date with whatever time part it was given. Only the XML form loses
                ' the time.
                Return Me.cDATEField
            End Get
            Set
                ' Example: assigning 14:30 on some day keeps 14:30 here. The serialized CDATE
                ' carries only the day, and reading it back gives 00:00 on that day.
                Me.cDATEField = value
                Me.RaisePropertyChanged("CDATE")
            End Set
        End Property
        
        ''' <summary>
        ''' Once any element member of a type has an Order, XmlSerializer refuses to build a
        ''' serializer unless every element member has one. A member added here must get an Order
        ''' value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property CPOSITION_ID() As Long
            Get
                Return Me.cPOSITION_IDField
            End Get
            Set
                ' No range check is made. Any Long, including negative numbers, is stored and
                ' later written as it is.
                Me.cPOSITION_IDField = value
                Me.RaisePropertyChanged("CPOSITION_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 keeps CUSER_ID after CPOSITION_ID. Swapping the two numbers would swap their
        ''' positions in the written XML, with no compile-time error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property CUSER_ID() As Long
            Get
                Return Me.cUSER_IDField
            End Get
            Set
                Me.cUSER_IDField = value
                Me.RaisePropertyChanged("CUSER_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Like CDATE, this is written as a date only; the time of day is lost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date", Order:=3)>  _
        Public Property UDATE() As Date
            Get
                ' When UDATESpecified is False after reading, this returns DateTime.MinValue, not
                ' a value taken from the XML.
                Return Me.uDATEField
            End Get
            Set
                ' Storing a date here does not touch UDATESpecified. The UDATE element stays
                ' absent until that flag is set as well.
                Me.uDATEField = value
                Me.RaisePropertyChanged("UDATE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, but the serializer still consults it, by
        ''' its Specified name, to decide whether UDATE is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UDATESpecified() As Boolean
            Get
                ' After deserialization this is True exactly when a UDATE element appeared in the
                ' input.
                Return Me.uDATEFieldSpecified
            End Get
            Set
                ' Setting this False after a date was assigned drops the element but keeps the
                ' stored date. Setting it True again brings that same date back into the output.
                Me.uDATEFieldSpecified = value
                Me.RaisePropertyChanged("UDATESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With UDATESpecified False, the output goes straight from CUSER_ID to UPOSITION_ID. Order
        ''' numbers fix only relative position, so gaps in what is written are expected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property UPOSITION_ID() As Long
            Get
                Return Me.uPOSITION_IDField
            End Get
            Set
                ' The setter does not turn UPOSITION_IDSpecified on. Assigning 7 alone writes
                ' nothing for this element.
                Me.uPOSITION_IDField = value
                Me.RaisePropertyChanged("UPOSITION_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls only UPOSITION_ID. Each U* member has its own flag, so any combination of the
        ''' three can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UPOSITION_IDSpecified() As Boolean
            Get
                Return Me.uPOSITION_IDFieldSpecified
            End Get
            Set
                Me.uPOSITION_IDFieldSpecified = value
                Me.RaisePropertyChanged("UPOSITION_IDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: UUSER_ID = 0 with UUSER_IDSpecified True writes the element with text 0.
        ''' UUSER_ID = 5 with the flag False writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property UUSER_ID() As Long
            Get
                Return Me.uUSER_IDField
            End Get
            Set
                Me.uUSER_IDField = value
                Me.RaisePropertyChanged("UUSER_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, the serializer sets this True when it meets a UUSER_ID element, so test it
        ''' before relying on UUSER_ID.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UUSER_IDSpecified() As Boolean
            Get
                Return Me.uUSER_IDFieldSpecified
            End Get
            Set
                Me.uUSER_IDFieldSpecified = value
                Me.RaisePropertyChanged("UUSER_IDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Classes that implement the interface directly each declare their own event. Request
        ''' subclasses reuse the one they inherit from REQUEST.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and its subclasses can raise notifications. Outside code
        ''' cannot fire PropertyChanged on the object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as ATTRIBUTESTYPE, for the same reason.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' An empty delegate list leaves the field Nothing, which is why the test must come
            ' before the call.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this CHANGE_INFOType instance, not the REQUEST_HEADERType that
                ' holds it. Listeners on the header do not see changes made inside CHANGE_INFO.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class REQUEST_HEADERType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Elements are written in Order 0 to 12 and must follow the schema's sequence, so
        ''' renumbering or inserting a member changes the XML the service receives. Strings and
        ''' CHANGE_INFO are left out when Nothing. Only INTL_TXN_ID, INTL_PARENT_TXN_ID and
        ''' ACTION_DATE depend on a Specified flag.
        ''' </summary>
        Private sESSION_IDField As String
        
        ''' <summary>
        ''' Backing field for CLIENT_TXN_ID, a token string written at Order 1, right after
        ''' SESSION_ID.
        ''' </summary>
        Private cLIENT_TXN_IDField As String
        
        ''' <summary>
        ''' Backing field for INTL_TXN_ID. It is written only while iNTL_TXN_IDFieldSpecified is
        ''' True.
        ''' </summary>
        Private iNTL_TXN_IDField As Long
        
        ''' <summary>
        ''' False by default, so a new header sends no INTL_TXN_ID, even though the Long already
        ''' holds 0.
        ''' </summary>
        Private iNTL_TXN_IDFieldSpecified As Boolean
        
        ''' <summary>
        ''' INTL_PARENT_TXN_ID uses the same value-plus-flag pairing as INTL_TXN_ID, one position
        ''' later, at Order 3.
        ''' </summary>
        Private iNTL_PARENT_TXN_IDField As Long
        
        Private iNTL_PARENT_TXN_IDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a full date and time. ACTION_DATESpecified decides whether it reaches the XML at
        ''' all.
        ''' </summary>
        Private aCTION_DATEField As Date
        
        Private aCTION_DATEFieldSpecified As Boolean
        
        ''' <summary>
        ''' The header holds this object by reference. Assigning one CHANGE_INFOType instance to two
        ''' headers makes later edits show in both.
        ''' </summary>
        Private cHANGE_INFOField As CHANGE_INFOType
        
        ''' <summary>
        ''' REASON and the five strings after it are free text typed as tokens. No allowed values
        ''' are enforced in this class, so SIMULATION_FLAG and COMPRESSED accept any text.
        ''' </summary>
        Private rEASONField As String
        
        Private aPPLICATION_NAMEField As String
        
        Private hOSTNAMEField As String
        
        Private cHANNEL_NAMEField As String
        
        Private sIMULATION_FLAGField As String
        
        Private cOMPRESSEDField As String
        
        ''' <summary>
        ''' Nothing by default, which writes no ATTRIBUTES elements after COMPRESSED.
        ''' </summary>
        Private aTTRIBUTESField() As ATTRIBUTESTYPE
        
        ''' <summary>
        ''' DataType "token" maps the element to the schema's xs:token type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=0)>  _
        Public Property SESSION_ID() As String
            Get
                Return Me.sESSION_IDField
            End Get
            Set
                ' The session string is stored untouched. An empty string, unlike Nothing, still
                ' writes an empty SESSION_ID element.
                Me.sESSION_IDField = value
                Me.RaisePropertyChanged("SESSION_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=1)>  _
        Public Property CLIENT_TXN_ID() As String
            Get
                Return Me.cLIENT_TXN_IDField
            End Get
            Set
                Me.cLIENT_TXN_IDField = value
                Me.RaisePropertyChanged("CLIENT_TXN_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' The write depends on INTL_TXN_IDSpecified, not on whether the number is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property INTL_TXN_ID() As Long
            Get
                Return Me.iNTL_TXN_IDField
            End Get
            Set
                ' Assigning here leaves INTL_TXN_IDSpecified unchanged; set both to send the
                ' value.
                Me.iNTL_TXN_IDField = value
                Me.RaisePropertyChanged("INTL_TXN_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' INTL_TXN_ID is omitted unless this is True, so a value of 0 can still be sent by setting
        ''' the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property INTL_TXN_IDSpecified() As Boolean
            Get
                Return Me.iNTL_TXN_IDFieldSpecified
            End Get
            Set
                Me.iNTL_TXN_IDFieldSpecified = value
                Me.RaisePropertyChanged("INTL_TXN_IDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: INTL_PARENT_TXN_ID = 12 with its flag False writes nothing. Setting the flag
        ''' True writes text 12, after INTL_TXN_ID, or after CLIENT_TXN_ID when INTL_TXN_ID is
        ''' omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property INTL_PARENT_TXN_ID() As Long
            Get
                Return Me.iNTL_PARENT_TXN_IDField
            End Get
            Set
                Me.iNTL_PARENT_TXN_IDField = value
                Me.RaisePropertyChanged("INTL_PARENT_TXN_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of INTL_TXN_IDSpecified, so a parent ID can be sent without a transaction
        ''' ID, and the reverse.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property INTL_PARENT_TXN_IDSpecified() As Boolean
            Get
                Return Me.iNTL_PARENT_TXN_IDFieldSpecified
            End Get
            Set
                Me.iNTL_PARENT_TXN_IDFieldSpecified = value
                Me.RaisePropertyChanged("INTL_PARENT_TXN_IDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike CDATE and UDATE there is no DataType here, so the full date and time are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ACTION_DATE() As Date
            Get
                Return Me.aCTION_DATEField
            End Get
            Set
                ' The stored Date keeps its Kind, which shapes the written text: Utc values end in
                ' Z, Local values carry the local offset, Unspecified values carry none.
                Me.aCTION_DATEField = value
                Me.RaisePropertyChanged("ACTION_DATE")
            End Set
        End Property
        
        ''' <summary>
        ''' ACTION_DATE is omitted unless this is True, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ACTION_DATESpecified() As Boolean
            Get
                Return Me.aCTION_DATEFieldSpecified
            End Get
            Set
                ' Clearing this flag drops ACTION_DATE from the next write without changing the
                ' stored date.
                Me.aCTION_DATEFieldSpecified = value
                Me.RaisePropertyChanged("ACTION_DATESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' CHANGE_INFOType is in the common namespace. Because Form is Unqualified, its child
        ''' elements still carry no namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property CHANGE_INFO() As CHANGE_INFOType
            Get
                ' Returns Nothing until a value is assigned or an incoming CHANGE_INFO element is
                ' read. Check for Nothing before reading CUSER_ID or other members through it.
                Return Me.cHANGE_INFOField
            End Get
            Set
                ' Replacing the object raises CHANGE_INFO here. Later edits to the object's own
                ' properties notify only that object's subscribers.
                Me.cHANGE_INFOField = value
                Me.RaisePropertyChanged("CHANGE_INFO")
            End Set
        End Property
        
        ''' <summary>
        ''' REASON comes at Order 6, after CHANGE_INFO. Nothing omits the element, and an empty
        ''' string writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=6)>  _
        Public Property REASON() As String
            Get
                Return Me.rEASONField
            End Get
            Set
                Me.rEASONField = value
                Me.RaisePropertyChanged("REASON")
            End Set
        End Property
        
        ''' <summary>
        ''' APPLICATION_NAME, HOSTNAME and CHANNEL_NAME follow at Orders 7, 8 and 9. Each is
        ''' independent, and any of them may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=7)>  _
        Public Property APPLICATION_NAME() As String
            Get
                Return Me.aPPLICATION_NAMEField
            End Get
            Set
                Me.aPPLICATION_NAMEField = value
                Me.RaisePropertyChanged("APPLICATION_NAME")
            End Set
        End Property
        
        ''' <summary>
        ''' HOSTNAME is taken only from what the caller assigns. Nothing in this class fills it from
        ''' the local machine.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=8)>  _
        Public Property HOSTNAME() As String
            Get
                Return Me.hOSTNAMEField
            End Get
            Set
                Me.hOSTNAMEField = value
                Me.RaisePropertyChanged("HOSTNAME")
            End Set
        End Property
        
        ''' <summary>
        ''' CHANNEL_NAME is stored and written with no check against a list of channels.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=9)>  _
        Public Property CHANNEL_NAME() As String
            Get
                Return Me.cHANNEL_NAMEField
            End Get
            Set
                Me.cHANNEL_NAMEField = value
                Me.RaisePropertyChanged("CHANNEL_NAME")
            End Set
        End Property
        
        ''' <summary>
        ''' SIMULATION_FLAG is a String, not a Boolean, so nothing converts it. The assigned text
        ''' goes out unchanged apart from XML escaping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=10)>  _
        Public Property SIMULATION_FLAG() As String
            Get
                Return Me.sIMULATION_FLAGField
            End Get
            Set
                Me.sIMULATION_FLAGField = value
                Me.RaisePropertyChanged("SIMULATION_FLAG")
            End Set
        End Property
        
        ''' <summary>
        ''' COMPRESSED is plain text as well. This class compresses nothing and does not compare the
        ''' value with the payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=11)>  _
        Public Property COMPRESSED() As String
            Get
                Return Me.cOMPRESSEDField
            End Get
            Set
                Me.cOMPRESSEDField = value
                Me.RaisePropertyChanged("COMPRESSED")
            End Set
        End Property
        
        ''' <summary>
        ''' The array has no wrapper element; each item becomes a sibling ATTRIBUTES element.
        ''' Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ATTRIBUTES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property ATTRIBUTES() As ATTRIBUTESTYPE()
            Get
                ' Returns the same array object that was assigned. Changing its items in place
                ' alters what will be written, without raising PropertyChanged.
                Return Me.aTTRIBUTESField
            End Get
            Set
                ' Example: an array of two ATTRIBUTESTYPE items with NAME values a and b writes
                ' two sibling ATTRIBUTES elements, NAME="a" and NAME="b", after COMPRESSED.
                Me.aTTRIBUTESField = value
                Me.RaisePropertyChanged("ATTRIBUTES")
            End Set
        End Property
        
        ''' <summary>
        ''' The event belongs to each instance, so a listener attached to one header hears nothing
        ''' from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as the other types.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the field once fixes which handlers run for this notification, even if
            ' handlers are added or removed while it is delivered.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive only the property name, not the old or new value, so they must
                ' read the property again.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDespatchSerialRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MarkDespatchResponseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDespatchResponseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckCounterRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ArchiveDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSessionInfoRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendDespatchResponseWithServerSignRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendDespatchResponseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PrepareDespatchResponseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDespatchStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckUserRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserListBinaryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserListRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MarkDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendDespatchRequestModel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoadDespatchRequestModel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoadDespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LogoutRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginRequest))>  _
    Partial Public Class REQUEST
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base of every request type listed in the XmlInclude attributes above. Those entries let
        ''' XmlSerializer read and write a subclass where REQUEST is declared. A new request
        ''' subclass must be added there, or serializing it through a REQUEST reference fails.
        ''' </summary>
        Private rEQUEST_HEADERField As REQUEST_HEADERType
        
        ''' <summary>
        ''' Because XmlSerializer writes base-class members first, REQUEST_HEADER always precedes
        ''' the subclass elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_HEADER() As REQUEST_HEADERType
            Get
                ' Nothing until assigned. A request whose header is Nothing carries no
                ' REQUEST_HEADER element, only its subclass elements.
                Return Me.rEQUEST_HEADERField
            End Get
            Set
                ' Stored by reference. One header object can serve several requests, and editing
                ' it changes what each of them will send.
                Me.rEQUEST_HEADERField = value
                ' The REQUEST_HEADER notification fires on the request. Changes inside the header
                ' fire on the header object instead.
                Me.RaisePropertyChanged("REQUEST_HEADER")
            End Set
        End Property
        
        ''' <summary>
        ''' Subclasses declare no event of their own and inherit this one. A handler on a
        ''' LoginRequest, for example, hears both REQUEST_HEADER and USER_NAME changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Subclasses raise through this inherited method, so listeners get the subclass
            ' instance as sender.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The backing event field is private to REQUEST, so subclass setters can reach it only
            ' by calling this inherited protected method.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetDespatchSerialRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Order starts again at 0 here. Ordering applies within each class, and these elements
        ''' follow the inherited REQUEST_HEADER.
        ''' </summary>
        Private dESPATCHSERIAL_SEARCH_KEYField As GetDespatchSerialRequestDESPATCHSERIAL_SEARCH_KEY
        
        ''' <summary>
        ''' Nothing by default. In that case no DESPATCHSERIAL_SEARCH_KEY element follows the
        ''' header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCHSERIAL_SEARCH_KEY() As GetDespatchSerialRequestDESPATCHSERIAL_SEARCH_KEY
            Get
                Return Me.dESPATCHSERIAL_SEARCH_KEYField
            End Get
            Set
                ' The setter belongs to the subclass but raises through
                ' REQUEST.RaisePropertyChanged, so subscribers to the inherited event receive the
                ' change.
                Me.dESPATCHSERIAL_SEARCH_KEYField = value
                Me.RaisePropertyChanged("DESPATCHSERIAL_SEARCH_KEY")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetDespatchSerialRequestDESPATCHSERIAL_SEARCH_KEY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The search key is an anonymous complex type in the schema, nested in the request element
        ''' with no named type of its own. DESPATCHSERIALCODE and DESPATCHSENDTYPE are omitted when
        ''' Nothing.
        ''' </summary>
        Private dESPATCHSERIALCODEField As String
        
        ''' <summary>
        ''' Backing field for DESPATCHSENDTYPE. It is a plain string, so no fixed set of values is
        ''' enforced here.
        ''' </summary>
        Private dESPATCHSENDTYPEField As String
        
        ''' <summary>
        ''' Integer backing field for YEAR. Its default of 0 is written whenever the search key is
        ''' sent.
        ''' </summary>
        Private yEARField As Integer
        
        ''' <summary>
        ''' Order 0 puts DESPATCHSERIALCODE first inside the search-key element; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=0)>  _
        Public Property DESPATCHSERIALCODE() As String
            Get
                Return Me.dESPATCHSERIALCODEField
            End Get
            Set
                Me.dESPATCHSERIALCODEField = value
                Me.RaisePropertyChanged("DESPATCHSERIALCODE")
            End Set
        End Property
        
        ''' <summary>
        ''' DESPATCHSENDTYPE sits between the code and YEAR. Leaving it Nothing shifts nothing,
        ''' because the remaining elements keep their relative order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="token", Order:=1)>  _
        Public Property DESPATCHSENDTYPE() As String
            Get
                Return Me.dESPATCHSENDTYPEField
            End Get
            Set
                Me.dESPATCHSENDTYPEField = value
                Me.RaisePropertyChanged("DESPATCHSENDTYPE")
            End Set
        End Property
        
        ''' <summary>
        ''' YEAR has no Specified flag, so it is always sent, as 0 if never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property YEAR() As Integer
            Get
                ' Example: leaving YEAR unset writes the text 0 for YEAR, and reading input with
                ' no YEAR element also gives 0.
                Return Me.yEARField
            End Get
            Set
                ' Any Integer is accepted, including negative numbers or more than four digits. No
                ' calendar check is made here.
                Me.yEARField = value
                Me.RaisePropertyChanged("YEAR")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event because it inherits from Object, not from REQUEST.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as the other types.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The test short-circuits when no handlers are attached, which is the state of each
            ' instance XmlSerializer creates while reading.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MarkDespatchResponseRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Adds the MARK element after the inherited REQUEST_HEADER.
        ''' </summary>
        Private mARKField As MarkDespatchResponseRequestMARK
        
        ''' <summary>
        ''' MARK comes at Order 0, after REQUEST_HEADER. A Nothing MARK leaves the request with only
        ''' its header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property MARK() As MarkDespatchResponseRequestMARK
            Get
                Return Me.mARKField
            End Get
            Set
                ' Replacing MARK notifies on the request. Edits made to the MARK object notify on
                ' that object.
                Me.mARKField = value
                Me.RaisePropertyChanged("MARK")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MarkDespatchResponseRequestMARK
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' MARK is an anonymous type nested in the request. Its DESPATCHRESPONSE items are written
        ''' as repeated sibling elements with no wrapper, and none at all when the array is Nothing
        ''' or empty.
        ''' </summary>
        Private dESPATCHRESPONSEField() As DESPATCHRESPONSE
        
        ''' <summary>
        ''' Enum backing field. Its default is READ, the first member, but it is written only while
        ''' valueFieldSpecified is True.
        ''' </summary>
        Private valueField As MarkDespatchResponseRequestMARKValue
        
        ''' <summary>
        ''' False by default, so a new MARK has no value attribute.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElement with an explicit name on an array flattens the items into the parent instead
        ''' of wrapping them in a container element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DESPATCHRESPONSE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCHRESPONSE() As DESPATCHRESPONSE()
            Get
                Return Me.dESPATCHRESPONSEField
            End Get
            Set
                ' Example: an array of three DESPATCHRESPONSE items yields three DESPATCHRESPONSE
                ' elements inside MARK, in array order.
                Me.dESPATCHRESPONSEField = value
                Me.RaisePropertyChanged("DESPATCHRESPONSE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on MARK, and left out entirely unless valueSpecified is True.
        ''' Assigning an enum member alone does not send it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As MarkDespatchResponseRequestMARKValue
            Get
                ' Attributes are outside the element sequence, so Order does not apply here; the
                ' attribute goes on the MARK start tag.
                Return Me.valueField
            End Get
            Set
                ' The text written is the member name, READ or UNREAD. An integer cast to a value
                ' outside those two members makes serialization fail.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True together with value. On reading it shows whether the attribute was
        ''' present, since an absent attribute leaves value at the enum's default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valueSpecified() As Boolean
            Get
                ' After reading, False here means value holds READ only because that is the enum
                ' default.
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
                Me.RaisePropertyChanged("valueSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe to each MARK instance. The enclosing request raises only when the
        ''' MARK reference itself is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as the other types.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Handlers see the literal value, in lower case, as the property name, matching the
            ' property as declared.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class REQUEST_RETURNType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No Specified flag. Reading input that lacks RETURN_CODE leaves 0, the same as an
        ''' explicit 0.
        ''' </summary>
        Private rETURN_CODEField As Integer
        
        ''' <summary>
        ''' Twelve response classes in this namespace hold one of these as their REQUEST_RETURN
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property RETURN_CODE() As Integer
            Get
                ' Callers reach this through the response's REQUEST_RETURN. If the response had no
                ' REQUEST_RETURN element, that reference is Nothing and must be checked first.
                Return Me.rETURN_CODEField
            End Get
            Set
                Me.rETURN_CODEField = value
                Me.RaisePropertyChanged("RETURN_CODE")
            End Set
        End Property
        
        ''' <summary>
        ''' The sender of notifications is this small object, not the response that contains it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class base64Binary
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Raw bytes. The class has no element name of its own; the containing property supplies
        ''' it. If the wrapper exists but Value is Nothing, that element is written with no text.
        ''' </summary>
        Private valueField As Byte()
        
        ''' <summary>
        ''' XmlText with DataType base64Binary makes the bytes the Base64 text content of the
        ''' enclosing element. Example: bytes 1, 2, 3 become AQID.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>  _
        Public Property Value() As Byte()
            Get
                ' Returns the array reference itself. Modifying its bytes changes what will be
                ' written, with no notification.
                Return Me.valueField
            End Get
            Set
                ' Encoded length is four characters per three bytes, rounded up: a 10-byte array
                ' becomes 16 Base64 characters.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The notification name is Value, capitalized as the property is declared.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoginRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' USER_NAME is written at Order 0, right after the inherited REQUEST_HEADER.
        ''' </summary>
        Private uSER_NAMEField As String
        
        ''' <summary>
        ''' Stored as an ordinary String and written as element text, in the same way as USER_NAME.
        ''' </summary>
        Private pASSWORDField As String
        
        ''' <summary>
        ''' Unlike the header fields, no token DataType is given, so the schema type is plain
        ''' xs:string.
        ''' </summary>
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
        ''' PASSWORD follows USER_NAME at Order 1. Either one left Nothing is simply omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property PASSWORD() As String
            Get
                Return Me.pASSWORDField
            End Get
            Set
                ' Raised through the inherited REQUEST.RaisePropertyChanged, so the same event
                ' carries header and credential changes.
                Me.pASSWORDField = value
                Me.RaisePropertyChanged("PASSWORD")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoginResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SESSION_ID comes back as a plain string. REQUEST_HEADERType has a token-typed SESSION_ID
        ''' of the same name that can hold it.
        ''' </summary>
        Private sESSION_IDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SESSION_ID() As String
            Get
                ' Nothing when the response contained no SESSION_ID element.
                Return Me.sESSION_IDField
            End Get
            Set
                Me.sESSION_IDField = value
                Me.RaisePropertyChanged("SESSION_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Each response object has its own event, independent of any request object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LogoutRequest
        Inherits REQUEST
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CheckCounterRequest
        Inherits REQUEST
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GIBUSER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' IDENTIFIER is written first. Any of the four string members left Nothing is omitted.
        ''' </summary>
        Private iDENTIFIERField As String
        
        Private aLIASField As String
        
        Private tITLEField As String
        
        Private dOCUMENT_TYPEField As String
        
        ''' <summary>
        ''' REGISTER_TIME is a Date with no Specified flag, so it is always written. An unset value
        ''' appears as 0001-01-01T00:00:00.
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
        ''' [ALIAS] is bracketed because Alias is a VB keyword. The brackets are not part of the
        ''' name, so the element is still ALIAS.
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
        
        ''' <summary>
        ''' DOCUMENT_TYPE is free text here, with no enum restricting it.
        ''' </summary>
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
        
        ''' <summary>
        ''' With no DataType, REGISTER_TIME uses the full xs:dateTime form with date and time,
        ''' unlike the date-only CDATE and UDATE.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property REGISTER_TIME() As Date
            Get
                Return Me.rEGISTER_TIMEField
            End Get
            Set
                ' When a user list is read, an entry without REGISTER_TIME keeps DateTime.MinValue
                ' here.
                Me.rEGISTER_TIMEField = value
                Me.RaisePropertyChanged("REGISTER_TIME")
            End Set
        End Property
        
        ''' <summary>
        ''' Each GIBUSER raises its own notifications. The response array holding it does not relay
        ''' them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetUserListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry becomes a USER element containing the GIBUSER members.
        ''' </summary>
        Private uSERField() As GIBUSER
        
        ''' <summary>
        ''' The element is named USER explicitly, so the XML says USER although the item type is
        ''' GIBUSER.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("USER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property USER() As GIBUSER()
            Get
                ' On reading, each USER element in the input becomes one item, in document order.
                Return Me.uSERField
            End Get
            Set
                ' Assigning a new array raises USER once. Edits to individual items raise on each
                ' GIBUSER instead.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetUserListBinaryResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The bytes arrive wrapped in a base64Binary object. Read CONTENT.Value only after
        ''' checking that CONTENT is not Nothing.
        ''' </summary>
        Private cONTENTField As base64Binary
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property CONTENT() As base64Binary
            Get
                Return Me.cONTENTField
            End Get
            Set
                ' Replacing the wrapper notifies here. Changing CONTENT.Value notifies on the
                ' wrapper instead.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetSessionInfoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' USER_NAME is the only element; it is Nothing when the response had none.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CheckCounterResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' COUNTER_LEFT is an Integer with no Specified flag. Input lacking it reads as 0, the same
        ''' as a real count of zero.
        ''' </summary>
        Private cOUNTER_LEFTField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property COUNTER_LEFT() As Integer
            Get
                Return Me.cOUNTER_LEFTField
            End Get
            Set
                ' Any Integer is stored, including negative values. No check is made here.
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
    ''' Anonymous enum for the TYPE element of GetUserListBinaryRequest. XmlSerializer writes the
    ''' member name as text, so XML is the only value it can emit; reading any other text fails
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum GetUserListBinaryRequestTYPE
        
        ''' <summary>
        ''' XML is member 0 and therefore also the default, so an unset TYPE still writes XML.
        ''' </summary>
        XML
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LogoutResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only element is REQUEST_RETURN, which is Nothing if the response lacked it.
        ''' </summary>
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                ' Replacing the status object notifies here. Changes to RETURN_CODE notify on that
                ' object.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoadDespatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as LogoutResponse but a separate type. An object of one cannot be assigned
        ''' where the other is declared.
        ''' </summary>
        Private rEQUEST_RETURNField As REQUEST_RETURNType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property REQUEST_RETURN() As REQUEST_RETURNType
            Get
                Return Me.rEQUEST_RETURNField
            End Get
            Set
                ' Stored by reference, like the other REQUEST_RETURN setters.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoadDespatchModelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same single REQUEST_RETURN member as LoadDespatchResponse, under a distinct class name.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SendDespatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SendDespatchResponse holds only the status wrapper, with no despatch data.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SendDespatchModelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like SendDespatchResponse, with the same element at the same Order.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MarkDespatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' REQUEST_RETURN is its only member. A missing element leaves it Nothing after reading.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SendDespatchResponseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class name repeats Response because it is the reply type whose request is
        ''' SendDespatchResponseRequest.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SendDespatchResponseWithServerSignResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds only the status wrapper for the server-sign variant.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CancelDespatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other status-only responses, REQUEST_RETURN at Order 0 is its only element.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EmailDespatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries only REQUEST_RETURN, with nothing describing the recipients.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ArchiveDespatchResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' REQUEST_RETURN is its only member, read the same way as in the other status responses.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MarkDespatchResponseResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply type for MarkDespatchResponseRequest; REQUEST_RETURN is its only element.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DESPATCH
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All four members are references, so any left Nothing is omitted.
        ''' </summary>
        Private iDField As String
        
        ''' <summary>
        ''' UUID is a plain string; no format check is made on it here.
        ''' </summary>
        Private uUIDField As String
        
        ''' <summary>
        ''' HEADER is a DESPATCHHEADER object written as a nested element at Order 2.
        ''' </summary>
        Private hEADERField As DESPATCHHEADER
        
        ''' <summary>
        ''' CONTENT is written as Base64 text inside a CONTENT element at Order 3, after HEADER.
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
        
        ''' <summary>
        ''' DESPATCH is used by several request types, including LoadDespatchRequest,
        ''' GetDespatchStatusRequest and CancelDespatchRequest. Changing its members changes all of
        ''' their XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property HEADER() As DESPATCHHEADER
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
                ' Example: CONTENT holding 300 bytes writes 400 Base64 characters inside the
                ' CONTENT element.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DESPATCHHEADER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All five members are strings written in Order 0 to 4. STATUS and DIRECTION carry no
        ''' enum, so any text read in is kept as it is.
        ''' </summary>
        Private sENDERField As String
        
        Private rECEIVERField As String
        
        Private sTATUSField As String
        
        Private sTATUS_DESCRIPTIONField As String
        
        Private dIRECTIONField As String
        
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
        
        ''' <summary>
        ''' STATUS has the same name as in GetDespatchStatusResponse, but the two are separate
        ''' classes with no shared code.
        ''' </summary>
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
        
        ''' <summary>
        ''' DIRECTION comes last, at Order 4. Nothing omits it, and the first four elements are
        ''' unaffected.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DESPATCHMODEL
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the same four strings, in the same order, as DESPATCHNEWMODEL. The two classes are
        ''' distinct types, and their objects are not interchangeable.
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
        
        ''' <summary>
        ''' SENDER and RECEIVER here are plain strings, unlike the attribute-carrying SENDER and
        ''' RECEIVER types of LoadDespatchRequest.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DESPATCHNEWMODEL
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same members and Order as DESPATCHMODEL. The element layout is identical; only the .NET
        ''' type differs.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoadDespatchRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' SENDER and RECEIVER are anonymous types whose data are written as attributes, not child
        ''' elements.
        ''' </summary>
        Private sENDERField As LoadDespatchRequestSENDER
        
        Private rECEIVERField As LoadDespatchRequestRECEIVER
        
        ''' <summary>
        ''' The DESPATCH items are flattened after RECEIVER, at Order 2.
        ''' </summary>
        Private dESPATCHField() As DESPATCH
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SENDER() As LoadDespatchRequestSENDER
            Get
                Return Me.sENDERField
            End Get
            Set
                Me.sENDERField = value
                Me.RaisePropertyChanged("SENDER")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property RECEIVER() As LoadDespatchRequestRECEIVER
            Get
                Return Me.rECEIVERField
            End Get
            Set
                Me.rECEIVERField = value
                Me.RaisePropertyChanged("RECEIVER")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: SENDER, RECEIVER and two despatches produce SENDER, RECEIVER, DESPATCH,
        ''' DESPATCH after the header, in that order.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoadDespatchRequestSENDER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' vkn is written as an attribute on the SENDER element, with the name used as it stands.
        ''' </summary>
        Private vknField As String
        
        ''' <summary>
        ''' Nothing leaves the alias attribute off the element.
        ''' </summary>
        Private aliasField As String
        
        ''' <summary>
        ''' Attributes take no Order; XmlSerializer puts them on the start tag. A SENDER with both
        ''' set is an empty element with two attributes.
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
        ''' [alias] is bracketed because VB keywords ignore case and Alias is one. The attribute
        ''' name stays lower-case alias.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [alias]() As String
            Get
                Return Me.aliasField
            End Get
            Set
                Me.aliasField = value
                ' The literal is lower case, matching the property name exactly.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LoadDespatchRequestRECEIVER
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as LoadDespatchRequestSENDER, but a separate class, because each anonymous
        ''' schema type maps to its own class.
        ''' </summary>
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
        
        ''' <summary>
        ''' The alias attribute of the RECEIVER element; Nothing omits it.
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
    ''' A named schema type, not an anonymous one. EmailDespatchRequest uses it for its
    ''' DESPATCH_CONTENT_TYPE element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum DESPATCH_CONTENT_TYPE
        
        ''' <summary>
        ''' XML is value 0, so an unset DESPATCH_CONTENT_TYPE still sends XML.
        ''' </summary>
        XML
    End Enum
    
    ''' <summary>
    ''' READ is 0 and therefore the default. XmlSerializer writes the member name, not the number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum MarkDespatchRequestMARKValue
        
        READ
        
        ''' <summary>
        ''' UNREAD is 1 in .NET, but the XML carries only the text UNREAD.
        ''' </summary>
        UNREAD
    End Enum
    
    ''' <summary>
    ''' Used by MarkDespatchResponseRequestMARK.value. It has the same two names as
    ''' MarkDespatchRequestMARKValue but is a separate type, so values must be converted to pass
    ''' between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum MarkDespatchResponseRequestMARKValue
        
        READ
        
        UNREAD
    End Enum
    
    ''' <summary>
    ''' Used by the value attribute of ArchiveDespatchRequestARCHIVE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Enum ArchiveDespatchRequestARCHIVEValue
        
        ''' <summary>
        ''' ARCHIVE is 0, the default, but the attribute is sent only when valueSpecified is True.
        ''' </summary>
        ARCHIVE
        
        ''' <summary>
        ''' UNARCHIVE is 1; the XML text is the name, not the number.
        ''' </summary>
        UNARCHIVE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetUserListBinaryRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Defaults to XML, the single member of its enum.
        ''' </summary>
        Private tYPEField As GetUserListBinaryRequestTYPE
        
        ''' <summary>
        ''' UNIT is free text, written at Order 1 when not Nothing.
        ''' </summary>
        Private uNITField As String
        
        ''' <summary>
        ''' No Specified flag, so TYPE is always sent, even if it was never assigned. [TYPE] is
        ''' bracketed because Type is a VB keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [TYPE]() As GetUserListBinaryRequestTYPE
            Get
                Return Me.tYPEField
            End Get
            Set
                Me.tYPEField = value
                Me.RaisePropertyChanged("TYPE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CheckUserRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' A whole GIBUSER is sent. An unset REGISTER_TIME goes out as DateTime.MinValue text, and
        ''' unset strings are omitted.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetDespatchStatusRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Takes one DESPATCH, not an array, so exactly one DESPATCH element follows the header
        ''' when it is set.
        ''' </summary>
        Private dESPATCHField As DESPATCH
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCH() As DESPATCH
            Get
                Return Me.dESPATCHField
            End Get
            Set
                Me.dESPATCHField = value
                Me.RaisePropertyChanged("DESPATCH")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetDespatchStatusResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' STATUS and STATUS_DESCRIPTION are strings taken as they are read; each is Nothing when
        ''' absent.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PrepareDespatchResponseRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' STATUS is a single string at Order 0, written before any DESPATCH element.
        ''' </summary>
        Private sTATUSField As String
        
        ''' <summary>
        ''' The DESPATCH array is flattened at Order 1.
        ''' </summary>
        Private dESPATCHField() As DESPATCH
        
        ''' <summary>
        ''' The items of this string array become sibling DESCRIPTION elements after all DESPATCH
        ''' elements.
        ''' </summary>
        Private dESCRIPTIONField() As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("DESPATCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Example: two despatches and one description give STATUS, DESPATCH, DESPATCH,
        ''' DESCRIPTION. Items of the two arrays can never interleave.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SendDespatchResponseWithServerSignRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Same three members and Order as PrepareDespatchResponseRequest, but a separate type with
        ''' its own entry in REQUEST's XmlInclude set.
        ''' </summary>
        Private sTATUSField As String
        
        Private dESPATCHField() As DESPATCH
        
        Private dESCRIPTIONField() As String
        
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
        
        ''' <summary>
        ''' The despatches are written one per DESPATCH element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DESPATCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property DESPATCH() As DESPATCH()
            Get
                Return Me.dESPATCHField
            End Get
            Set
                Me.dESPATCHField = value
                Me.RaisePropertyChanged("DESPATCH")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SendDespatchResponseRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' Each base64Binary item becomes an APPRESPONSE element whose text is that item's bytes in
        ''' Base64.
        ''' </summary>
        Private aPPRESPONSEField() As base64Binary
        
        ''' <summary>
        ''' Example: two items of 3 and 6 bytes give two APPRESPONSE elements with 4 and 8
        ''' characters of text.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DESPATCHRESPONSE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Four members in Order 0 to 3. CONTENT is Base64 text, like DESPATCH.CONTENT.
        ''' </summary>
        Private uUIDField As String
        
        ''' <summary>
        ''' DESPATCH_UUID is a separate string from UUID; nothing here links or compares them.
        ''' </summary>
        Private dESPATCH_UUIDField As String
        
        Private sTATUSField As String
        
        Private cONTENTField As base64Binary
        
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
        Public Property DESPATCH_UUID() As String
            Get
                Return Me.dESPATCH_UUIDField
            End Get
            Set
                Me.dESPATCH_UUIDField = value
                Me.RaisePropertyChanged("DESPATCH_UUID")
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
        
        ''' <summary>
        ''' Nothing omits CONTENT; a wrapper with a Nothing Value writes an empty CONTENT element.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetDespatchResponseRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' DESPATCH_UUID is written at Order 0 and omitted when Nothing.
        ''' </summary>
        Private dESPATCH_UUIDField As String
        
        ''' <summary>
        ''' The XML text is true or false, in lower case, as xs:boolean requires.
        ''' </summary>
        Private rEAD_INCLUDEDField As Boolean
        
        ''' <summary>
        ''' False by default, so READ_INCLUDED is not sent until the flag is set.
        ''' </summary>
        Private rEAD_INCLUDEDFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property DESPATCH_UUID() As String
            Get
                Return Me.dESPATCH_UUIDField
            End Get
            Set
                Me.dESPATCH_UUIDField = value
                Me.RaisePropertyChanged("DESPATCH_UUID")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: READ_INCLUDED False with its flag True writes an element with text false. With
        ''' the flag False nothing is written, which is not the same as sending false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Matched to READ_INCLUDED by name and kept out of the XML by XmlIgnore, like the other
        ''' Specified flags.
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CancelDespatchRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' The only member is a DESPATCH array; Nothing or an empty array sends only the header.
        ''' </summary>
        Private dESPATCHField() As DESPATCH
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EmailDespatchRequest
        Inherits REQUEST
        
        Private dESPATCHField() As DESPATCH
        
        ''' <summary>
        ''' EMAILS is one string, written as a single element whatever it contains.
        ''' </summary>
        Private eMAILSField As String
        
        ''' <summary>
        ''' No Specified flag, so DESPATCH_CONTENT_TYPE is always sent, as XML when unset.
        ''' </summary>
        Private dESPATCH_CONTENT_TYPEField As DESPATCH_CONTENT_TYPE
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property EMAILS() As String
            Get
                Return Me.eMAILSField
            End Get
            Set
                Me.eMAILSField = value
                Me.RaisePropertyChanged("EMAILS")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its enum type; the As clause still refers to the enum.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ArchiveDespatchRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' ARCHIVE wraps both the DESPATCH list and the ARCHIVE or UNARCHIVE value attribute.
        ''' </summary>
        Private aRCHIVEField As ArchiveDespatchRequestARCHIVE
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ARCHIVE() As ArchiveDespatchRequestARCHIVE
            Get
                Return Me.aRCHIVEField
            End Get
            Set
                Me.aRCHIVEField = value
                Me.RaisePropertyChanged("ARCHIVE")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ArchiveDespatchRequestARCHIVE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The DESPATCH items are flattened inside the ARCHIVE element.
        ''' </summary>
        Private dESPATCHField() As DESPATCH
        
        Private valueField As ArchiveDespatchRequestARCHIVEValue
        
        ''' <summary>
        ''' False by default, so the ARCHIVE element carries no value attribute until this is set.
        ''' </summary>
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
        ''' Example: value = UNARCHIVE with valueSpecified True writes value="UNARCHIVE" on the
        ''' ARCHIVE start tag. With the flag False, the tag has no attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As ArchiveDespatchRequestARCHIVEValue
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetSessionInfoRequest
        Inherits REQUEST
        
        ''' <summary>
        ''' With no ElementName given, the element name is the property name verbatim, SESION_ID.
        ''' </summary>
        Private sESION_IDField As String
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetDespatchSerialResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SERIAL_NUMBER is a string, so any leading zeros in the received text are kept.
        ''' </summary>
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
        
        ''' <summary>
        ''' This response object has its own event, separate from the request types.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
