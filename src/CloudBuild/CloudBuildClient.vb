' Client-side proxy for the ICloudBuild service contract. Unlike the message-object style, every
' operation here takes its plain parameters and passes them straight to the ClientBase Channel,
' returning the channel's result. ByRef sMessage parameters are handed on by reference, so any
' value the channel writes back reaches the caller directly. Read operations return a DataSet, or
' a Byte array in the _Byte variants. Delete and save operations return strings, except
' Ponude_SnimiZag, which returns an Integer. All calls on one instance share one channel and the
' endpoint chosen at construction.
Option Strict On
Option Explicit On


Namespace CloudBuild
    
    ''' <summary>
    ''' Derives from ClientBase for endpoint and channel handling and implements ICloudBuild
    ''' directly. Each member is a single forwarding call, so a change to the contract must be
    ''' mirrored here member by member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudBuildClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudBuild.ICloudBuild)
        Implements LineWin.CloudBuild.ICloudBuild
        
        ''' <summary>
        ''' Uses the single ICloudBuild endpoint found in configuration. Construction fails if there
        ''' is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Named configuration endpoint with its address replaced by remoteAddress, which must be
        ''' an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration is read. The given binding and address alone decide how and where calls
        ''' are sent.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards all four arguments in order. Because sMessage is ByRef on both sides, the
        ''' caller's variable is the one the channel updates.
        ''' </summary>
        Public Function LoadStavkaNorma(ByVal Firma As String, ByVal StavkaID As Integer, ByVal NormaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.LoadStavkaNorma
            Return MyBase.Channel.LoadStavkaNorma(Firma, StavkaID, NormaID, sMessage)
        End Function
        
        Public Function DinPlan_PopulateSC(ByVal Firma As String, ByVal PonudaID As Integer, ByVal gK As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.DinPlan_PopulateSC
            Return MyBase.Channel.DinPlan_PopulateSC(Firma, PonudaID, gK, sMessage)
        End Function
        
        Public Function DinPlan_Print(ByVal Firma As String, ByVal PonudaID As Integer, ByVal gK As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.DinPlan_Print
            Return MyBase.Channel.DinPlan_Print(Firma, PonudaID, gK, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes only Firma. It returns the channel's DataSet unchanged, with sMessage passed by
        ''' reference.
        ''' </summary>
        Public Function Masine_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Masine_PopulateGrid
            Return MyBase.Channel.Masine_PopulateGrid(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' Here ID is a String, while Ponude_BrisiZag takes an Integer ID. Callers must pass the
        ''' key type that each operation declares.
        ''' </summary>
        Public Function Masine_Brisi(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudBuild.ICloudBuild.Masine_Brisi
            Return MyBase.Channel.Masine_Brisi(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Saves are sent as a whole DataSet together with the isNew flag. This client does not
        ''' inspect DSS, so its tables and columns must already match what the service expects.
        ''' </summary>
        Public Function Masine_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudBuild.ICloudBuild.Masine_Snimi
            Return MyBase.Channel.Masine_Snimi(Firma, isNew, DSS)
        End Function
        
        Public Function Materijal_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Materijal_PopulateGrid
            Return MyBase.Channel.Materijal_PopulateGrid(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' Same inputs as Materijal_PopulateGrid but returns raw bytes instead of a DataSet.
        ''' Turning those bytes back into data is left to the caller.
        ''' </summary>
        Public Function Materijal_PopulateGrid_Byte(ByVal Firma As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudBuild.ICloudBuild.Materijal_PopulateGrid_Byte
            Return MyBase.Channel.Materijal_PopulateGrid_Byte(Firma, sMessage)
        End Function
        
        Public Function Materijal_Brisi(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudBuild.ICloudBuild.Materijal_Brisi
            Return MyBase.Channel.Materijal_Brisi(Firma, ID)
        End Function
        
        Public Function Materijal_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudBuild.ICloudBuild.Materijal_Snimi
            Return MyBase.Channel.Materijal_Snimi(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Forwards Firma and LR1959 exactly as given, with no client-side checks.
        ''' </summary>
        Public Function Norme_PopulateGridVrsteRadova(ByVal Firma As String, ByVal LR1959 As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Norme_PopulateGridVrsteRadova
            Return MyBase.Channel.Norme_PopulateGridVrsteRadova(Firma, LR1959, sMessage)
        End Function
        
        Public Function Norme_PopulateGridNorme(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Norme_PopulateGridNorme
            Return MyBase.Channel.Norme_PopulateGridNorme(Firma, currObjekat, sMessage)
        End Function
        
        ''' <summary>
        ''' Byte-array counterpart of Norme_PopulateGridNorme, taking the same Firma and
        ''' currObjekat.
        ''' </summary>
        Public Function Norme_PopulateGridNorme_Byte(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudBuild.ICloudBuild.Norme_PopulateGridNorme_Byte
            Return MyBase.Channel.Norme_PopulateGridNorme_Byte(Firma, currObjekat, sMessage)
        End Function
        
        Public Function Norme_PopulateGridRad(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Norme_PopulateGridRad
            Return MyBase.Channel.Norme_PopulateGridRad(Firma, currObjekat, sMessage)
        End Function
        
        Public Function Norme_PopulateGridMaterijal(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Norme_PopulateGridMaterijal
            Return MyBase.Channel.Norme_PopulateGridMaterijal(Firma, currObjekat, sMessage)
        End Function
        
        Public Function Norme_PopulateGridMasine(ByVal Firma As String, ByVal currObjekat As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Norme_PopulateGridMasine
            Return MyBase.Channel.Norme_PopulateGridMasine(Firma, currObjekat, sMessage)
        End Function
        
        Public Function Norme_Brisi(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudBuild.ICloudBuild.Norme_Brisi
            Return MyBase.Channel.Norme_Brisi(Firma, ID)
        End Function
        
        Public Function Norme_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudBuild.ICloudBuild.Norme_Snimi
            Return MyBase.Channel.Norme_Snimi(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Deletes by the pair ID and RBR, so both must identify the row. NormeMat_Brisi and
        ''' NormeMas_Brisi use MATID and MASID in place of RBR.
        ''' </summary>
        Public Function NormeRad_Brisi(ByVal Firma As String, ByVal ID As String, ByVal RBR As Integer) As String Implements LineWin.CloudBuild.ICloudBuild.NormeRad_Brisi
            Return MyBase.Channel.NormeRad_Brisi(Firma, ID, RBR)
        End Function
        
        Public Function NormeRad_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudBuild.ICloudBuild.NormeRad_Snimi
            Return MyBase.Channel.NormeRad_Snimi(Firma, isNew, DSS)
        End Function
        
        Public Function NormeMat_Brisi(ByVal Firma As String, ByVal ID As String, ByVal MATID As String) As String Implements LineWin.CloudBuild.ICloudBuild.NormeMat_Brisi
            Return MyBase.Channel.NormeMat_Brisi(Firma, ID, MATID)
        End Function
        
        Public Function NormeMat_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudBuild.ICloudBuild.NormeMat_Snimi
            Return MyBase.Channel.NormeMat_Snimi(Firma, isNew, DSS)
        End Function
        
        Public Function NormeMas_Brisi(ByVal Firma As String, ByVal ID As String, ByVal MASID As String) As String Implements LineWin.CloudBuild.ICloudBuild.NormeMas_Brisi
            Return MyBase.Channel.NormeMas_Brisi(Firma, ID, MASID)
        End Function
        
        Public Function NormeMas_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudBuild.ICloudBuild.NormeMas_Snimi
            Return MyBase.Channel.NormeMas_Snimi(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Returns a String looked up by Sifra. sMessage is passed by reference exactly as in the
        ''' grid calls.
        ''' </summary>
        Public Function Norme_GetMat(ByVal Firma As String, ByVal Sifra As String, ByRef sMessage As String) As String Implements LineWin.CloudBuild.ICloudBuild.Norme_GetMat
            Return MyBase.Channel.Norme_GetMat(Firma, Sifra, sMessage)
        End Function
        
        Public Function Norme_GetMas(ByVal Firma As String, ByVal Sifra As String, ByRef sMessage As String) As String Implements LineWin.CloudBuild.ICloudBuild.Norme_GetMas
            Return MyBase.Channel.Norme_GetMas(Firma, Sifra, sMessage)
        End Function
        
        ''' <summary>
        ''' Loads by an Integer ID, the same type Ponude_BrisiZag takes.
        ''' </summary>
        Public Function Ponude_LoadZag(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Ponude_LoadZag
            Return MyBase.Channel.Ponude_LoadZag(Firma, ID, sMessage)
        End Function
        
        Public Function Ponude_BrisiZag(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudBuild.ICloudBuild.Ponude_BrisiZag
            Return MyBase.Channel.Ponude_BrisiZag(Firma, ID)
        End Function
        
        ''' <summary>
        ''' The only save here that returns an Integer and also takes sMessage. Both come from the
        ''' channel unchanged.
        ''' </summary>
        Public Function Ponude_SnimiZag(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudBuild.ICloudBuild.Ponude_SnimiZag
            Return MyBase.Channel.Ponude_SnimiZag(Firma, isNew, DSS, sMessage)
        End Function
        
        ''' <summary>
        ''' Skladiste is a Short, so it only accepts values from -32768 to 32767. Under Option
        ''' Strict On, an Integer must be converted explicitly before it is passed.
        ''' </summary>
        Public Function Ponude_PopulateGirdZag(ByVal FirmaID As String, ByVal Skladiste As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Ponude_PopulateGirdZag
            Return MyBase.Channel.Ponude_PopulateGirdZag(FirmaID, Skladiste, sMessage)
        End Function
        
        ''' <summary>
        ''' ZagID is a Short, while Ponude_LoadZag takes an Integer ID. An Integer header ID above
        ''' 32767, for example 40000, makes CShort throw an OverflowException before any call is
        ''' made.
        ''' </summary>
        Public Function Ponude_PopulateGirdSta(ByVal FirmaID As String, ByVal ZagID As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudBuild.ICloudBuild.Ponude_PopulateGirdSta
            Return MyBase.Channel.Ponude_PopulateGirdSta(FirmaID, ZagID, sMessage)
        End Function
        
        ''' <summary>
        ''' Skladiste and Godina are both Short and are forwarded without checks. The returned
        ''' String comes straight from the channel.
        ''' </summary>
        Public Function DajMiNoviBrojPonude(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Short) As String Implements LineWin.CloudBuild.ICloudBuild.DajMiNoviBrojPonude
            Return MyBase.Channel.DajMiNoviBrojPonude(FirmaID, Skladiste, Godina)
        End Function
    End Class
End Namespace
