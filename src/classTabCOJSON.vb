' Declares the JSON contracts exchanged with the TabCO partner service. DataMember names fix the
' JSON keys and Order fixes their output order. DataContractJsonSerializer includes the Friend
' members because they carry DataMember.
Imports System.Runtime.Serialization

Public Class classTabCOJSON

    Public Sub New()
    End Sub

End Class

''' <summary>
''' Request body of LoginF, built by GenerisiLogin. The keys go out as username, password,
''' partnerId, in that order.
''' </summary>
<Serializable>
<DataContract>
Public Class LoginTabCO

    <DataMember(Name:="username", Order:=1)>
    Friend Property username As String

    <DataMember(Name:="password", Order:=2)>
    Friend Property password As String


    <DataMember(Name:="partnerId", Order:=3)>
    Friend Property partnerId As String

End Class

''' <summary>
''' Login reply envelope. LoginF stores payload.token only when success is True.
''' </summary>
<Serializable>
<DataContract>
Public Class LoginTabCoOdgovor

    <DataMember(Name:="success", Order:=1)>
    Public Property success As Boolean

    <DataMember(Name:="errorCode", Order:=2)>
    Public Property errorCode As String

    <DataMember(Name:="errorMessage", Order:=3)>
    Public Property errorMessage As String

    <DataMember(Name:="payload", Order:=4)>
    Public Property payload As LoginTabCoToken

End Class

''' <summary>
''' LoginF reads only token from this.
''' </summary>
<Serializable>
<DataContract>
Public Class LoginTabCoToken

    <DataMember(Name:="token", Order:=1)>
    Friend Property token As String

    <DataMember(Name:="expires", Order:=2)>
    Friend Property expires As String

End Class

''' <summary>
''' ConfirmPurchase sends a List of these, which serialises as a JSON array of objects with sku,
''' price and quantity.
''' </summary>
<Serializable>
<DataContract>
Public Class ReqDiscount_PurchaseTabCo
    <DataMember(Name:="sku", Order:=1)>
    Friend Property sku As String

    <DataMember(Name:="price", Order:=2)>
    Friend Property price As Decimal

    <DataMember(Name:="quantity", Order:=3)>
    Friend Property quantity As Decimal

End Class
