' Groups the status, direction, document-type and user-type enumerations as members nested in the
' Enums class, so callers refer to them as Enums.Name. Enums without explicit values number their
' members from 0 in declaration order. Enums that mirror an external service's codes give every
' member an explicit integer and a DescriptionAttribute from System.ComponentModel holding display
' text. No methods are declared here, so callers convert integers and read descriptions through
' the standard enum and attribute APIs.
Imports System.ComponentModel


Namespace Obredex.Ent.Common
Public Class Enums
#Region "GNLENUMS"
    Public Enum FisTipi
        Irsaliye
        Fatura
    End Enum
    Public Enum BelgeTipi
        XML
        PDF
        HTML
        ALL
    End Enum
#End Region

#Region "GİB ENUMS"
    ''' <summary>
    ''' Tumu is declared last, so its value is one past the other members: 7 here, 8 in
    ''' GelenFaturaDurum, 7 in GidenIrsaliyeDurum and 5 in GelenIrsaliyeDurum. Shared names differ
    ''' in value too, such as Kabul, which is 3 here and 2 in GelenFaturaDurum.
    ''' </summary>
    Public Enum GidenFaturaDurum
        Taslak
        Gonderilecek
        YanitBekleyen
        Kabul
        Red
        Iade
        Hatali
        Tumu
    End Enum
    Public Enum GelenFaturaDurum
        Temel
        YanitBekleyen
        Kabul
        Red
        Iade
        Hatali
        KabulOnayiBekliyor
        RedOnayiBekliyor
        Tumu
    End Enum

    Public Enum GidenIrsaliyeDurum
        Taslak
        Gonderilecek
        YanitBekleyen
        Kabul
        Red
        Kismi
        Hatali
        Tumu
    End Enum

    Public Enum GelenIrsaliyeDurum
        YanitBekleyen
        Kabul
        Red
        Kismi
        Hatali
        Tumu
    End Enum

    ''' <summary>
    ''' Values start at 1000 and step by 100, so casting a small integer such as 7 yields an
    ''' undefined value rather than a member; Enum.IsDefined tells the cases apart.
    ''' </summary>
    Public Enum GelenFaturaZarfDurumUyumsoft
        <Description("Onaylandı")> Onaylandı = 1000
        <Description("Onay Bekliyor")> OnayBekliyor = 1100
        <Description("Reddedildi")> Reddedildi = 1200
        <Description("İade Edildi")> IadeEdildi = 1300
        <Description("e-Arşiv İptal")> eArsivIptal = 1400
    End Enum

#End Region

#Region "UYUMSOFT ENUMS"
    ''' <summary>
    ''' Members run contiguously from 0 to 12, so any integer in that range casts to a named member.
    ''' The same names carry other numbers in IrsaliyeDurumUyumsoft, such as Onaylandı, which is 7
    ''' here and 6 there.
    ''' </summary>
    Public Enum FaturaDurumUyumsoft
        <Description("Hazır Değil")> HazırDegil = 0
        <Description("Gönderilmedi")> Gonderilmedi = 1
        <Description("Taslak")> Taslak = 2
        <Description("İptal Edildi")> IptalEdildi = 3
        <Description("Sıraya Alındı")> SırayaAlindi = 4
        <Description("İşlemde")> Islemde = 5
        <Description("Gib'e Gönderildi")> GibeGonderildi = 6
        <Description("Onaylandı")> Onaylandı = 7
        <Description("Onay Bekleniyor")> OnayBekliyor = 8
        <Description("Reddedildi")> Reddedildi = 9
        <Description("İade Edildi")> IadeEdildi = 10
        <Description("e-Arşiv Reddedildi")> eArsivReddedildi = 11
        <Description("Hata")> Hata = 12
    End Enum

    Public Enum IrsaliyeYanitDurum
        Yanit
        Durum
    End Enum
#End Region

    ''' <summary>
    ''' Regions only fold code in the editor, so this enum is nested in Enums like the others.
    ''' Silindi is 0, the default of an unassigned field of this type.
    ''' </summary>
    Public Enum IrsaliyeDurumUyumsoft
        <Description("Silindi")> Silindi = 0
        <Description("Taslak")> Taslak = 1
        <Description("İptal Edildi")> IptalEdildi = 2
        <Description("Kuyrukta")> Kuyrukta = 3
        <Description("İşleniyor")> Islemde = 4
        <Description("GİB'e Gönderildi")> GibeGonderildi = 5
        <Description("Onaylandı")> Onaylandı = 6
        <Description("Kısmi Onaylandı")> KısmiOnaylandi = 7
        <Description("Onay Bekliyor")> OnayBekliyor = 8
        <Description("Hata")> Hata = 9
    End Enum
    Public Enum Yon
        Gelen
        Giden
    End Enum

    Public Enum KullaniciTipi
        Pasif
        Aktif
        Tumu
    End Enum

End Class
End Namespace
