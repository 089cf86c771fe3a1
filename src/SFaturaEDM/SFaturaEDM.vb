' Defines XML-serializable data classes for contacts, communication channels, persons, financial
' accounts, branches, financial institutions and line references, each bound to the XML namespace
' given in its XmlTypeAttribute. The classes nest through their properties: a person can hold a
' financial account, the account a branch, the branch an institution, and a contact an array of
' communication entries. Every property setter stores its value in a private field and then calls
' the class's own RaisePropertyChanged, so data-bound listeners are notified of each assignment.
' No class checks its input, so any property may be Nothing.
Namespace SFaturaEDM

''' <summary>
''' Contact element. XmlSerializer writes and reads its children in the Order values 0 to 6, not in
''' source order. Once any member of a class carries Order, every serialized public member must
''' carry one, or building the serializer throws. A property added here therefore needs its own
''' Order value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class ContactType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds ID, which has Order 0 and so is written as the first child element when it is not
    ''' Nothing.
    ''' </summary>
    Private idField As IDType

    Private nameField As NameType

    Private telephoneField As TelephoneType

    Private telefaxField As TelefaxType

    Private electronicMailField As ElectronicMailType

    Private noteField As NoteType

    ''' <summary>
    ''' One entry per OtherCommunication element. Nothing means the contact has no such elements.
    ''' </summary>
    Private otherCommunicationField() As CommunicationType

    ''' <summary>
    ''' Example: with only Name and Note set, the output is Name, then Note. Unset members are
    ''' Nothing, and XmlSerializer omits a null reference member rather than writing an empty
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ID() As IDType
        Get
            Return Me.idField
        End Get
        Set(value As IDType)
            Me.idField = value
            ' The field is assigned before the event fires, so handlers that read ID see the new
            ' value. There is no equality check, so assigning the same object again still raises
            ' the event.
            Me.RaisePropertyChanged("ID")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property Name() As NameType
        Get
            Return Me.nameField
        End Get
        Set(value As NameType)
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property Telephone() As TelephoneType
        Get
            Return Me.telephoneField
        End Get
        Set(value As TelephoneType)
            Me.telephoneField = value
            Me.RaisePropertyChanged("Telephone")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property Telefax() As TelefaxType
        Get
            Return Me.telefaxField
        End Get
        Set(value As TelefaxType)
            Me.telefaxField = value
            Me.RaisePropertyChanged("Telefax")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property ElectronicMail() As ElectronicMailType
        Get
            Return Me.electronicMailField
        End Get
        Set(value As ElectronicMailType)
            Me.electronicMailField = value
            Me.RaisePropertyChanged("ElectronicMail")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property Note() As NoteType
        Get
            Return Me.noteField
        End Get
        Set(value As NoteType)
            Me.noteField = value
            Me.RaisePropertyChanged("Note")
        End Set
    End Property

    ''' <summary>
    ''' Naming XmlElementAttribute on an array writes each entry as a sibling OtherCommunication
    ''' element with no wrapping element. A Nothing array writes no elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OtherCommunication", Order:=6)> _
    Public Property OtherCommunication() As CommunicationType()
        Get
            Return Me.otherCommunicationField
        End Get
        Set(value As CommunicationType())
            ' Only replacing the whole array goes through this setter. Changing an element of the
            ' current array in place raises no PropertyChanged.
            Me.otherCommunicationField = value
            Me.RaisePropertyChanged("OtherCommunication")
        End Set
    End Property

    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that subclasses can also notify listeners. The name passed in must match the
    ''' property name exactly, or bound views listening for that property will not refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        ' The delegate is copied to a local first. A handler removed on another thread between the
        ' test and the call then cannot leave a null delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Not has lower precedence than Is, so this reads as Not (propertyChanged Is Nothing).
        ' Handlers run only when at least one is attached.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One communication entry, used as an item of ContactType.OtherCommunication. Its three children
''' are written in the order ChannelCode, Channel, Value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class CommunicationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private channelCodeField As ChannelCodeType

    Private channelField As ChannelType

    Private valueField As ValueType

    ''' <summary>
    ''' ChannelCode has Order 0, so it precedes Channel even when both are set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ChannelCode() As ChannelCodeType
        Get
            Return Me.channelCodeField
        End Get
        Set(value As ChannelCodeType)
            Me.channelCodeField = value
            Me.RaisePropertyChanged("ChannelCode")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property Channel() As ChannelType
        Get
            Return Me.channelField
        End Get
        Set(value As ChannelType)
            Me.channelField = value
            Me.RaisePropertyChanged("Channel")
        End Set
    End Property

    ''' <summary>
    ''' The property is named Value and its setter parameter is named value. VB is case-insensitive
    ''' and the parameter is the nearer scope, so inside the setter value is always the incoming
    ''' argument.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property Value() As ValueType
        Get
            Return Me.valueField
        End Get
        Set(value As ValueType)
            ' The backing field is reached through Me.valueField, so it cannot be confused with
            ' the parameter.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same null-safe copy-then-invoke pattern as in ContactType, kept separately because each
    ''' class owns its own event field.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Person element with eight children, Order 0 to 7. In the XML, FirstName and FamilyName come
''' before Title and MiddleName because of the Order values. Reordering the properties in source has
''' no effect on the output; changing an Order value does.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class PersonType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private firstNameField As FirstNameType

    Private familyNameField As FamilyNameType

    Private titleField As TitleType

    Private middleNameField As MiddleNameType

    Private nameSuffixField As NameSuffixType

    Private nationalityIDField As NationalityIDType

    ''' <summary>
    ''' Holds a single account, not a list. That account can in turn carry a branch and then an
    ''' institution.
    ''' </summary>
    Private financialAccountField As FinancialAccountType

    ''' <summary>
    ''' Uses the same DocumentReferenceType as LineReferenceType.DocumentReference, but it is
    ''' written under the element name IdentityDocumentReference, which comes from the property
    ''' name.
    ''' </summary>
    Private identityDocumentReferenceField As DocumentReferenceType

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property FirstName() As FirstNameType
        Get
            Return Me.firstNameField
        End Get
        Set(value As FirstNameType)
            Me.firstNameField = value
            Me.RaisePropertyChanged("FirstName")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property FamilyName() As FamilyNameType
        Get
            Return Me.familyNameField
        End Get
        Set(value As FamilyNameType)
            Me.familyNameField = value
            Me.RaisePropertyChanged("FamilyName")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property Title() As TitleType
        Get
            Return Me.titleField
        End Get
        Set(value As TitleType)
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property MiddleName() As MiddleNameType
        Get
            Return Me.middleNameField
        End Get
        Set(value As MiddleNameType)
            Me.middleNameField = value
            Me.RaisePropertyChanged("MiddleName")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property NameSuffix() As NameSuffixType
        Get
            Return Me.nameSuffixField
        End Get
        Set(value As NameSuffixType)
            Me.nameSuffixField = value
            Me.RaisePropertyChanged("NameSuffix")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property NationalityID() As NationalityIDType
        Get
            Return Me.nationalityIDField
        End Get
        Set(value As NationalityIDType)
            Me.nationalityIDField = value
            Me.RaisePropertyChanged("NationalityID")
        End Set
    End Property

    ''' <summary>
    ''' FinancialAccount has Order 6, so it is written after NationalityID and before
    ''' IdentityDocumentReference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property FinancialAccount() As FinancialAccountType
        Get
            Return Me.financialAccountField
        End Get
        Set(value As FinancialAccountType)
            Me.financialAccountField = value
            Me.RaisePropertyChanged("FinancialAccount")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
    Public Property IdentityDocumentReference() As DocumentReferenceType
        Get
            Return Me.identityDocumentReferenceField
        End Get
        Set(value As DocumentReferenceType)
            Me.identityDocumentReferenceField = value
            ' The string literal must be kept in step if this property is renamed, because nothing
            ' ties it to the property name.
            Me.RaisePropertyChanged("IdentityDocumentReference")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Financial account element. Its ID has Order 0 just like ContactType.ID, but each class keeps its
''' own independent Order sequence, so the two never conflict.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class FinancialAccountType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private idField As IDType

    Private currencyCodeField As CurrencyCodeType

    Private paymentNoteField As PaymentNoteType

    ''' <summary>
    ''' The field type is BranchType, while the XML element name FinancialInstitutionBranch comes
    ''' from the property.
    ''' </summary>
    Private financialInstitutionBranchField As BranchType

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ID() As IDType
        Get
            Return Me.idField
        End Get
        Set(value As IDType)
            Me.idField = value
            Me.RaisePropertyChanged("ID")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property CurrencyCode() As CurrencyCodeType
        Get
            Return Me.currencyCodeField
        End Get
        Set(value As CurrencyCodeType)
            Me.currencyCodeField = value
            Me.RaisePropertyChanged("CurrencyCode")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property PaymentNote() As PaymentNoteType
        Get
            Return Me.paymentNoteField
        End Get
        Set(value As PaymentNoteType)
            Me.paymentNoteField = value
            Me.RaisePropertyChanged("PaymentNote")
        End Set
    End Property

    ''' <summary>
    ''' Order 3 places the branch last, after ID, CurrencyCode and PaymentNote.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property FinancialInstitutionBranch() As BranchType
        Get
            Return Me.financialInstitutionBranchField
        End Get
        Set(value As BranchType)
            Me.financialInstitutionBranchField = value
            Me.RaisePropertyChanged("FinancialInstitutionBranch")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only for this account instance. A listener on PersonType is not told when a property
    ''' inside its FinancialAccount changes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Branch element holding a Name and then a FinancialInstitution. It forms the middle link between
''' FinancialAccountType and FinancialInstitutionType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class BranchType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private nameField As NameType

    Private financialInstitutionField As FinancialInstitutionType

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property Name() As NameType
        Get
            Return Me.nameField
        End Get
        Set(value As NameType)
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property

    ''' <summary>
    ''' Replacing the institution raises FinancialInstitution here. Editing the institution's own
    ''' Name raises only on that institution object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property FinancialInstitution() As FinancialInstitutionType
        Get
            Return Me.financialInstitutionField
        End Get
        Set(value As FinancialInstitutionType)
            Me.financialInstitutionField = value
            Me.RaisePropertyChanged("FinancialInstitution")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Institution element with a single Name child. The Order attribute is kept even for a lone
''' member, so any member added later must also get an Order value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class FinancialInstitutionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private nameField As NameType

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property Name() As NameType
        Get
            Return Me.nameField
        End Get
        Set(value As NameType)
            ' The name is stored first and the event is raised second, so handlers see the new
            ' value.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Line reference element with LineID, LineStatusCode and DocumentReference, written in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")> _
Public Class LineReferenceType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private lineIDField As LineIDType

    Private lineStatusCodeField As LineStatusCodeType

    ''' <summary>
    ''' Holds the same DocumentReferenceType used by PersonType, here written under the element name
    ''' DocumentReference.
    ''' </summary>
    Private documentReferenceField As DocumentReferenceType

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property LineID() As LineIDType
        Get
            Return Me.lineIDField
        End Get
        Set(value As LineIDType)
            Me.lineIDField = value
            Me.RaisePropertyChanged("LineID")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property LineStatusCode() As LineStatusCodeType
        Get
            Return Me.lineStatusCodeField
        End Get
        Set(value As LineStatusCodeType)
            Me.lineStatusCodeField = value
            Me.RaisePropertyChanged("LineStatusCode")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property DocumentReference() As DocumentReferenceType
        Get
            Return Me.documentReferenceField
        End Get
        Set(value As DocumentReferenceType)
            ' An assignment of Nothing is stored like any other value and still raises the event.
            ' The element is then omitted on the next serialization.
            Me.documentReferenceField = value
            Me.RaisePropertyChanged("DocumentReference")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Listeners are called synchronously on the thread that ran the setter, before the setter
    ''' returns.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
