' Declares the client-side WCF service contract through which the program calls remote operations
' grouped under the prefixes DinPlan, Masine, Materijal, Norme, NormeRad, NormeMat, NormeMas and
' Ponude, plus LoadStavkaNorma and DajMiNoviBrojPonude. Every operation here is synchronous and
' blocks until the reply arrives. The first argument of every operation is a Firma or FirmaID
' string. Operations with a ByRef sMessage return a DataSet, a Byte array, a String or an Integer
' and also get sMessage back. The _Snimi operations send isNew with a whole DataSet, and the
' _Brisi operations send only identifiers.
Namespace CloudBuild
    
    ''' <summary>
    ''' ConfigurationName is the key the client configuration uses to find the endpoint for this
    ''' contract, so an endpoint's contract attribute must read exactly CloudBuild.ICloudBuild.
    ''' Moving the interface to another VB namespace does not change that key, but editing this
    ''' string does. No Namespace is set on the contract, so message elements use the same default
    ''' contract namespace that the Action values carry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudBuild.ICloudBuild")>  _
    Public Interface ICloudBuild
        
        ''' <summary>
        ''' The Action and ReplyAction must match what the service dispatches on. The method name
        ''' and parameter names also become element names in the SOAP body, so renaming Firma,
        ''' StavkaID, NormaID or the method breaks the call even if the Action stays. sMessage is
        ''' ByRef, which WCF treats as a ref parameter: the caller's value is sent, and the value in
        ''' the reply replaces it when the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/LoadStavkaNorma", ReplyAction:="http://tempuri.org/ICloudBuild/LoadStavkaNormaResponse")>  _
        Function LoadStavkaNorma(ByVal Firma As String, ByVal StavkaID As Integer, ByVal NormaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' DinPlan_PopulateSC and DinPlan_Print take the same Firma, PonudaID, gK and sMessage
        ''' arguments and both return a DataSet. Only the operation name, and so the Action, differs
        ''' between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/DinPlan_PopulateSC", ReplyAction:="http://tempuri.org/ICloudBuild/DinPlan_PopulateSCResponse")>  _
        Function DinPlan_PopulateSC(ByVal Firma As String, ByVal PonudaID As Integer, ByVal gK As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/DinPlan_Print", ReplyAction:="http://tempuri.org/ICloudBuild/DinPlan_PrintResponse")>  _
        Function DinPlan_Print(ByVal Firma As String, ByVal PonudaID As Integer, ByVal gK As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Masine_PopulateGrid takes no key beyond Firma, so its DataSet is requested for a Firma
        ''' alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Masine_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudBuild/Masine_PopulateGridResponse")>  _
        Function Masine_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The _Brisi operations send only identifiers and return a String. Masine, Materijal and
        ''' Norme use a String ID, whereas Ponude_BrisiZag uses an Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Masine_Brisi", ReplyAction:="http://tempuri.org/ICloudBuild/Masine_BrisiResponse")>  _
        Function Masine_Brisi(ByVal Firma As String, ByVal ID As String) As String
        
        ''' <summary>
        ''' The _Snimi operations send isNew together with a whole DataSet. A DataSet travels as XML
        ''' that includes its schema, so a large set makes a large request, while the reply is a
        ''' single String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Masine_Snimi", ReplyAction:="http://tempuri.org/ICloudBuild/Masine_SnimiResponse")>  _
        Function Masine_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Materijal_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudBuild/Materijal_PopulateGridResponse")>  _
        Function Materijal_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Materijal_PopulateGrid_Byte takes the same inputs as Materijal_PopulateGrid but returns
        ''' a Byte array. The contract does not describe the format of those bytes, so the caller
        ''' must decode them the way the service encodes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Materijal_PopulateGrid_Byte", ReplyAction:="http://tempuri.org/ICloudBuild/Materijal_PopulateGrid_ByteResponse")>  _
        Function Materijal_PopulateGrid_Byte(ByVal Firma As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Materijal_Brisi", ReplyAction:="http://tempuri.org/ICloudBuild/Materijal_BrisiResponse")>  _
        Function Materijal_Brisi(ByVal Firma As String, ByVal ID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Materijal_Snimi", ReplyAction:="http://tempuri.org/ICloudBuild/Materijal_SnimiResponse")>  _
        Function Materijal_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Norme_PopulateGridVrsteRadova is keyed by a String argument named LR1959, while the
        ''' other Norme_PopulateGrid operations take currObjekat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_PopulateGridVrsteRadova", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_PopulateGridVrsteRadovaResponse")>  _
        Function Norme_PopulateGridVrsteRadova(ByVal Firma As String, ByVal LR1959 As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Norme_PopulateGridNorme, _Rad, _Materijal and _Masine all take Firma and currObjekat and
        ''' return a DataSet, with sMessage coming back alongside. Filling several of these grids
        ''' for one currObjekat therefore costs one round trip per operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_PopulateGridNorme", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_PopulateGridNormeResponse")>  _
        Function Norme_PopulateGridNorme(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This mirrors Norme_PopulateGridNorme with a Byte array result in place of the DataSet,
        ''' so the same decoding concern as Materijal_PopulateGrid_Byte applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_PopulateGridNorme_Byte", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_PopulateGridNorme_ByteResponse")>  _
        Function Norme_PopulateGridNorme_Byte(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_PopulateGridRad", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_PopulateGridRadResponse")>  _
        Function Norme_PopulateGridRad(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_PopulateGridMaterijal", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_PopulateGridMaterijalResponse")>  _
        Function Norme_PopulateGridMaterijal(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_PopulateGridMasine", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_PopulateGridMasineResponse")>  _
        Function Norme_PopulateGridMasine(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_Brisi", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_BrisiResponse")>  _
        Function Norme_Brisi(ByVal Firma As String, ByVal ID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_Snimi", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_SnimiResponse")>  _
        Function Norme_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Child rows are deleted with a second key: NormeRad_Brisi takes ID plus the Integer RBR,
        ''' NormeMat_Brisi takes ID plus MATID, and NormeMas_Brisi takes ID plus MASID. Norme_Brisi
        ''' takes the ID alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/NormeRad_Brisi", ReplyAction:="http://tempuri.org/ICloudBuild/NormeRad_BrisiResponse")>  _
        Function NormeRad_Brisi(ByVal Firma As String, ByVal ID As String, ByVal RBR As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/NormeRad_Snimi", ReplyAction:="http://tempuri.org/ICloudBuild/NormeRad_SnimiResponse")>  _
        Function NormeRad_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/NormeMat_Brisi", ReplyAction:="http://tempuri.org/ICloudBuild/NormeMat_BrisiResponse")>  _
        Function NormeMat_Brisi(ByVal Firma As String, ByVal ID As String, ByVal MATID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/NormeMat_Snimi", ReplyAction:="http://tempuri.org/ICloudBuild/NormeMat_SnimiResponse")>  _
        Function NormeMat_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/NormeMas_Brisi", ReplyAction:="http://tempuri.org/ICloudBuild/NormeMas_BrisiResponse")>  _
        Function NormeMas_Brisi(ByVal Firma As String, ByVal ID As String, ByVal MASID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/NormeMas_Snimi", ReplyAction:="http://tempuri.org/ICloudBuild/NormeMas_SnimiResponse")>  _
        Function NormeMas_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Norme_GetMat and Norme_GetMas look up by a Sifra string. They return a String rather
        ''' than a DataSet, and sMessage also comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_GetMat", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_GetMatResponse")>  _
        Function Norme_GetMat(ByVal Firma As String, ByVal Sifra As String, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Norme_GetMas", ReplyAction:="http://tempuri.org/ICloudBuild/Norme_GetMasResponse")>  _
        Function Norme_GetMas(ByVal Firma As String, ByVal Sifra As String, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Ponude_LoadZag and Ponude_BrisiZag take an Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Ponude_LoadZag", ReplyAction:="http://tempuri.org/ICloudBuild/Ponude_LoadZagResponse")>  _
        Function Ponude_LoadZag(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Ponude_BrisiZag", ReplyAction:="http://tempuri.org/ICloudBuild/Ponude_BrisiZagResponse")>  _
        Function Ponude_BrisiZag(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Ponude_SnimiZag is the only _Snimi operation that returns an Integer and also passes
        ''' sMessage ByRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Ponude_SnimiZag", ReplyAction:="http://tempuri.org/ICloudBuild/Ponude_SnimiZagResponse")>  _
        Function Ponude_SnimiZag(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Skladiste is a Short, so it holds only -32768 through 32767. Converting a larger Integer
        ''' to pass it raises an OverflowException before any message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Ponude_PopulateGirdZag", ReplyAction:="http://tempuri.org/ICloudBuild/Ponude_PopulateGirdZagResponse")>  _
        Function Ponude_PopulateGirdZag(ByVal FirmaID As String, ByVal Skladiste As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID is a Short here, so it carries only values from -32768 to 32767, unlike the
        ''' Integer ID taken by Ponude_LoadZag. Converting an Integer such as 40000 into it raises
        ''' an OverflowException on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/Ponude_PopulateGirdSta", ReplyAction:="http://tempuri.org/ICloudBuild/Ponude_PopulateGirdStaResponse")>  _
        Function Ponude_PopulateGirdSta(ByVal FirmaID As String, ByVal ZagID As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' DajMiNoviBrojPonude takes FirmaID, Skladiste and Godina, the last two as Short, and
        ''' returns only a String. It has no sMessage, so apart from the String the caller learns of
        ''' trouble only through a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBuild/DajMiNoviBrojPonude", ReplyAction:="http://tempuri.org/ICloudBuild/DajMiNoviBrojPonudeResponse")>  _
        Function DajMiNoviBrojPonude(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Short) As String
        
    End Interface
    
End Namespace
