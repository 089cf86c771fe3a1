Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SFaturaEDM
    
    ''' <summary>
    ''' Each of these classes must keep a public parameterless constructor (here the implicit one)
    ''' and public read/write properties, or XmlSerializer cannot build or fill it. The XmlType
    ''' namespace must match the one the service's XML uses, or elements of this type will not bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AdresBilgileri
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private adresTipiField As String
        
        Private adresTipiAciklamasiField As String
        
        Private mahalleSemtField As String
        
        Private koyField As Object
        
        Private caddeSokakField As String
        
        Private disKapiNoField As String
        
        Private icKapiNoField As String
        
        Private beldeBucakField As Object
        
        Private ilceAdiField As String
        
        Private ilAdiField As String
        
        Private ilKoduField As Object
        
        Private ilceKoduField As Object
        
        ''' <summary>
        ''' Once any member has an Order, XmlSerializer requires every serialized public member of
        ''' the class to have one, or it throws when the serializer is built. Give a new property
        ''' the next number (12 here). Renumbering changes the element sequence that is written and
        ''' expected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property adresTipi() As String
            Get
                Return Me.adresTipiField
            End Get
            Set
                Me.adresTipiField = value
                ' The name passed must match the property name exactly. If either is renamed
                ' alone, listeners filtering on "adresTipi" miss the change.
                Me.RaisePropertyChanged("adresTipi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property adresTipiAciklamasi() As String
            Get
                Return Me.adresTipiAciklamasiField
            End Get
            Set
                Me.adresTipiAciklamasiField = value
                Me.RaisePropertyChanged("adresTipiAciklamasi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property mahalleSemt() As String
            Get
                Return Me.mahalleSemtField
            End Get
            Set
                Me.mahalleSemtField = value
                Me.RaisePropertyChanged("mahalleSemt")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as Object, so the serializer has no concrete type to use. An element without
        ''' xsi:type comes back as an XmlNode array, not a String, and a missing element leaves
        ''' Nothing. Read the node text rather than casting to String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property koy() As Object
            Get
                Return Me.koyField
            End Get
            Set
                Me.koyField = value
                Me.RaisePropertyChanged("koy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property caddeSokak() As String
            Get
                Return Me.caddeSokakField
            End Get
            Set
                Me.caddeSokakField = value
                Me.RaisePropertyChanged("caddeSokak")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property disKapiNo() As String
            Get
                Return Me.disKapiNoField
            End Get
            Set
                Me.disKapiNoField = value
                Me.RaisePropertyChanged("disKapiNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property icKapiNo() As String
            Get
                Return Me.icKapiNoField
            End Get
            Set
                Me.icKapiNoField = value
                Me.RaisePropertyChanged("icKapiNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property beldeBucak() As Object
            Get
                Return Me.beldeBucakField
            End Get
            Set
                Me.beldeBucakField = value
                Me.RaisePropertyChanged("beldeBucak")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property ilceAdi() As String
            Get
                Return Me.ilceAdiField
            End Get
            Set
                Me.ilceAdiField = value
                Me.RaisePropertyChanged("ilceAdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property ilAdi() As String
            Get
                Return Me.ilAdiField
            End Get
            Set
                Me.ilAdiField = value
                Me.RaisePropertyChanged("ilAdi")
            End Set
        End Property
        
        ''' <summary>
        ''' Object-typed like koy, so even a numeric-looking value is not returned as a number or
        ''' String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property ilKodu() As Object
            Get
                Return Me.ilKoduField
            End Get
            Set
                Me.ilKoduField = value
                Me.RaisePropertyChanged("ilKodu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property ilceKodu() As Object
            Get
                Return Me.ilceKoduField
            End Get
            Set
                Me.ilceKoduField = value
                Me.RaisePropertyChanged("ilceKodu")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises on every set, even when the new value equals the old one. It also raises while
        ''' XmlSerializer fills the object, because deserialization goes through these setters.
        ''' RaiseEvent with no subscribers does nothing. It is Protected so derived classes can
        ''' raise it too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Item type of the nACEFaaliyetKoduveTanimi array in Mukellef. Each instance becomes one child
    ''' element of that wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NACEFaaliyetKoduveTanimi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private faaliyetAdiField As String
        
        Private faaliyetKoduField As String
        
        Private siraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property faaliyetAdi() As String
            Get
                Return Me.faaliyetAdiField
            End Get
            Set
                Me.faaliyetAdiField = value
                Me.RaisePropertyChanged("faaliyetAdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property faaliyetKodu() As String
            Get
                Return Me.faaliyetKoduField
            End Get
            Set
                Me.faaliyetKoduField = value
                Me.RaisePropertyChanged("faaliyetKodu")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as String, so sorting by it compares text: "10" sorts before "2". Convert to a
        ''' number first if numeric order is wanted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property sira() As String
            Get
                Return Me.siraField
            End Get
            Set
                Me.siraField = value
                Me.RaisePropertyChanged("sira")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Status block. sonuc follows the Boolean rule below, and hataDetayBilgisi follows the Object
    ''' rule noted at koy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Durum
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private durumKoduField As String
        
        Private durumKodAciklamasiField As String
        
        Private hataDetayBilgisiField As Object
        
        Private sonucField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property durumKodu() As String
            Get
                Return Me.durumKoduField
            End Get
            Set
                Me.durumKoduField = value
                Me.RaisePropertyChanged("durumKodu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property durumKodAciklamasi() As String
            Get
                Return Me.durumKodAciklamasiField
            End Get
            Set
                Me.durumKodAciklamasiField = value
                Me.RaisePropertyChanged("durumKodAciklamasi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property hataDetayBilgisi() As Object
            Get
                Return Me.hataDetayBilgisiField
            End Get
            Set
                Me.hataDetayBilgisiField = value
                Me.RaisePropertyChanged("hataDetayBilgisi")
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so a reply without this element leaves False. That cannot
        ''' be told apart from an explicit false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property sonuc() As Boolean
            Get
                Return Me.sonucField
            End Get
            Set
                Me.sonucField = value
                Me.RaisePropertyChanged("sonuc")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup result. Order 0 puts durum first. The Object-typed members (tckn, ad, soyad, babaAdi,
    ''' isiBirakmaTarihi, tamDarMukellefiyet, kimlikPotansiyel, dogumYeri) follow the rule at koy:
    ''' each comes back as an XmlNode array or Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Mukellef
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the nested Durum object. Replacing it raises PropertyChanged here, but setting a
        ''' property on the existing Durum raises only on that Durum.
        ''' </summary>
        Private durumField As Durum
        
        Private vknField As String
        
        Private tcknField As Object
        
        Private adField As Object
        
        Private soyadField As Object
        
        Private babaAdiField As Object
        
        Private vergiDairesiAdiField As String
        
        Private vergiDairesiKoduField As String
        
        Private sirketinTuruField As String
        
        Private faalTerkDurumuField As String
        
        Private nACEFaaliyetKoduveTanimiField() As NACEFaaliyetKoduveTanimi
        
        Private adresBilgileriField() As AdresBilgileri
        
        Private iseBaslamaTarihiField As String
        
        Private isiBirakmaTarihiField As Object
        
        Private kimlikUnvaniField As String
        
        Private unvanField As String
        
        Private kurulusTarihiField As String
        
        Private tamDarMukellefiyetField As Object
        
        Private kimlikPotansiyelField As Object
        
        Private dogumYeriField As Object
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property durum() As Durum
            Get
                Return Me.durumField
            End Get
            Set
                Me.durumField = value
                Me.RaisePropertyChanged("durum")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String with no length or digit check here. Whatever text the reply contains is
        ''' stored as is, including an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property vkn() As String
            Get
                Return Me.vknField
            End Get
            Set
                Me.vknField = value
                Me.RaisePropertyChanged("vkn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property tckn() As Object
            Get
                Return Me.tcknField
            End Get
            Set
                Me.tcknField = value
                Me.RaisePropertyChanged("tckn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ad() As Object
            Get
                Return Me.adField
            End Get
            Set
                Me.adField = value
                Me.RaisePropertyChanged("ad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property soyad() As Object
            Get
                Return Me.soyadField
            End Get
            Set
                Me.soyadField = value
                Me.RaisePropertyChanged("soyad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property babaAdi() As Object
            Get
                Return Me.babaAdiField
            End Get
            Set
                Me.babaAdiField = value
                Me.RaisePropertyChanged("babaAdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property vergiDairesiAdi() As String
            Get
                Return Me.vergiDairesiAdiField
            End Get
            Set
                Me.vergiDairesiAdiField = value
                Me.RaisePropertyChanged("vergiDairesiAdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property vergiDairesiKodu() As String
            Get
                Return Me.vergiDairesiKoduField
            End Get
            Set
                Me.vergiDairesiKoduField = value
                Me.RaisePropertyChanged("vergiDairesiKodu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property sirketinTuru() As String
            Get
                Return Me.sirketinTuruField
            End Get
            Set
                Me.sirketinTuruField = value
                Me.RaisePropertyChanged("sirketinTuru")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property faalTerkDurumu() As String
            Get
                Return Me.faalTerkDurumuField
            End Get
            Set
                Me.faalTerkDurumuField = value
                Me.RaisePropertyChanged("faalTerkDurumu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes one wrapper element named nACEFaaliyetKoduveTanimi, with one child per
        ''' item named after the item type. A missing wrapper leaves Nothing, and an empty wrapper
        ''' gives a zero-length array, so check for both before indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=10)>  _
        Public Property nACEFaaliyetKoduveTanimi() As NACEFaaliyetKoduveTanimi()
            Get
                Return Me.nACEFaaliyetKoduveTanimiField
            End Get
            Set
                ' The array is kept by reference. Assigning a new array raises PropertyChanged,
                ' but changing an element inside the existing array does not.
                Me.nACEFaaliyetKoduveTanimiField = value
                Me.RaisePropertyChanged("nACEFaaliyetKoduveTanimi")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper rule as nACEFaaliyetKoduveTanimi: the outer adresBilgileri element holds
        ''' AdresBilgileri children, and either Nothing or an empty array is possible.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=11)>  _
        Public Property adresBilgileri() As AdresBilgileri()
            Get
                Return Me.adresBilgileriField
            End Get
            Set
                Me.adresBilgileriField = value
                Me.RaisePropertyChanged("adresBilgileri")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text with no parsing or validation here. Its format is whatever the reply
        ''' carries, so convert it where it is used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property iseBaslamaTarihi() As String
            Get
                Return Me.iseBaslamaTarihiField
            End Get
            Set
                Me.iseBaslamaTarihiField = value
                Me.RaisePropertyChanged("iseBaslamaTarihi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property isiBirakmaTarihi() As Object
            Get
                Return Me.isiBirakmaTarihiField
            End Get
            Set
                Me.isiBirakmaTarihiField = value
                Me.RaisePropertyChanged("isiBirakmaTarihi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property kimlikUnvani() As String
            Get
                Return Me.kimlikUnvaniField
            End Get
            Set
                Me.kimlikUnvaniField = value
                Me.RaisePropertyChanged("kimlikUnvani")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property unvan() As String
            Get
                Return Me.unvanField
            End Get
            Set
                Me.unvanField = value
                Me.RaisePropertyChanged("unvan")
            End Set
        End Property
        
        ''' <summary>
        ''' Text like iseBaslamaTarihi; nothing here checks or normalises its format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property kurulusTarihi() As String
            Get
                Return Me.kurulusTarihiField
            End Get
            Set
                Me.kurulusTarihiField = value
                Me.RaisePropertyChanged("kurulusTarihi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property tamDarMukellefiyet() As Object
            Get
                Return Me.tamDarMukellefiyetField
            End Get
            Set
                Me.tamDarMukellefiyetField = value
                Me.RaisePropertyChanged("tamDarMukellefiyet")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property kimlikPotansiyel() As Object
            Get
                Return Me.kimlikPotansiyelField
            End Get
            Set
                Me.kimlikPotansiyelField = value
                Me.RaisePropertyChanged("kimlikPotansiyel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property dogumYeri() As Object
            Get
                Return Me.dogumYeriField
            End Get
            Set
                Me.dogumYeriField = value
                Me.RaisePropertyChanged("dogumYeri")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the lookup reply. If the MUKELLEF element is absent, MUKELLEF stays Nothing, so
    ''' test it before reaching durum or any other member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetTurmobResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private mUKELLEFField As Mukellef
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property MUKELLEF() As Mukellef
            Get
                Return Me.mUKELLEFField
            End Get
            Set
                Me.mUKELLEFField = value
                Me.RaisePropertyChanged("MUKELLEF")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Every member is a String, including ISACTİVE, so flags, references and codes arrive as text
    ''' and have to be converted by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class STOKLIST
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private erpStockRefField As String
        
        Private erpStockCodeField As String
        
        Private erpStockNameField As String
        
        Private invoiceCodesField As String
        
        Private erpCardTypeField As String
        
        Private unitCodeField As String
        
        Private iSACTİVEField As String
        
        ''' <summary>
        ''' All elements of this class are unqualified, so they are matched by local name with no
        ''' namespace. The XmlType namespace still names the type itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ErpStockRef() As String
            Get
                Return Me.erpStockRefField
            End Get
            Set
                Me.erpStockRefField = value
                Me.RaisePropertyChanged("ErpStockRef")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ErpStockCode() As String
            Get
                Return Me.erpStockCodeField
            End Get
            Set
                Me.erpStockCodeField = value
                Me.RaisePropertyChanged("ErpStockCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ErpStockName() As String
            Get
                Return Me.erpStockNameField
            End Get
            Set
                Me.erpStockNameField = value
                Me.RaisePropertyChanged("ErpStockName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property InvoiceCodes() As String
            Get
                Return Me.invoiceCodesField
            End Get
            Set
                Me.invoiceCodesField = value
                Me.RaisePropertyChanged("InvoiceCodes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ErpCardType() As String
            Get
                Return Me.erpCardTypeField
            End Get
            Set
                Me.erpCardTypeField = value
                Me.RaisePropertyChanged("ErpCardType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property UnitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set
                Me.unitCodeField = value
                Me.RaisePropertyChanged("UnitCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Elements are matched by exact characters, so an element spelled with a plain ASCII "I"
        ''' does not bind here and leaves this Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ISACTİVE() As String
            Get
                Return Me.iSACTİVEField
            End Get
            Set
                Me.iSACTİVEField = value
                Me.RaisePropertyChanged("ISACTİVE")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
