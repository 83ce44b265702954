Imports System.IO
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

''' <summary>
''' Has no members; the data contract classes that follow are declared at file level beside it, not
''' nested inside it.
''' </summary>
Public Class classZingJSON

End Class


#Region "Login"
''' <summary>
''' Pairs a method name with a PINPayload. A data contract serializer writes only the members marked
''' DataMember, even though they are Friend, and Order fixes the sequence as method then payload,
''' each under its name exactly as spelled here.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class LoginZing
    <DataMemberAttribute(Order:=1)> Friend method As String

    ''' <summary>
    ''' Unlike method, payload is an auto-implemented property; the serializer goes through its
    ''' getter and setter, so the key is still payload.
    ''' </summary>
    <DataMemberAttribute(Order:=2)> Friend Property payload As PINPayload
End Class


''' <summary>
''' The attributes sit on the properties, not on _username and _pin, so each value is written once
''' under UserName and Pin and never under the field names.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class PINPayload
    Private _username As String
    Private _pin As String

    <DataMemberAttribute(Order:=1)> Friend Property UserName As String
        Get
            Return _username
        End Get
        Set(ByVal value As String)
            _username = value
        End Set
    End Property

    <DataMemberAttribute(Order:=2)> Friend Property Pin As String
        Get
            Return _pin
        End Get
        Set(ByVal value As String)
            _pin = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the single JWT string; when a data contract serializer reads input without that key, JWT
''' keeps its default of Nothing.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class LoginOdgovor
    <DataMemberAttribute(Order:=1)> Friend JWT As String
End Class
#End Region

#Region "AnaliticsSalesRequest"
''' <summary>
''' Three levels: method, a SalesAnalyticsKostur carrying QrcodeID plus the line list, and a
''' SalesAnaliticsAdditional block; the two class names are spelled differently and must be used as
''' they stand.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class SalesAnalytics
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As SalesAnalyticsKostur
    <DataMemberAttribute(Order:=3)> Friend additionalData As SalesAnaliticsAdditional

End Class

<Serializable>
<DataContractAttribute()>
Public Class SalesAnalyticsKostur
    <DataMemberAttribute(Order:=1)> Friend QrcodeID As String
    ''' <summary>
    ''' A Nothing list is written as null and an empty list as an empty array.
    ''' </summary>
    <DataMemberAttribute(Order:=2)> Friend payload As List(Of SalesAnalyticsPayload)
End Class

<Serializable>
<DataContractAttribute()>
Public Class SalesAnalyticsPayload
    <DataMemberAttribute(Order:=1)> Friend ItemCategory As String
    <DataMemberAttribute(Order:=2)> Friend ItemDesc As String
    <DataMemberAttribute(Order:=3)> Friend Quantity As Decimal
    <DataMemberAttribute(Order:=4)> Friend Unit As String
    <DataMemberAttribute(Order:=5)> Friend PricePerUnit As Decimal
    <DataMemberAttribute(Order:=6)> Friend ItemAmount As Decimal
    <DataMemberAttribute(Order:=7)> Friend ProductCode As String
    <DataMemberAttribute(Order:=8)> Friend TotalAmount As Decimal
    <DataMemberAttribute(Order:=9)> Friend Description As String
    <DataMemberAttribute(Order:=10)> Friend DiscountAmount As Decimal
    <DataMemberAttribute(Order:=11)> Friend DiscountRate As Decimal
    <DataMemberAttribute(Order:=12)> Friend TaxAmount As Decimal
    <DataMemberAttribute(Order:=13)> Friend TaxRate As Decimal

End Class


''' <summary>
''' Twenty-three members in fixed Order; unset strings are written as null and unset numbers as 0.
''' PaymentOrderID is a Long, the same type used in RefundPayload and GetTransationLista.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class SalesAnaliticsAdditional

    <DataMemberAttribute(Order:=1)> Friend TotalAmount As Decimal
    <DataMemberAttribute(Order:=2)> Friend InvoiceNumber As String
    <DataMemberAttribute(Order:=3)> Friend Name As String
    <DataMemberAttribute(Order:=4)> Friend Description As String
    <DataMemberAttribute(Order:=5)> Friend BillToCity As String
    <DataMemberAttribute(Order:=6)> Friend BillToCountry As String
    <DataMemberAttribute(Order:=7)> Friend BillToLine As String
    <DataMemberAttribute(Order:=8)> Friend BillToPostalCode As String
    <DataMemberAttribute(Order:=9)> Friend ShippingMethodCode As String
    <DataMemberAttribute(Order:=10)> Friend ShipToCity As String
    <DataMemberAttribute(Order:=11)> Friend ShipToCountry As String
    <DataMemberAttribute(Order:=12)> Friend ShipToLine As String
    <DataMemberAttribute(Order:=13)> Friend ShipToPostalCode As String
    <DataMemberAttribute(Order:=14)> Friend DiscountAmount As Decimal
    <DataMemberAttribute(Order:=15)> Friend FreightAmount As Decimal
    <DataMemberAttribute(Order:=16)> Friend TotalTax As Decimal
    <DataMemberAttribute(Order:=17)> Friend MerchantTaxID As String
    <DataMemberAttribute(Order:=18)> Friend RetailChannelType As Integer
    <DataMemberAttribute(Order:=19)> Friend TerminalID As String
    <DataMemberAttribute(Order:=20)> Friend CouponNumber As String
    <DataMemberAttribute(Order:=21)> Friend CouponCodeID As String
    <DataMemberAttribute(Order:=22)> Friend SalesClerkID As String
    <DataMemberAttribute(Order:=23)> Friend PaymentOrderID As Long
End Class


<Serializable>
<DataContractAttribute()>
Public Class SalesAnalyticsOdgovor
    <DataMemberAttribute(Order:=1)> Friend Status As Integer
End Class


#End Region

#Region "Refund request"

''' <summary>
''' Same method-plus-payload shape as the other requests; its payload carries only the Long
''' PaymentOrderID.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class RefundPayment
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As RefundPayload
End Class

<Serializable>
<DataContractAttribute()>
Public Class RefundPayload
    <DataMemberAttribute(Order:=1)> Friend PaymentOrderID As Long
End Class

<Serializable>
<DataContractAttribute()>
Public Class RefundOdgovor
    <DataMemberAttribute(Order:=1)> Friend Status As Integer
    <DataMemberAttribute(Order:=2)> Friend Message As String
End Class
#End Region

#Region "Request QR Payment"
<Serializable>
<DataContractAttribute()>
Public Class RequestQRPayment
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As RequestQRPayload
End Class

<Serializable>
<DataContractAttribute()>
Public Class RequestQRPayload
    ''' <summary>
    ''' Decimal keeps Amount in exact decimal digits through serialization. HWPOS is written as true
    ''' or false and is false unless set.
    ''' </summary>
    <DataMemberAttribute(Order:=1)> Friend Amount As Decimal
    <DataMemberAttribute(Order:=2)> Friend Message As String
    <DataMemberAttribute(Order:=3)> Friend HWPOS As Boolean
End Class

<Serializable>
<DataContractAttribute()>
Public Class RequestQRPaymentOdgovor
    <DataMemberAttribute(Order:=1)> Friend Status As Integer
    <DataMemberAttribute(Order:=2)> Friend Message As String
End Class
#End Region

#Region "Get QR Payment"
<Serializable>
<DataContractAttribute()>
Public Class GetQRPayment
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend Property payload As GetQRPayload
End Class

<Serializable>
<DataContractAttribute()>
Public Class GetQRPayload
    <DataMemberAttribute(Order:=1)> Friend QrcodeID As String
End Class

''' <summary>
''' The serializer reaches _paymentOrder only through PaymentOrder, the one member here backed by a
''' private field. This class is also the element type of GetPaymentRequestOdgovor.List, so a change
''' to it affects both shapes.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class GetQRPaymentOdgovor
    Private _paymentOrder As GetQRPaymentSubOdgovor

    <DataMemberAttribute(Order:=1)> Friend ID As Long
    <DataMemberAttribute(Order:=2)> Friend AccountNumber As String
    <DataMemberAttribute(Order:=3)> Friend Message As String
    <DataMemberAttribute(Order:=4)> Friend Amount As Decimal
    <DataMemberAttribute(Order:=5)> Friend Status As Integer
    ''' <summary>
    ''' Because this member is named DateTime, an unqualified DateTime inside this class refers to
    ''' this Long rather than to the System.DateTime type.
    ''' </summary>
    <DataMemberAttribute(Order:=6)> Friend DateTime As Long
    <DataMemberAttribute(Order:=7)> Friend QRCodeID As String
    <DataMemberAttribute(Order:=8)> Friend Property PaymentOrder As GetQRPaymentSubOdgovor
        Get
            Return _paymentOrder
        End Get
        Set(ByVal value As GetQRPaymentSubOdgovor)
            _paymentOrder = value
        End Set
    End Property

End Class


''' <summary>
''' Nested under PaymentOrder; its ID and Status are separate values from the ID and Status of the
''' enclosing GetQRPaymentOdgovor.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class GetQRPaymentSubOdgovor
    <DataMemberAttribute(Order:=1)> Friend ID As Long
    <DataMemberAttribute(Order:=2)> Friend Status As Integer
    <DataMemberAttribute(Order:=3)> Friend Refunded As Boolean
End Class
#End Region

#Region "Change PIN"

<Serializable>
<DataContractAttribute()>
Public Class ChangePIN
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend Property payload As ChangePINPayload
End Class
''' <summary>
''' Order writes UserName, then OldPIN, then NewPIN, whatever the order in which the backing fields
''' are declared.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class ChangePINPayload
    Private _oldpin As String
    Private _newPin As String
    Private _username As String

    <DataMemberAttribute(Order:=1)> Friend Property UserName As String
        Get
            Return _username
        End Get
        Set(ByVal value As String)
            _username = value
        End Set
    End Property

    <DataMemberAttribute(Order:=2)> Friend Property OldPIN As String
        Get
            Return _oldpin
        End Get
        Set(ByVal value As String)
            _oldpin = value
        End Set
    End Property

    <DataMemberAttribute(Order:=3)> Friend Property NewPIN As String
        Get
            Return _newPin
        End Get
        Set(ByVal value As String)
            _newPin = value
        End Set
    End Property
End Class


#End Region

#Region "Cancel payment request"

<Serializable>
<DataContractAttribute()>
Public Class CancelPaymentRequest
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend Property payload As CancelPaymentPayload

End Class

<Serializable>
<DataContractAttribute()>
Public Class CancelPaymentPayload
    ''' <summary>
    ''' RequestID is an Integer, unlike the Long IDs in the other payloads, so it cannot hold a
    ''' value above 2147483647.
    ''' </summary>
    <DataMemberAttribute(Order:=1)> Friend RequestID As Integer
    <DataMemberAttribute(Order:=2)> Friend Message As String

End Class


<Serializable>
<DataContractAttribute()>
Public Class CancelPaymentOdgovor
    <DataMemberAttribute(Order:=1)> Friend Status As Integer
End Class
#End Region

#Region "Get POS QR"
<Serializable>
<DataContractAttribute()>
Public Class GetPOSQR
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As GetPOSQRPayload

    ''' <summary>
    ''' Has no members and no data contract attributes; an instance serializes as an empty object,
    ''' while a payload left as Nothing is written as null.
    ''' </summary>
    Public Class GetPOSQRPayload

    End Class
End Class

<Serializable>
<DataContractAttribute()>
Public Class GetPOSQROdgovor
    <DataMemberAttribute(Order:=1)> Friend QR As String
End Class

#End Region

#Region "Get PaymentRequest"

<Serializable>
<DataContractAttribute()>
Public Class GetPaymentRequests
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As GetPaymentRequestsPayload

End Class
<Serializable>
<DataContractAttribute()>
Public Class GetPaymentRequestsPayload
    ''' <summary>
    ''' The extra wrapper nests the filter values one level deeper, under payload then filter.
    ''' </summary>
    <DataMemberAttribute(Order:=1)> Friend filter As GPRPayloadFilter
End Class

''' <summary>
''' Type and Status are Short, StartDate and EndDate are Long; all four are always emitted, so any
''' filter value left unset is sent as 0.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class GPRPayloadFilter
    <DataMemberAttribute(Order:=1)> Friend Type As Short
    <DataMemberAttribute(Order:=2)> Friend StartDate As Long
    <DataMemberAttribute(Order:=3)> Friend EndDate As Long
    <DataMemberAttribute(Order:=4)> Friend Status As Short
End Class

<Serializable>
<DataContractAttribute()>
Public Class GetPaymentRequestOdgovor
    ''' <summary>
    ''' TotalItems and PageSize are Short, so they hold at most 32767; List reuses
    ''' GetQRPaymentOdgovor, the type used for a single lookup.
    ''' </summary>
    <DataMemberAttribute(Order:=1)> Friend TotalItems As Short
    <DataMemberAttribute(Order:=2)> Friend PageSize As Short
    <DataMemberAttribute(Order:=3)> Friend List As GetQRPaymentOdgovor()

End Class
#End Region

#Region "Get Transaction requests"
<Serializable>
<DataContractAttribute()>
Public Class GetTransactionRequests
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As GetTransationPayload

    ''' <summary>
    ''' Empty like GetPOSQRPayload: an instance becomes an empty object and Nothing becomes null.
    ''' </summary>
    Public Class GetTransationPayload

    End Class
End Class

<Serializable>
<DataContractAttribute()>
Public Class GetTransactionOdgovor
    <DataMemberAttribute(Order:=1)> Friend TotalItems As Short
    <DataMemberAttribute(Order:=2)> Friend PageSize As Short
    <DataMemberAttribute(Order:=3)> Friend List As GetTransationLista()
End Class


''' <summary>
''' One element of GetTransactionOdgovor.List; every member is a plain field written in Order.
''' </summary>
<Serializable>
<DataContractAttribute()>
Public Class GetTransationLista
    <DataMemberAttribute(Order:=1)> Friend ID As Long
    <DataMemberAttribute(Order:=2)> Friend PaymentOrderID As Long
    <DataMemberAttribute(Order:=3)> Friend ProfileID As Long
    <DataMemberAttribute(Order:=4)> Friend AccountNumber As String
    <DataMemberAttribute(Order:=5)> Friend Email As String
    <DataMemberAttribute(Order:=6)> Friend DateTime As Long
End Class
#End Region

#Region "Has device registration"
<Serializable>
<DataContractAttribute()>
Public Class HasDeviceRegistration
    <DataMemberAttribute(Order:=1)> Friend method As String
    <DataMemberAttribute(Order:=2)> Friend payload As HasDeviceRegPayload

    ''' <summary>
    ''' Empty like the other member-less payloads, so the request carries method and an empty or
    ''' null payload.
    ''' </summary>
    Public Class HasDeviceRegPayload

    End Class
End Class


<Serializable>
<DataContractAttribute()>
Public Class HasDeviceRegistrationOdgovor
    <DataMemberAttribute(Order:=1)> Friend Result As Boolean
    <DataMemberAttribute(Order:=2)> Friend TS As Long
End Class
#End Region

''' <summary>
''' Reads a delimited text file line by line. EncodingToUse and FieldSeperator should be set first,
''' then Filename, which opens the file at once; each LoadNextLine call replaces the current line's
''' fields, which GetField then reads by 1-based number.
''' </summary>
Class clsCSVParse

    ''' <summary>
    ''' SR reads through TS; both stay open until Filename is assigned again, because only
    ''' AccessTargetFile closes them.
    ''' </summary>
    Private TS As FileStream
    Private SR As StreamReader

    Private mvarFileName As String


    Dim mvarFieldCount As Short

    Dim mvarStatus As Boolean

    Dim strRecord As String
    ''' <summary>
    ''' Holds the untrimmed pieces of the last line read; trimming happens only in GetField.
    ''' </summary>
    Dim Fields() As String
    Dim strErrMsg As String
    Dim mvarFieldSeperator As String
    Dim mvarEncoding As System.Text.Encoding

    Function GetErrorMessage() As String

        GetErrorMessage = strErrMsg

    End Function

    ''' <summary>
    ''' Value is trimmed on assignment, so a separator made only of spaces becomes an empty string,
    ''' and Split then returns the whole line as one field.
    ''' </summary>
    Property FieldSeperator() As String
        Get
            FieldSeperator = mvarFieldSeperator
        End Get
        Set(ByVal Value As String)
            mvarFieldSeperator = Trim(Value)
        End Set
    End Property


    ''' <summary>
    ''' The Filename setter overwrites this with the result of opening the file; since it is also
    ''' publicly settable, it reflects the last open only until someone assigns it.
    ''' </summary>
    Property Status() As Boolean
        Get
            Status = mvarStatus
        End Get
        Set(ByVal Value As Boolean)
            mvarStatus = Value
        End Set
    End Property

    ReadOnly Property FieldCount() As Short
        Get
            FieldCount = mvarFieldCount
        End Get
    End Property

    ''' <summary>
    ''' Assigning opens the file immediately, so the encoding must already be set; changing
    ''' EncodingToUse afterwards does not affect the reader already created.
    ''' </summary>
    Property Filename() As String
        Get
            Filename = mvarFileName
        End Get
        Set(ByVal Value As String)
            mvarFileName = Value

            mvarStatus = AccessTargetFile()

        End Set
    End Property

    Property EncodingToUse As System.Text.Encoding
        Get
            EncodingToUse = mvarEncoding
        End Get
        Set(ByVal value As System.Text.Encoding)
            mvarEncoding = value
        End Set
    End Property

    ''' <summary>
    ''' Returns False at end of file or when reading throws, for example when no file has been
    ''' opened and SR is Nothing; in the throwing case Fields and FieldCount keep their previous
    ''' values.
    ''' </summary>
    Function LoadNextLine() As Boolean

        LoadNextLine = True
        Try
            strRecord = SR.ReadLine()

            ReDim Fields(0)

            ' With separator ";" the line "a; b ;c" gives Fields = {"a", " b ", "c"} and
            ' FieldCount 3. At end of file strRecord is Nothing, which Split treats as empty,
            ' giving one empty field and FieldCount 1.
            Fields = Split(strRecord, FieldSeperator)

            mvarFieldCount = UBound(Fields) + 1

            LoadNextLine = True

            ' The end-of-file check comes after the split, so the field data has already been
            ' reset to that single empty field before False is returned.
            If IsNothing(strRecord) = True Then

                LoadNextLine = False
            End If
        Catch
            LoadNextLine = False

        End Try

    End Function

    ''' <summary>
    ''' FieldNum is 1-based; zero, negatives and numbers above FieldCount return an empty string.
    ''' For the example line, GetField(2) returns "b" and GetField(4) returns "".
    ''' </summary>
    Function GetField(ByVal FieldNum As Integer) As String
        GetField = ""
        If FieldNum < 1 Or FieldNum > FieldCount Then

            GetField = ""
        Else
            GetField = Trim(Fields(FieldNum - 1))
        End If

    End Function

    ''' <summary>
    ''' Closes any reader and stream left from a previous file, ignoring errors, then opens the new
    ''' file read-only while letting other processes keep it open for reading and writing.
    ''' </summary>
    Private Function AccessTargetFile() As Boolean

        Try
            If Not SR Is Nothing Then SR.Close()
            If Not TS Is Nothing Then TS.Close()
        Catch ex As Exception

        End Try

        Try
            ' These Status assignments are provisional; the Filename setter then stores this
            ' function's return value in mvarStatus, so a failed open still ends with Status
            ' False.
            Status = True
            strErrMsg = ""
            TS = New FileStream(mvarFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            ' This StreamReader constructor also checks the start of the file for a byte order
            ' mark, which takes precedence over mvarEncoding.
            SR = New StreamReader(TS, mvarEncoding)

            AccessTargetFile = True
            Status = True
        Catch Ex As Exception

            ' Err is filled from the caught exception, so the message combines its number and
            ' description with the method name.
            strErrMsg = Err.Number & " " & Err.Description & " in AccessTargetFile."
            AccessTargetFile = False

        End Try

    End Function
    ''' <summary>
    ''' Defaults are: not yet opened, a semicolon separator (set through the trimming property), an
    ''' empty file name, and UTF-16 little-endian text through Encoding.Unicode.
    ''' </summary>
    Sub New()
        Status = False
        FieldSeperator = ";"
        mvarFileName = ""
        mvarEncoding = System.Text.Encoding.Unicode

    End Sub

End Class
