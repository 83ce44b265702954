Imports System.ServiceModel

Namespace CloudRMServisi5
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMServisi5Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi5.ICloudRMServisi5)
        Implements LineWin.CloudRMServisi5.ICloudRMServisi5
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function Skladista_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Skladista_UF
            Return MyBase.Channel.Skladista_UF(FirmaID)
        End Function
        
        Public Function Kupci_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Kupci_UF
            Return MyBase.Channel.Kupci_UF(FirmaID)
        End Function
        
        Public Function MojaFirma_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.MojaFirma_UF
            Return MyBase.Channel.MojaFirma_UF(FirmaID)
        End Function
        
        Public Function Users_OJ_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Users_OJ_UF
            Return MyBase.Channel.Users_OJ_UF(FirmaID)
        End Function
        
        Public Function Tarife_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Tarife_UF
            Return MyBase.Channel.Tarife_UF(FirmaID)
        End Function
        
        Public Function NaciniPlacanja_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.NaciniPlacanja_UF
            Return MyBase.Channel.NaciniPlacanja_UF(FirmaID)
        End Function
        
        Public Function Artikli_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Artikli_UF
            Return MyBase.Channel.Artikli_UF(FirmaID)
        End Function
        
        Public Function ArtikliGrupe_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.ArtikliGrupe_UF
            Return MyBase.Channel.ArtikliGrupe_UF(FirmaID)
        End Function
        
        Public Function ArtikliBarkodovi_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.ArtikliBarkodovi_UF
            Return MyBase.Channel.ArtikliBarkodovi_UF(FirmaID)
        End Function
        
        Public Function CijeneStanja_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.CijeneStanja_UF
            Return MyBase.Channel.CijeneStanja_UF(FirmaID)
        End Function
        
        Public Function PolitikeKupaca_UF(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.PolitikeKupaca_UF
            Return MyBase.Channel.PolitikeKupaca_UF(FirmaID)
        End Function
        
        Public Function IstorijaProdaje_UF(ByVal FirmaID As String, ByVal datumOd As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.IstorijaProdaje_UF
            Return MyBase.Channel.IstorijaProdaje_UF(FirmaID, datumOd)
        End Function
        
        Public Function IstorijaProdaje_UF2(ByVal FirmaID As String, ByVal datumOd As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.IstorijaProdaje_UF2
            Return MyBase.Channel.IstorijaProdaje_UF2(FirmaID, datumOd)
        End Function
        
        Public Function OtvoreneStavke_UF(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.OtvoreneStavke_UF
            Return MyBase.Channel.OtvoreneStavke_UF(FirmaID, naDan)
        End Function
        
        Public Function Kupci_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Kupci_UF_Svi
            Return MyBase.Channel.Kupci_UF_Svi(FirmaID)
        End Function
        
        Public Function Artikli_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Artikli_UF_Svi
            Return MyBase.Channel.Artikli_UF_Svi(FirmaID)
        End Function
        
        Public Function Skladista_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Skladista_UF_Svi
            Return MyBase.Channel.Skladista_UF_Svi(FirmaID)
        End Function
        
        Public Function Users_OJ_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Users_OJ_UF_Svi
            Return MyBase.Channel.Users_OJ_UF_Svi(FirmaID)
        End Function
        
        Public Function Tarife_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Tarife_UF_Svi
            Return MyBase.Channel.Tarife_UF_Svi(FirmaID)
        End Function
        
        Public Function ArtikliGrupe_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.ArtikliGrupe_UF_Svi
            Return MyBase.Channel.ArtikliGrupe_UF_Svi(FirmaID)
        End Function
        
        Public Function Artikli_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Artikli_UF_Elsavan
            Return MyBase.Channel.Artikli_UF_Elsavan(FirmaID)
        End Function
        
        Public Function Barkodovi_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Barkodovi_UF_Elsavan
            Return MyBase.Channel.Barkodovi_UF_Elsavan(FirmaID)
        End Function
        
        Public Function Grupe_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Grupe_UF_Elsavan
            Return MyBase.Channel.Grupe_UF_Elsavan(FirmaID)
        End Function
        
        Public Function Kupci_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Kupci_UF_Elsavan
            Return MyBase.Channel.Kupci_UF_Elsavan(FirmaID)
        End Function
        
        Public Function Primaoci_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Primaoci_UF_Elsavan
            Return MyBase.Channel.Primaoci_UF_Elsavan(FirmaID)
        End Function
        
        Public Function Vozaci_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Vozaci_UF_Elsavan
            Return MyBase.Channel.Vozaci_UF_Elsavan(FirmaID)
        End Function
        
        Public Function CijeneStanja_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.CijeneStanja_UF_Elsavan
            Return MyBase.Channel.CijeneStanja_UF_Elsavan(FirmaID)
        End Function
        
        Public Function ObrJed_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.ObrJed_UF_Elsavan
            Return MyBase.Channel.ObrJed_UF_Elsavan(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Faktura_UF_Elsavan(ByVal request As LineWin.CloudRMServisi5.Faktura_UF_ElsavanRequest) As LineWin.CloudRMServisi5.Faktura_UF_ElsavanResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Faktura_UF_Elsavan
            Return MyBase.Channel.Faktura_UF_Elsavan(request)
        End Function
        
        Public Function Faktura_UF_Elsavan(ByVal FirmaID As String, ByVal data() As Byte, ByRef sMsg As String) As Boolean
            Dim inValue As LineWin.CloudRMServisi5.Faktura_UF_ElsavanRequest = New LineWin.CloudRMServisi5.Faktura_UF_ElsavanRequest()
            inValue.FirmaID = FirmaID
            inValue.data = data
            inValue.sMsg = sMsg
            Dim retVal As LineWin.CloudRMServisi5.Faktura_UF_ElsavanResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Faktura_UF_Elsavan(inValue)
            sMsg = retVal.sMsg
            Return retVal.Faktura_UF_ElsavanResult
        End Function
        
        Public Function DnevniPromet_Elsavan(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.DnevniPromet_Elsavan
            Return MyBase.Channel.DnevniPromet_Elsavan(FirmaID, naDan)
        End Function
        
        Public Function DnevnuUlazi_Elsavan(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.DnevnuUlazi_Elsavan
            Return MyBase.Channel.DnevnuUlazi_Elsavan(FirmaID, naDan)
        End Function
        
        Public Function DnevnoFinancijsko_Elsavan(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.DnevnoFinancijsko_Elsavan
            Return MyBase.Channel.DnevnoFinancijsko_Elsavan(FirmaID, naDan)
        End Function
        
        Public Function PolitikeKupaca_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.PolitikeKupaca_UF_Elsavan
            Return MyBase.Channel.PolitikeKupaca_UF_Elsavan(FirmaID)
        End Function
        
        Public Function Pauk_Artikli(ByVal FirmaID As String, ByVal SkladisteID As Integer, ByVal NaDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Pauk_Artikli
            Return MyBase.Channel.Pauk_Artikli(FirmaID, SkladisteID, NaDan)
        End Function
        
        Public Function Pauk_Artikli_Sif(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Pauk_Artikli_Sif
            Return MyBase.Channel.Pauk_Artikli_Sif(FirmaID)
        End Function
        
        Public Function Pauk_Partneri(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Pauk_Partneri
            Return MyBase.Channel.Pauk_Partneri(FirmaID)
        End Function
        
        Public Function Pauk_Normativi(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Pauk_Normativi
            Return MyBase.Channel.Pauk_Normativi(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Customers(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_CustomersRequest) As LineWin.CloudRMServisi5.Export_Symerex_CustomersResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Customers
            Return MyBase.Channel.Export_Symerex_Customers(request)
        End Function
        
        Public Function Export_Symerex_Customers(ByVal FirmaID As String, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_CustomersRequest = New LineWin.CloudRMServisi5.Export_Symerex_CustomersRequest()
            inValue.FirmaID = FirmaID
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_CustomersResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Customers(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_CustomersResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Delivery_Places(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_Delivery_PlacesRequest) As LineWin.CloudRMServisi5.Export_Symerex_Delivery_PlacesResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Delivery_Places
            Return MyBase.Channel.Export_Symerex_Delivery_Places(request)
        End Function
        
        Public Function Export_Symerex_Delivery_Places(ByVal FirmaID As String, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_Delivery_PlacesRequest = New LineWin.CloudRMServisi5.Export_Symerex_Delivery_PlacesRequest()
            inValue.FirmaID = FirmaID
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_Delivery_PlacesResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Delivery_Places(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_Delivery_PlacesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Distributor_Warehouses(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_Distributor_WarehousesRequest) As LineWin.CloudRMServisi5.Export_Symerex_Distributor_WarehousesResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Distributor_Warehouses
            Return MyBase.Channel.Export_Symerex_Distributor_Warehouses(request)
        End Function
        
        Public Function Export_Symerex_Distributor_Warehouses(ByVal FirmaID As String, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_Distributor_WarehousesRequest = New LineWin.CloudRMServisi5.Export_Symerex_Distributor_WarehousesRequest()
            inValue.FirmaID = FirmaID
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_Distributor_WarehousesResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Distributor_Warehouses(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_Distributor_WarehousesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Materials(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_MaterialsRequest) As LineWin.CloudRMServisi5.Export_Symerex_MaterialsResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Materials
            Return MyBase.Channel.Export_Symerex_Materials(request)
        End Function
        
        Public Function Export_Symerex_Materials(ByVal FirmaID As String, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_MaterialsRequest = New LineWin.CloudRMServisi5.Export_Symerex_MaterialsRequest()
            inValue.FirmaID = FirmaID
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_MaterialsResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Materials(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_MaterialsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Stock(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_StockRequest) As LineWin.CloudRMServisi5.Export_Symerex_StockResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Stock
            Return MyBase.Channel.Export_Symerex_Stock(request)
        End Function
        
        Public Function Export_Symerex_Stock(ByVal FirmaID As String, ByVal Datum As Date, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_StockRequest = New LineWin.CloudRMServisi5.Export_Symerex_StockRequest()
            inValue.FirmaID = FirmaID
            inValue.Datum = Datum
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_StockResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Stock(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_StockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Turnover(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_TurnoverRequest) As LineWin.CloudRMServisi5.Export_Symerex_TurnoverResponse Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Turnover
            Return MyBase.Channel.Export_Symerex_Turnover(request)
        End Function
        
        Public Function Export_Symerex_Turnover(ByVal FirmaID As String, ByVal Datum As Date, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_TurnoverRequest = New LineWin.CloudRMServisi5.Export_Symerex_TurnoverRequest()
            inValue.FirmaID = FirmaID
            inValue.Datum = Datum
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_TurnoverResponse = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Turnover(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_TurnoverResult
        End Function
        
        Public Function Symerex_Uskladjivanje_Rokova(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NoviRok As String) As String Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Symerex_Uskladjivanje_Rokova
            Return MyBase.Channel.Symerex_Uskladjivanje_Rokova(FirmaID, ZagID, NoviRok)
        End Function
        
        Public Function Export_BrineDor_FS(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_FS
            Return MyBase.Channel.Export_BrineDor_FS(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
        
        Public Function Export_BrineDor_ERP(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_ERP
            Return MyBase.Channel.Export_BrineDor_ERP(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
        
        Public Function Export_Symerex_FTP(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizDatoteka As String) As String Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_FTP
            Return MyBase.Channel.Export_Symerex_FTP(FirmaID, Datum, NizDatoteka)
        End Function
        
        Public Function Export_BrineDor_Plant_Customer(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByVal isExtended As Boolean, ByVal isAll As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_Plant_Customer
            Return MyBase.Channel.Export_BrineDor_Plant_Customer(FirmaID, OdDatuma, DoDatuma, FEC, isExtended, isAll, sMessage)
        End Function
        
        Public Function Export_BrineDor_Plant_Customer_Location(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_Plant_Customer_Location
            Return MyBase.Channel.Export_BrineDor_Plant_Customer_Location(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Export_Symerex_Turnover2(ByVal request As LineWin.CloudRMServisi5.Export_Symerex_Turnover2Request) As LineWin.CloudRMServisi5.Export_Symerex_Turnover2Response Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_Symerex_Turnover2
            Return MyBase.Channel.Export_Symerex_Turnover2(request)
        End Function
        
        Public Function Export_Symerex_Turnover2(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef FileName As String, ByVal isNew As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi5.Export_Symerex_Turnover2Request = New LineWin.CloudRMServisi5.Export_Symerex_Turnover2Request()
            inValue.FirmaID = FirmaID
            inValue.OdDatum = OdDatum
            inValue.DoDatum = DoDatum
            inValue.FileName = FileName
            inValue.isNew = isNew
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi5.Export_Symerex_Turnover2Response = CType(Me,LineWin.CloudRMServisi5.ICloudRMServisi5).Export_Symerex_Turnover2(inValue)
            FileName = retVal.FileName
            sMessage = retVal.sMessage
            Return retVal.Export_Symerex_Turnover2Result
        End Function
        
        Public Function Export_PeldaNia_Postings(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal CompanyCode As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_PeldaNia_Postings
            Return MyBase.Channel.Export_PeldaNia_Postings(FirmaID, OdDatuma, DoDatuma, CompanyCode, sMessage)
        End Function
        
        Public Function RN_ProvjeraDostupnostiMaterijala(ByVal FirmaID As String, ByVal SklID As Short, ByVal nizIDjeva As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.RN_ProvjeraDostupnostiMaterijala
            Return MyBase.Channel.RN_ProvjeraDostupnostiMaterijala(FirmaID, SklID, nizIDjeva)
        End Function
        
        Public Function RN_ProvjeraMaterijalaPoDokumentu(ByVal FirmaID As String, ByVal SklID As Short, ByVal nizIDjeva As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.RN_ProvjeraMaterijalaPoDokumentu
            Return MyBase.Channel.RN_ProvjeraMaterijalaPoDokumentu(FirmaID, SklID, nizIDjeva)
        End Function
        
        Public Function Export_BrineDor_ERP_Product_Data(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_ERP_Product_Data
            Return MyBase.Channel.Export_BrineDor_ERP_Product_Data(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
        
        Public Function Export_BrineDor_ERP_Stock_Data(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_ERP_Stock_Data
            Return MyBase.Channel.Export_BrineDor_ERP_Stock_Data(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
        
        Public Function Export_BrineDor_ERP_Sales_Order_Data(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_ERP_Sales_Order_Data
            Return MyBase.Channel.Export_BrineDor_ERP_Sales_Order_Data(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
        
        Public Function Export_BrineDor_FIN_Related(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi5.ICloudRMServisi5.Export_BrineDor_FIN_Related
            Return MyBase.Channel.Export_BrineDor_FIN_Related(FirmaID, OdDatuma, DoDatuma, FEC, sMessage)
        End Function
    End Class
End Namespace

Namespace CloudRMServisi6
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ICloudRMServisi6.RMZaglavlja", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BL"),  _
     System.SerializableAttribute()>  _
    Public Class ICloudRMServisi6RMZaglavlja
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private datumField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private datumzavrsetkaField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private skladisteField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private skladistegotovihField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private obrjedField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private zakupcaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private vezniField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oznakaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private napomenaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private sifraproizvodaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private kolicinaField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private vpcField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private svestavkeField() As LineWin.CloudRMServisi6.ICloudRMServisi6RMStavke
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property datum() As Integer
            Get
                Return Me.datumField
            End Get
            Set
                If (Me.datumField.Equals(value) <> true) Then
                    Me.datumField = value
                    Me.RaisePropertyChanged("datum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property datumzavrsetka() As Integer
            Get
                Return Me.datumzavrsetkaField
            End Get
            Set
                If (Me.datumzavrsetkaField.Equals(value) <> true) Then
                    Me.datumzavrsetkaField = value
                    Me.RaisePropertyChanged("datumzavrsetka")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property skladiste() As Integer
            Get
                Return Me.skladisteField
            End Get
            Set
                If (Me.skladisteField.Equals(value) <> true) Then
                    Me.skladisteField = value
                    Me.RaisePropertyChanged("skladiste")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property skladistegotovih() As Integer
            Get
                Return Me.skladistegotovihField
            End Get
            Set
                If (Me.skladistegotovihField.Equals(value) <> true) Then
                    Me.skladistegotovihField = value
                    Me.RaisePropertyChanged("skladistegotovih")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property obrjed() As String
            Get
                Return Me.obrjedField
            End Get
            Set
                If (Object.ReferenceEquals(Me.obrjedField, value) <> true) Then
                    Me.obrjedField = value
                    Me.RaisePropertyChanged("obrjed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property zakupca() As String
            Get
                Return Me.zakupcaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.zakupcaField, value) <> true) Then
                    Me.zakupcaField = value
                    Me.RaisePropertyChanged("zakupca")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property vezni() As String
            Get
                Return Me.vezniField
            End Get
            Set
                If (Object.ReferenceEquals(Me.vezniField, value) <> true) Then
                    Me.vezniField = value
                    Me.RaisePropertyChanged("vezni")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property oznaka() As String
            Get
                Return Me.oznakaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.oznakaField, value) <> true) Then
                    Me.oznakaField = value
                    Me.RaisePropertyChanged("oznaka")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property napomena() As String
            Get
                Return Me.napomenaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.napomenaField, value) <> true) Then
                    Me.napomenaField = value
                    Me.RaisePropertyChanged("napomena")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property sifraproizvoda() As String
            Get
                Return Me.sifraproizvodaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.sifraproizvodaField, value) <> true) Then
                    Me.sifraproizvodaField = value
                    Me.RaisePropertyChanged("sifraproizvoda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property kolicina() As Decimal
            Get
                Return Me.kolicinaField
            End Get
            Set
                If (Me.kolicinaField.Equals(value) <> true) Then
                    Me.kolicinaField = value
                    Me.RaisePropertyChanged("kolicina")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property vpc() As Decimal
            Get
                Return Me.vpcField
            End Get
            Set
                If (Me.vpcField.Equals(value) <> true) Then
                    Me.vpcField = value
                    Me.RaisePropertyChanged("vpc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property svestavke() As LineWin.CloudRMServisi6.ICloudRMServisi6RMStavke()
            Get
                Return Me.svestavkeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.svestavkeField, value) <> true) Then
                    Me.svestavkeField = value
                    Me.RaisePropertyChanged("svestavke")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ICloudRMServisi6.RMStavke", [Namespace]:="http://schemas.datacontract.org/2004/07/lorneTra.Cloud.BL"),  _
     System.SerializableAttribute()>  _
    Public Class ICloudRMServisi6RMStavke
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private siframaterijalaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private zaproizvodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private kolicinamField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ncField As Decimal
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property siframaterijala() As String
            Get
                Return Me.siframaterijalaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.siframaterijalaField, value) <> true) Then
                    Me.siframaterijalaField = value
                    Me.RaisePropertyChanged("siframaterijala")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property zaproizvod() As String
            Get
                Return Me.zaproizvodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.zaproizvodField, value) <> true) Then
                    Me.zaproizvodField = value
                    Me.RaisePropertyChanged("zaproizvod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property kolicinam() As Decimal
            Get
                Return Me.kolicinamField
            End Get
            Set
                If (Me.kolicinamField.Equals(value) <> true) Then
                    Me.kolicinamField = value
                    Me.RaisePropertyChanged("kolicinam")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property nc() As Decimal
            Get
                Return Me.ncField
            End Get
            Set
                If (Me.ncField.Equals(value) <> true) Then
                    Me.ncField = value
                    Me.RaisePropertyChanged("nc")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
