''' <summary>
''' Defines the JSON shapes exchanged with an invoicing service through DataContract and DataMember
''' attributes, whose Name values fix the JSON keys apart from the property names. The status reply
''' nests tax data as StatusResponse to StatusTaxKtegorije to TaxCaterories to TaxRates. An invoice
''' request wraps DetaljiInvoiceRequesta, with its InvoiceItems and InvoicePayments, inside
''' RacunRequest, its buyer and email subclasses, or the standalone RacunRequestSaSlipom, while
''' RacunOdgovor and RacunTaxItems carry the reply. DirektnaStampaPOST and SearchPOST are separate
''' request bodies, and classRSJSON holds no members.
''' </summary>
Public Class classRSJSON
    Public Sub New()

    End Sub

End Class

''' <summary>
''' The Order values 1 to 4 make DataContract serializers write the keys as authorizeLocalClients,
''' authorizeRemoteClients, apiKey, webserverAddress rather than alphabetically.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class PodesavanjeParametaraPOST
    ''' <summary>
    ''' The backing field's name differs from the property, which does not matter because the
    ''' DataMember attribute on the property sets the key.
    ''' </summary>
    Private _authorizeClients As Boolean
    <System.Runtime.Serialization.DataMember(Name:="authorizeLocalClients", Order:=1)>
    Public Property authorizeLocalClients As Boolean
        Get
            Return _authorizeClients
        End Get
        Set(value As Boolean)
            _authorizeClients = value
        End Set
    End Property
    <System.Runtime.Serialization.DataMember(Name:="authorizeRemoteClients", Order:=2)>
    Public Property authorizeRemoteClients As Boolean
    <System.Runtime.Serialization.DataMember(Name:="apiKey", Order:=3)>
    Public Property apiKey As String
    <System.Runtime.Serialization.DataMember(Name:="webserverAddress", Order:=4)>
    Public Property webserverAddress As String

End Class

''' <summary>
''' No member has an Order, so DataContractSerializer writes these keys alphabetically. The same
''' apiKey key also appears in PodesavanjeParametaraPOST.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class StatusResponse
    ''' <summary>
    ''' allTaxRates and currentTaxRates share one element type, so each entry is a whole group with
    ''' its own validFrom and category list.
    ''' </summary>
    <System.Runtime.Serialization.DataMember(Name:="allTaxRates")>
    Public Property allTaxRates As List(Of StatusTaxKtegorije)

    <System.Runtime.Serialization.DataMember(Name:="currentTaxRates")>
    Public Property currentTaxRates As List(Of StatusTaxKtegorije)
    <System.Runtime.Serialization.DataMember(Name:="deviceSerialNumber")>
    Public Property deviceSerialNumber As String
    <System.Runtime.Serialization.DataMember(Name:="gsc")>
    Public Property gsc As List(Of String)
    <System.Runtime.Serialization.DataMember(Name:="hardwareVersion")>
    Public Property hardwareVersion As String
    <System.Runtime.Serialization.DataMember(Name:="lastInvoiceNumber")>
    Public Property lastInvoiceNumber As String
    <System.Runtime.Serialization.DataMember(Name:="make")>
    Public Property make As String
    <System.Runtime.Serialization.DataMember(Name:="model")>
    Public Property model As String
    ''' <summary>
    ''' The elements are typed Object, so the JSON values are kept without a fixed shape, and a
    ''' reader must cast them before use.
    ''' </summary>
    <System.Runtime.Serialization.DataMember(Name:="mssc")>
    Public Property mssc As List(Of Object)
    <System.Runtime.Serialization.DataMember(Name:="protocolVersion")>
    Public Property protocolVersion As String
    ''' <summary>
    ''' The device time is kept as text, and nothing here parses it into a DateTime.
    ''' </summary>
    <System.Runtime.Serialization.DataMember(Name:="sdcDateTime")>
    Public Property sdcDateTime As String
    <System.Runtime.Serialization.DataMember(Name:="apiKey")>
    Public Property apiKey As String
    <System.Runtime.Serialization.DataMember(Name:="softwareVersion")>
    Public Property softwareVersion As String
    <System.Runtime.Serialization.DataMember(Name:="supportedLanguages")>
    Public Property supportedLanguages As List(Of String)
End Class
''' <summary>
''' One tax group: groupId and validFrom identify it, and taxCategories holds its categories, each
''' with its own list of rates.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class StatusTaxKtegorije
    <System.Runtime.Serialization.DataMember(Name:="groupId")>
    Public Property groupId As Integer
    <System.Runtime.Serialization.DataMember(Name:="taxCategories")>
    Public Property taxCategories As List(Of TaxCaterories)
    <System.Runtime.Serialization.DataMember(Name:="validFrom")>
    Public Property validFrom As String
End Class

<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class TaxCaterories
    <System.Runtime.Serialization.DataMember(Name:="categoryType")>
    Public Property categoryType As Integer

    <System.Runtime.Serialization.DataMember(Name:="name")>
    Public Property name As String
    <System.Runtime.Serialization.DataMember(Name:="orderId")>
    Public Property orderId As Integer
    <System.Runtime.Serialization.DataMember(Name:="taxRates")>
    Public Property taxRates As List(Of TaxRates)
End Class
''' <summary>
''' The innermost tax level pairs a label with its rate. Here rate is Integer, so only whole-number
''' rates fit, whereas RacunTaxItems.rate is Decimal.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class TaxRates
    <System.Runtime.Serialization.DataMember(Name:="label", Order:=1)>
    Public Property label As String
    <System.Runtime.Serialization.DataMember(Name:="rate", Order:=2)>
    Public Property rate As Integer

End Class

''' <summary>
''' Adds buyerId next to the inherited print and invoiceRequest keys. DataContractSerializer writes
''' base-class members first, so buyerId comes last. DetaljiInvoiceRequesta has its own buyerId key,
''' and the two levels hold separate values.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class RacunSaKupcem
    Inherits RacunRequest

    <System.Runtime.Serialization.DataMember(Name:="buyerId")>
    Public Property buyerId As String


End Class

''' <summary>
''' Works like RacunSaKupcem, but adds an email key to the inherited print and invoiceRequest.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class RacunNaEmail
    Inherits RacunRequest
    <System.Runtime.Serialization.DataMember(Name:="email")>
    Public Property email As String

End Class

<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class RacunRequest
    Private _renderReceiptImage As Boolean
    Private _receiptImageFormat As String
    Private _receiptSlipWidth As Integer
    Private _receiptSlipFontSizeNormal As Integer
    Private _receiptSlipFontSizeLarge As Integer
    Private _receiptLayout As String

    <System.Runtime.Serialization.DataMember(Name:="print")>
    Public Property print As Boolean
    <System.Runtime.Serialization.DataMember(Name:="invoiceRequest")>
    Public Property invoiceRequest As DetaljiInvoiceRequesta

End Class

''' <summary>
''' This class does not inherit RacunRequest, so it repeats print and invoiceRequest and cannot be
''' passed where a RacunRequest is expected. Its extra keys describe a rendered receipt image:
''' format, slip width, two font sizes and layout.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class RacunRequestSaSlipom
    <System.Runtime.Serialization.DataMember(Name:="print")>
    Public Property print As Boolean
    <System.Runtime.Serialization.DataMember(Name:="renderReceiptImage")>
    Public Property renderReceiptImage As Boolean
    <System.Runtime.Serialization.DataMember(Name:="receiptImageFormat")>
    Public Property receiptImageFormat As String
    <System.Runtime.Serialization.DataMember(Name:="receiptSlipWidth")>
    Public Property receiptSlipWidth As Integer
    <System.Runtime.Serialization.DataMember(Name:="receiptSlipFontSizeNormal")>
    Public Property receiptSlipFontSizeNormal As Integer
    <System.Runtime.Serialization.DataMember(Name:="receiptSlipFontSizeLarge")>
    Public Property receiptSlipFontSizeLarge As Integer
    <System.Runtime.Serialization.DataMember(Name:="receiptLayout")>
    Public Property receiptLayout As String

    <System.Runtime.Serialization.DataMember(Name:="invoiceRequest")>
    Public Property invoiceRequest As DetaljiInvoiceRequesta

End Class
''' <summary>
''' All type codes, cashier and buyer values are plain strings sent through unchanged. The
''' referentDocument pair carries a referenced document's number and date, both as text.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class DetaljiInvoiceRequesta
    <System.Runtime.Serialization.DataMember(Name:="invoiceType")>
    Public Property invoiceType As String
    <System.Runtime.Serialization.DataMember(Name:="buyerId")>
    Public Property buyerId As String
    <System.Runtime.Serialization.DataMember(Name:="transactionType")>
    Public Property transactionType As String
    <System.Runtime.Serialization.DataMember(Name:="payment")>
    Public Property payment As List(Of InvoicePayments)
    <System.Runtime.Serialization.DataMember(Name:="items")>
    Public Property items As List(Of InvoiceItems)
    <System.Runtime.Serialization.DataMember(Name:="cashier")>
    Public Property cashier As String
    <System.Runtime.Serialization.DataMember(Name:="referentDocumentNumber")>
    Public Property referentDocumentNumber As String
    <System.Runtime.Serialization.DataMember(Name:="referentDocumentDT")>
    Public Property referentDocumentDT As String

End Class

''' <summary>
''' Money and quantities are Decimal, which avoids binary floating-point rounding. Nothing here
''' derives totalAmount from unitPrice, quantity or discount: with unitPrice 12.50 and quantity 2,
''' the caller must still set totalAmount itself.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class InvoiceItems
    <System.Runtime.Serialization.DataMember(Name:="name")>
    Public Property name As String
    <System.Runtime.Serialization.DataMember(Name:="labels")>
    Public Property labels As List(Of String)
    <System.Runtime.Serialization.DataMember(Name:="totalAmount")>
    Public Property totalAmount As Decimal
    <System.Runtime.Serialization.DataMember(Name:="unitPrice")>
    Public Property unitPrice As Decimal
    <System.Runtime.Serialization.DataMember(Name:="quantity")>
    Public Property quantity As Decimal
    <System.Runtime.Serialization.DataMember(Name:="discount")>
    Public Property discount As Decimal
    <System.Runtime.Serialization.DataMember(Name:="discountAmount")>
    Public Property discountAmount As Decimal
End Class

''' <summary>
''' One payment line. A bill split between two paymentType values becomes two entries in the payment
''' list.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class InvoicePayments
    <System.Runtime.Serialization.DataMember(Name:="amount")>
    Public Property amount As Decimal
    <System.Runtime.Serialization.DataMember(Name:="paymentType")>
    Public Property paymentType As String

End Class

''' <summary>
''' Because the class is marked DataContract, serializers that honour it map only
''' invoiceImagePngBase64, invoiceNumber and journal. The other properties keep their defaults on a
''' deserialized object unless something else fills them.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class RacunOdgovor
    Public Property address As String
    Public Property businessName As String
    Public Property district As String
    Public Property encryptedInternalData As String
    Public Property invoiceCounter As String
    Public Property invoiceCounterExtension As String
    ''' <summary>
    ''' The image members are typed Object, so a JSON null or a string both fit, and callers must
    ''' cast before use.
    ''' </summary>
    Public Property invoiceImageHtml As Object
    Public Property invoiceImagePdfBase64 As Object
    <System.Runtime.Serialization.DataMember(Name:="invoiceImagePngBase64")>
    Public Property invoiceImagePngBase64 As Object
    <System.Runtime.Serialization.DataMember(Name:="invoiceNumber")>
    Public Property invoiceNumber As String
    <System.Runtime.Serialization.DataMember(Name:="journal")>
    Public Property journal As String
    Public Property locationName As String
    Public Property messages As String
    Public Property mrc As String
    Public Property requestedBy As String
    Public Property sdcDateTime As String
    Public Property signature As String
    Public Property signedBy As String
    Public Property taxGroupRevision As Integer
    Public Property taxItems As List(Of RacunTaxItems)
    Public Property tin As String
    Public Property totalAmount As Decimal
    Public Property totalCounter As Decimal
    Public Property transactionTypeCounter As Decimal
    Public Property verificationQRCode As String
    Public Property verificationUrl As String

End Class

''' <summary>
''' A direct print request carrying text lines, a PNG image and raw bytes, with the last two as
''' Base64 strings.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class DirektnaStampaPOST
    <System.Runtime.Serialization.DataMember(Name:="textLines")>
    Public Property textLines As List(Of String)


    <System.Runtime.Serialization.DataMember(Name:="imagePngBase64")>
    Public Property imagePngBase64 As String

    <System.Runtime.Serialization.DataMember(Name:="rawBase64")>
    Public Property rawBase64 As String


End Class

''' <summary>
''' One per-category tax line in RacunOdgovor.taxItems, with amount and rate both Decimal.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class RacunTaxItems
    <System.Runtime.Serialization.DataMember(Name:="amount")>
    Public Property amount As Decimal

    <System.Runtime.Serialization.DataMember(Name:="categoryName")>
    Public Property categoryName As String


    <System.Runtime.Serialization.DataMember(Name:="categoryType")>
    Public Property categoryType As Integer

    <System.Runtime.Serialization.DataMember(Name:="label")>
    Public Property label As String
    <System.Runtime.Serialization.DataMember(Name:="rate")>
    Public Property rate As Decimal

End Class

''' <summary>
''' A search filter. Dates travel as strings, and no format is enforced here.
''' </summary>
<Serializable()>
<System.Runtime.Serialization.DataContract>
Public Class SearchPOST
    <System.Runtime.Serialization.DataMember(Name:="referentDocumentNumber")>
    Public Property referentDocumentNumber As String

    <System.Runtime.Serialization.DataMember(Name:="fromDate")>
    Public Property fromDate As String


    <System.Runtime.Serialization.DataMember(Name:="toDate")>
    Public Property toDate As String

    ''' <summary>
    ''' amountFrom and amountTo are non-nullable Decimal, so they are always written, as 0 when left
    ''' unset.
    ''' </summary>
    <System.Runtime.Serialization.DataMember(Name:="amountFrom")>
    Public Property amountFrom As Decimal

    <System.Runtime.Serialization.DataMember(Name:="amountTo")>
    Public Property amountTo As Decimal

    ''' <summary>
    ''' Lists left as Nothing are written as JSON null rather than as an empty array.
    ''' </summary>
    <System.Runtime.Serialization.DataMember(Name:="invoiceTypes")>
    Public Property invoiceTypes As List(Of String)

    <System.Runtime.Serialization.DataMember(Name:="transactionTypes")>
    Public Property transactionTypes As List(Of String)

    <System.Runtime.Serialization.DataMember(Name:="paymentTypes")>
    Public Property paymentTypes As List(Of String)

End Class
