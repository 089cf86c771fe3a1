' Holds invoice data in EFATFIS, nested in EFatura, which declares only auto-implemented
' properties, so it has no behaviour and no required order of assignment. Strings, the byte array
' and the details object start as Nothing, while dates, integers and Booleans start at their type
' defaults.
Namespace Obredex.Ent.Data.Model
Public Class EFatura
    Public Class EFATFIS

        Public Property FATFISGONDERICI As String
        Public Property FATFISALICI As String
        Public Property FATFISGONDERICIUNVAN As String
        Public Property FATFISALICIUNVAN As String
        ''' <summary>
        ''' DateTime cannot be Nothing and defaults to DateTime.MinValue, so the Boolean beside it
        ''' is the only place here to mark whether the date is real. FATFISENTTAR and
        ''' FATFISGUMRUKIHRTAR are paired the same way.
        ''' </summary>
        Public Property FATFISTAR As DateTime
        Public Property FATFISTARDURUM As Boolean
        Public Property FATFISGONDERICIETIKET As String
        Public Property FATFISALICIETIKET As String
        Public Property FATFISSENARYO As String
        Public Property FATFISENTDURUM As String
        Public Property FATFISENTDURUMACIK As String
        ''' <summary>
        ''' An Integer defaults to 0, so an unset code looks like a received 0. FATFISGIBKODDURUM is
        ''' the Boolean beside it.
        ''' </summary>
        Public Property FATFISGIBKOD As Integer
        Public Property FATFISGIBKODDURUM As Boolean
        Public Property FATFISGIBDURUMACIK As String
        Public Property FATFISUYGYANITKOD As String
        Public Property FATFISUYGYANITACIK As String
        Public Property FATFISENTTAR As DateTime
        Public Property FATFISENTTARDURUM As Boolean
        Public Property FATFISZARFID As String
        Public Property FATFISINTSATIS As Boolean
        Public Property FATFISEARSIVINTSATIS As Boolean

        Public Property FATFISINTSATDETAY As SFaturaEDM.INVOICEHEADERINTERNETSALESDETAILS
        Public Property FATFISURTSERINO As String
        Public Property FATFISGUMRUKREFNO As String
        Public Property FATFISGUMRUKTESCILNO As String
        Public Property FATFISGUMRUKIHRTAR As DateTime
        Public Property FATFISFATTIP As String
        Public Property FATFISGONTYPE As String
        Public Property FATFISZARFUUID As String
        ''' <summary>
        ''' These report dates are strings, so no format is enforced here.
        ''' </summary>
        Public Property FATFISEARSIVRAPTAR As String
        Public Property FATFISRAPDURUMKOD As String
        Public Property FATFISRAPDURUMACIK As String

        Public Property FATFISEARSIVIPTALRAPZARFUUID As String
        Public Property FATFISEARSIVIPTTAR As String
        Public Property FATFISEARSIVIPTRAPDURUMKOD As String
        Public Property FATFISEARSIVIPTRAPDURUMACIK As String

        Public Property FATFISERPREF As String
        Public Property FATFISTIP As String
        Public Property FATFISGUMRRUKIHRTARKONT As Boolean
        Public Property FATFISTELNO As String
        Public Property FATFISOKUNDUFLAG As Boolean
        Public Property FATFISETTN As String
        Public Property FATFISEVRNO As String
        Public Property XMLSTR As Byte()
    End Class
End Class
End Namespace
