' Defines the data shapes exchanged with a remote API: one request that carries an amount, and
' three response envelopes. The envelopes have identical members except for the payload type. Each
' envelope reports success, counts, errorCode and errorMessage alongside a typed payload. The
' DataContract and DataMember attributes drive the serializer, so only marked properties are
' serialized, under the Name given and in ascending Order.
Imports System.Runtime.Serialization

<Serializable()>
<DataContract()>
Public Class RespDiscount_PurchaseTabCo

    ''' <summary>
    ''' Name fixes the key used in the serialized data whatever the property is called, and Order
    ''' fixes its position. Keep both matching in the two sibling envelopes so that all three
    ''' serialize to the same shape.
    ''' </summary>
    <DataMember(Name:="success", Order:=1)>
    Public Property success As Boolean
    <DataMember(Name:="payload", Order:=2)>
    Public Property payload As ResponseDiscountPayload
    <DataMember(Name:="totalEntitiesCount", Order:=3)>
    Public Property totalEntitiesCount As Integer
    <DataMember(Name:="totalFilteredResultsCount", Order:=4)>
    Public Property totalFilteredResultsCount As Integer
    <DataMember(Name:="payloadType", Order:=5)>
    Public Property payloadType As String
    <DataMember(Name:="objectTypeId", Order:=6)>
    Public Property objectTypeId As Integer
    <DataMember(Name:="objectData", Order:=7)>
    Public Property objectData As String
    <DataMember(Name:="subscriptionData", Order:=8)>
    Public Property subscriptionData As String
    <DataMember(Name:="priceRange", Order:=9)>
    Public Property priceRange As String
    <DataMember(Name:="errorCode", Order:=10)>
    Public Property errorCode As Integer
    <DataMember(Name:="errorMessage", Order:=11)>
    Public Property errorMessage As String

End Class


''' <summary>
''' With no DataMember members this payload holds no data. Any fields that arrive inside payload are
''' dropped during deserialization, so only the envelope's own members carry information for this
''' response.
''' </summary>
<Serializable()>
<DataContract()>
Public Class ResponseDiscountPayload

End Class


<Serializable()>
<DataContract()>
Public Class ReqUseDiscountTabCO
    ''' <summary>
    ''' Decimal keeps a money amount exact, without the binary rounding that Double would bring.
    ''' </summary>
    <DataMember(Name:="amount", Order:=1)>
    Public Property amount As Decimal

End Class


<Serializable()>
<DataContract()>
Public Class RespGetCouponTabCo

    <DataMember(Name:="success", Order:=1)>
    Public Property success As Boolean
    <DataMember(Name:="payload", Order:=2)>
    Public Property payload As GetCouponPayload
    <DataMember(Name:="totalEntitiesCount", Order:=3)>
    Public Property totalEntitiesCount As Integer
    <DataMember(Name:="totalFilteredResultsCount", Order:=4)>
    Public Property totalFilteredResultsCount As Integer
    <DataMember(Name:="payloadType", Order:=5)>
    Public Property payloadType As String
    <DataMember(Name:="objectTypeId", Order:=6)>
    Public Property objectTypeId As Integer
    <DataMember(Name:="objectData", Order:=7)>
    Public Property objectData As String
    <DataMember(Name:="subscriptionData", Order:=8)>
    Public Property subscriptionData As String
    <DataMember(Name:="priceRange", Order:=9)>
    Public Property priceRange As String
    <DataMember(Name:="errorCode", Order:=10)>
    Public Property errorCode As Integer
    <DataMember(Name:="errorMessage", Order:=11)>
    Public Property errorMessage As String

End Class

<Serializable()>
<DataContract()>
Public Class GetCouponPayload
    <DataMember(Name:="discount", Order:=1)>
    Public Property discount As Decimal
    ''' <summary>
    ''' A DataContract serializer does not run constructors, so this list stays Nothing when the key
    ''' is absent. Check it before iterating.
    ''' </summary>
    <DataMember(Name:="validArticles", Order:=2)>
    Public Property validArticles As List(Of String)

End Class

<Serializable()>
<DataContract()>
Public Class RespGetBalanceTabCo

    <DataMember(Name:="success", Order:=1)>
    Public Property success As Boolean
    <DataMember(Name:="payload", Order:=2)>
    Public Property payload As GetBalancePayload
    <DataMember(Name:="totalEntitiesCount", Order:=3)>
    Public Property totalEntitiesCount As Integer
    <DataMember(Name:="totalFilteredResultsCount", Order:=4)>
    Public Property totalFilteredResultsCount As Integer
    <DataMember(Name:="payloadType", Order:=5)>
    Public Property payloadType As String
    <DataMember(Name:="objectTypeId", Order:=6)>
    Public Property objectTypeId As Integer
    <DataMember(Name:="objectData", Order:=7)>
    Public Property objectData As String
    <DataMember(Name:="subscriptionData", Order:=8)>
    Public Property subscriptionData As String
    <DataMember(Name:="priceRange", Order:=9)>
    Public Property priceRange As String
    <DataMember(Name:="errorCode", Order:=10)>
    Public Property errorCode As Integer
    <DataMember(Name:="errorMessage", Order:=11)>
    Public Property errorMessage As String

End Class


<Serializable()>
<DataContract()>
Public Class GetBalancePayload
    ''' <summary>
    ''' Both balances are Decimal, so pointBalance keeps any fractional value exactly as it arrives.
    ''' </summary>
    <DataMember(Name:="cashBalance", Order:=1)>
    Public Property cashBalance As Decimal
    <DataMember(Name:="pointBalance", Order:=2)>
    Public Property pointBalance As Decimal

End Class
