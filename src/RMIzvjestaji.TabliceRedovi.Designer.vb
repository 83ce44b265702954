' The pieces of the typed DataSet RMIzvjestaji that its other pieces name but do not declare (row,
' row-event and handler types, column members, InitClass/InitVars, row events), in the form the
' DataSet designer gives them; the columns are those the tables' InitClass or the rows' properties name.
Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet

    ' The data set's own part: its tables, made with it.

    Private tableFaktura As FakturaDataTable

    Private tableGarancija As GarancijaDataTable

    Private tableBrutoBilans As BrutoBilansDataTable

    Private tablePrometFakturaDT As PrometFakturaDTDataTable

    Private tableRobnoTablica As RobnoTablicaDataTable

    Private tablePrijenosnice As PrijenosniceDataTable

    Private tableRazduzniList As RazduzniListDataTable

    Private tableUpravitelj As UpraviteljDataTable

    Private tableRNServisa As RNServisaDataTable

    Private tableeKUF As eKUFDataTable

    Private tableZahjtevZaOvjeravanjeDT As ZahjtevZaOvjeravanjeDTDataTable

    Private tablePolitikeDT As PolitikeDTDataTable

    Private tableNarucenoIsporucenoDT As NarucenoIsporucenoDTDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "RMIzvjestaji"
        Me.tableFaktura = New FakturaDataTable()
        MyBase.Tables.Add(Me.tableFaktura)
        Me.tableGarancija = New GarancijaDataTable()
        MyBase.Tables.Add(Me.tableGarancija)
        Me.tableBrutoBilans = New BrutoBilansDataTable()
        MyBase.Tables.Add(Me.tableBrutoBilans)
        Me.tablePrometFakturaDT = New PrometFakturaDTDataTable()
        MyBase.Tables.Add(Me.tablePrometFakturaDT)
        Me.tableRobnoTablica = New RobnoTablicaDataTable()
        MyBase.Tables.Add(Me.tableRobnoTablica)
        Me.tablePrijenosnice = New PrijenosniceDataTable()
        MyBase.Tables.Add(Me.tablePrijenosnice)
        Me.tableRazduzniList = New RazduzniListDataTable()
        MyBase.Tables.Add(Me.tableRazduzniList)
        Me.tableUpravitelj = New UpraviteljDataTable()
        MyBase.Tables.Add(Me.tableUpravitelj)
        Me.tableRNServisa = New RNServisaDataTable()
        MyBase.Tables.Add(Me.tableRNServisa)
        Me.tableeKUF = New eKUFDataTable()
        MyBase.Tables.Add(Me.tableeKUF)
        Me.tableZahjtevZaOvjeravanjeDT = New ZahjtevZaOvjeravanjeDTDataTable()
        MyBase.Tables.Add(Me.tableZahjtevZaOvjeravanjeDT)
        Me.tablePolitikeDT = New PolitikeDTDataTable()
        MyBase.Tables.Add(Me.tablePolitikeDT)
        Me.tableNarucenoIsporucenoDT = New NarucenoIsporucenoDTDataTable()
        MyBase.Tables.Add(Me.tableNarucenoIsporucenoDT)
    End Sub

    Public ReadOnly Property Faktura() As FakturaDataTable
        Get
            Return Me.tableFaktura
        End Get
    End Property

    Public ReadOnly Property Garancija() As GarancijaDataTable
        Get
            Return Me.tableGarancija
        End Get
    End Property

    Public ReadOnly Property BrutoBilans() As BrutoBilansDataTable
        Get
            Return Me.tableBrutoBilans
        End Get
    End Property

    Public ReadOnly Property PrometFakturaDT() As PrometFakturaDTDataTable
        Get
            Return Me.tablePrometFakturaDT
        End Get
    End Property

    Public ReadOnly Property RobnoTablica() As RobnoTablicaDataTable
        Get
            Return Me.tableRobnoTablica
        End Get
    End Property

    Public ReadOnly Property Prijenosnice() As PrijenosniceDataTable
        Get
            Return Me.tablePrijenosnice
        End Get
    End Property

    Public ReadOnly Property RazduzniList() As RazduzniListDataTable
        Get
            Return Me.tableRazduzniList
        End Get
    End Property

    Public ReadOnly Property Upravitelj() As UpraviteljDataTable
        Get
            Return Me.tableUpravitelj
        End Get
    End Property

    Public ReadOnly Property RNServisa() As RNServisaDataTable
        Get
            Return Me.tableRNServisa
        End Get
    End Property

    Public ReadOnly Property eKUF() As eKUFDataTable
        Get
            Return Me.tableeKUF
        End Get
    End Property

    Public ReadOnly Property ZahjtevZaOvjeravanjeDT() As ZahjtevZaOvjeravanjeDTDataTable
        Get
            Return Me.tableZahjtevZaOvjeravanjeDT
        End Get
    End Property

    Public ReadOnly Property PolitikeDT() As PolitikeDTDataTable
        Get
            Return Me.tablePolitikeDT
        End Get
    End Property

    Public ReadOnly Property NarucenoIsporucenoDT() As NarucenoIsporucenoDTDataTable
        Get
            Return Me.tableNarucenoIsporucenoDT
        End Get
    End Property

    Partial Public Class FakturaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Faktura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class BrutoBilansDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BrutoBilans"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class PrometFakturaDTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrometFakturaDT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class RobnoTablicaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RobnoTablica"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class PrijenosniceDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Prijenosnice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class UpraviteljDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Upravitelj"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class eKUFDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eKUF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class ZahjtevZaOvjeravanjeDTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZahjtevZaOvjeravanjeDT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class FakturaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAZIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAZID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_JMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_JMB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_ULICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_ULICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_ZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_TEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_FAX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_GRADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_GRAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_DRZAVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_DRZAVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBRJED_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJED_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUDZBA_BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUDZBA_BROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUDZBA_DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUDZBA_DATUM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIMALAC_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIMALAC_OPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKURS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VALUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALUTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTPREMNICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTPREMNICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUM_OTPREMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM_OTPREME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FISKLANI_ISJECAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFISKLANI_ISJECAK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FASIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_BARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_BARKOD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_NAZIV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_NAZIV2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_JM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_KATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_KAT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTIKAL_GRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKAL_GRUPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NACIN_PRODAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNACIN_PRODAJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARZA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIJENABEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIJENABEZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIJENASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIJENASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIJENAPOPUSTBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIJENAPOPUSTBEZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIJENAPOPUSTSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIJENAPOPUSTSA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTPOSRACUNICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTPOSRACUNICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIFA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IZJAVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIZJAVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IZNOSBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIZNOSBEZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IZNOSSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIZNOSSA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GARANCIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGARANCIJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROKISPORUKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROKISPORUKE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROKTRAJANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROKTRAJANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DODATNIOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDODATNIOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZ_PRECIZNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZ_PRECIZNI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSNOVICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUST_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUST_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPLATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPLATA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOMERCIJALIST_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOMERCIJALIST_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZAPREMINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZAPREMINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TROSARINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTROSARINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRELEVMANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRELEVMAN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MASABRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMASABRUTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NACINPLACANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNACINPLACANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJESTOIZDAVANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJESTOIZDAVANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAKOVANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAKOVANJE
            End Get
        End Property
    End Class

    Public Delegate Sub FakturaRowChangeEventHandler(ByVal sender As Object, ByVal e As FakturaRowChangeEvent)

    Partial Public Class FakturaRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAZIDNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.FAZIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAZIDNull()
            Me(Me.tableFaktura.FAZIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOKNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOKNull()
            Me(Me.tableFaktura.DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATDOKNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATDOKNull()
            Me(Me.tableFaktura.DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_SIFRANull()
            Me(Me.tableFaktura.PARTNER_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_JMBNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_JMBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_JMBNull()
            Me(Me.tableFaktura.PARTNER_JMBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_NAZIVNull()
            Me(Me.tableFaktura.PARTNER_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_ULICANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_ULICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_ULICANull()
            Me(Me.tableFaktura.PARTNER_ULICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_ZIPNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_ZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_ZIPNull()
            Me(Me.tableFaktura.PARTNER_ZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_TELNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_TELNull()
            Me(Me.tableFaktura.PARTNER_TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_FAXNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_FAXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_FAXNull()
            Me(Me.tableFaktura.PARTNER_FAXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_GRADNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_GRADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_GRADNull()
            Me(Me.tableFaktura.PARTNER_GRADColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_DRZAVANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_DRZAVAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_DRZAVANull()
            Me(Me.tableFaktura.PARTNER_DRZAVAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJED_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.OBRJED_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJED_SIFRANull()
            Me(Me.tableFaktura.OBRJED_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUDZBA_BROJNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.NARUDZBA_BROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUDZBA_BROJNull()
            Me(Me.tableFaktura.NARUDZBA_BROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUDZBA_DATUMNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.NARUDZBA_DATUMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUDZBA_DATUMNull()
            Me(Me.tableFaktura.NARUDZBA_DATUMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPONull() As Boolean
            Return Me.IsNull(Me.tableFaktura.DPOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPONull()
            Me(Me.tableFaktura.DPOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMALAC_OPISNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PRIMALAC_OPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMALAC_OPISNull()
            Me(Me.tableFaktura.PRIMALAC_OPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAPOMENANull()
            Me(Me.tableFaktura.NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKURSNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.KURSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKURSNull()
            Me(Me.tableFaktura.KURSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVALUTANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.VALUTAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVALUTANull()
            Me(Me.tableFaktura.VALUTAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTPREMNICENull() As Boolean
            Return Me.IsNull(Me.tableFaktura.OTPREMNICEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTPREMNICENull()
            Me(Me.tableFaktura.OTPREMNICEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUM_OTPREMENull() As Boolean
            Return Me.IsNull(Me.tableFaktura.DATUM_OTPREMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUM_OTPREMENull()
            Me(Me.tableFaktura.DATUM_OTPREMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFISKLANI_ISJECAKNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.FISKLANI_ISJECAKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFISKLANI_ISJECAKNull()
            Me(Me.tableFaktura.FISKLANI_ISJECAKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFASIDNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.FASIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFASIDNull()
            Me(Me.tableFaktura.FASIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_SIFRANull()
            Me(Me.tableFaktura.ARTIKAL_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_BARKODNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_BARKODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_BARKODNull()
            Me(Me.tableFaktura.ARTIKAL_BARKODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_NAZIVNull()
            Me(Me.tableFaktura.ARTIKAL_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_NAZIV2Null() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_NAZIV2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_NAZIV2Null()
            Me(Me.tableFaktura.ARTIKAL_NAZIV2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_JMNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_JMNull()
            Me(Me.tableFaktura.ARTIKAL_JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_KATNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_KATColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_KATNull()
            Me(Me.tableFaktura.ARTIKAL_KATColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_GRUPANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ARTIKAL_GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_GRUPANull()
            Me(Me.tableFaktura.ARTIKAL_GRUPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.KOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLNull()
            Me(Me.tableFaktura.KOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNACIN_PRODAJENull() As Boolean
            Return Me.IsNull(Me.tableFaktura.NACIN_PRODAJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNACIN_PRODAJENull()
            Me(Me.tableFaktura.NACIN_PRODAJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNCNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.NCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNCNull()
            Me(Me.tableFaktura.NCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARZANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.MARZAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARZANull()
            Me(Me.tableFaktura.MARZAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIJENABEZNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.CIJENABEZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIJENABEZNull()
            Me(Me.tableFaktura.CIJENABEZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIJENASANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.CIJENASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIJENASANull()
            Me(Me.tableFaktura.CIJENASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIJENAPOPUSTBEZNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.CIJENAPOPUSTBEZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIJENAPOPUSTBEZNull()
            Me(Me.tableFaktura.CIJENAPOPUSTBEZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIJENAPOPUSTSANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.CIJENAPOPUSTSAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIJENAPOPUSTSANull()
            Me(Me.tableFaktura.CIJENAPOPUSTSAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTPOSNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POPUSTPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTPOSNull()
            Me(Me.tableFaktura.POPUSTPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POPUSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTNull()
            Me(Me.tableFaktura.POPUSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTPOSRACUNICANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POPUSTPOSRACUNICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTPOSRACUNICANull()
            Me(Me.tableFaktura.POPUSTPOSRACUNICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTOPISNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POPUSTOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTOPISNull()
            Me(Me.tableFaktura.POPUSTOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARIFANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.TARIFAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARIFANull()
            Me(Me.tableFaktura.TARIFAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZPOSNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POREZPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZPOSNull()
            Me(Me.tableFaktura.POREZPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZNull()
            Me(Me.tableFaktura.POREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIZJAVANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.IZJAVAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIZJAVANull()
            Me(Me.tableFaktura.IZJAVAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIZNOSBEZNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.IZNOSBEZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIZNOSBEZNull()
            Me(Me.tableFaktura.IZNOSBEZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIZNOSSANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.IZNOSSAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIZNOSSANull()
            Me(Me.tableFaktura.IZNOSSAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERBRNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.SERBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERBRNull()
            Me(Me.tableFaktura.SERBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGARANCIJANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.GARANCIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGARANCIJANull()
            Me(Me.tableFaktura.GARANCIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsROKISPORUKENull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ROKISPORUKEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetROKISPORUKENull()
            Me(Me.tableFaktura.ROKISPORUKEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsROKTRAJANJANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ROKTRAJANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetROKTRAJANJANull()
            Me(Me.tableFaktura.ROKTRAJANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDODATNIOPISNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.DODATNIOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDODATNIOPISNull()
            Me(Me.tableFaktura.DODATNIOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZ_PRECIZNINull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POREZ_PRECIZNIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZ_PRECIZNINull()
            Me(Me.tableFaktura.POREZ_PRECIZNIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKONTONull() As Boolean
            Return Me.IsNull(Me.tableFaktura.KONTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKONTONull()
            Me(Me.tableFaktura.KONTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tableFaktura.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNBNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PNBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNBNull()
            Me(Me.tableFaktura.PNBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNOVICANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.OSNOVICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNOVICANull()
            Me(Me.tableFaktura.OSNOVICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUST_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.POPUST_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUST_IZNOSNull()
            Me(Me.tableFaktura.POPUST_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPLATANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.UPLATAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPLATANull()
            Me(Me.tableFaktura.UPLATAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOMERCIJALIST_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.KOMERCIJALIST_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOMERCIJALIST_NAZIVNull()
            Me(Me.tableFaktura.KOMERCIJALIST_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZAPREMINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ZAPREMINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZAPREMINA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ZAPREMINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZAPREMINANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ZAPREMINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZAPREMINANull()
            Me(Me.tableFaktura.ZAPREMINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MASA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.MASAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MASA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.MASAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMASANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.MASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMASANull()
            Me(Me.tableFaktura.MASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TROSARINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.TROSARINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TROSARINA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.TROSARINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTROSARINANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.TROSARINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTROSARINANull()
            Me(Me.tableFaktura.TROSARINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRELEVMAN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PRELEVMANColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRELEVMAN' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PRELEVMANColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRELEVMANNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PRELEVMANColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRELEVMANNull()
            Me(Me.tableFaktura.PRELEVMANColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MASABRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.MASABRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MASABRUTO' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.MASABRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMASABRUTONull() As Boolean
            Return Me.IsNull(Me.tableFaktura.MASABRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMASABRUTONull()
            Me(Me.tableFaktura.MASABRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NACINPLACANJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.NACINPLACANJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NACINPLACANJA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.NACINPLACANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNACINPLACANJANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.NACINPLACANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNACINPLACANJANull()
            Me(Me.tableFaktura.NACINPLACANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJESTOIZDAVANJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.MJESTOIZDAVANJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESTOIZDAVANJA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.MJESTOIZDAVANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJESTOIZDAVANJANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.MJESTOIZDAVANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJESTOIZDAVANJANull()
            Me(Me.tableFaktura.MJESTOIZDAVANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAKOVANJE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PAKOVANJEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAKOVANJE' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PAKOVANJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAKOVANJENull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PAKOVANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAKOVANJENull()
            Me(Me.tableFaktura.PAKOVANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTNER_DRZAVAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PARTNER_DRZAVAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_DRZAVAID' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PARTNER_DRZAVAIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_DRZAVAIDNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_DRZAVAIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_DRZAVAIDNull()
            Me(Me.tableFaktura.PARTNER_DRZAVAIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOKACIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.LOKACIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOKACIJA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.LOKACIJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOKACIJANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.LOKACIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOKACIJANull()
            Me(Me.tableFaktura.LOKACIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.KOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KO' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.KOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKONull() As Boolean
            Return Me.IsNull(Me.tableFaktura.KOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKONull()
            Me(Me.tableFaktura.KOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.USERIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERID' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.USERIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERIDNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.USERIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERIDNull()
            Me(Me.tableFaktura.USERIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUZER() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.JUZERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUZER' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.JUZERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUZERNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.JUZERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUZERNull()
            Me(Me.tableFaktura.JUZERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_ZAMJENSKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ART_ZAMJENSKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_ZAMJENSKI' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ART_ZAMJENSKIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_ZAMJENSKINull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ART_ZAMJENSKIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_ZAMJENSKINull()
            Me(Me.tableFaktura.ART_ZAMJENSKIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISPORUKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ISPORUKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISPORUKA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ISPORUKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISPORUKANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.ISPORUKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISPORUKANull()
            Me(Me.tableFaktura.ISPORUKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TROSARINAIZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.TROSARINAIZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TROSARINAIZNOS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.TROSARINAIZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTROSARINAIZNOSNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.TROSARINAIZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTROSARINAIZNOSNull()
            Me(Me.tableFaktura.TROSARINAIZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOZAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.VOZACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZAC' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.VOZACColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOZACNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.VOZACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOZACNull()
            Me(Me.tableFaktura.VOZACColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_NACIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.RMZ_ISPORUKA_NACINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_NACIN' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.RMZ_ISPORUKA_NACINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_NACINNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.RMZ_ISPORUKA_NACINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_NACINNull()
            Me(Me.tableFaktura.RMZ_ISPORUKA_NACINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.RMZ_ISPORUKA_BESPLATNAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_BESPLATNA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.RMZ_ISPORUKA_BESPLATNAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_BESPLATNANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.RMZ_ISPORUKA_BESPLATNAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_BESPLATNANull()
            Me(Me.tableFaktura.RMZ_ISPORUKA_BESPLATNAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.RMZ_ISPORUKA_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_STATUS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.RMZ_ISPORUKA_STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.RMZ_ISPORUKA_STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_STATUSNull()
            Me(Me.tableFaktura.RMZ_ISPORUKA_STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTNER_KANTON() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PARTNER_KANTONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_KANTON' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PARTNER_KANTONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_KANTONNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.PARTNER_KANTONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_KANTONNull()
            Me(Me.tableFaktura.PARTNER_KANTONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZNAKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.OZNAKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZNAKA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.OZNAKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZNAKANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.OZNAKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZNAKANull()
            Me(Me.tableFaktura.OZNAKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGOVOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.UGOVORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGOVOR' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.UGOVORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGOVORNull() As Boolean
            Return Me.IsNull(Me.tableFaktura.UGOVORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGOVORNull()
            Me(Me.tableFaktura.UGOVORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_DATUMUGOVORA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.UG_DATUMUGOVORAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_DATUMUGOVORA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.UG_DATUMUGOVORAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_DATUMUGOVORANull() As Boolean
            Return Me.IsNull(Me.tableFaktura.UG_DATUMUGOVORAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_DATUMUGOVORANull()
            Me(Me.tableFaktura.UG_DATUMUGOVORAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class FakturaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FakturaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FakturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FakturaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub GarancijaRowChangeEventHandler(ByVal sender As Object, ByVal e As GarancijaRowChangeEvent)

    Partial Public Class GarancijaRow
        Inherits Global.System.Data.DataRow
        Private tableGarancija As GarancijaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGarancija = CType(Me.Table,GarancijaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ST1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST1' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ST1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST1Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.ST1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST1Null()
            Me(Me.tableGarancija.ST1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ST2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST2' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ST2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST2Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.ST2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST2Null()
            Me(Me.tableGarancija.ST2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ST3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST3' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ST3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST3Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.ST3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST3Null()
            Me(Me.tableGarancija.ST3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ST4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST4' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ST4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST4Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.ST4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST4Null()
            Me(Me.tableGarancija.ST4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ST5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST5' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ST5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST5Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.ST5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST5Null()
            Me(Me.tableGarancija.ST5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BR1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.BR1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BR1' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.BR1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBR1Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.BR1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBR1Null()
            Me(Me.tableGarancija.BR1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BR2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.BR2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BR2' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.BR2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBR2Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.BR2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBR2Null()
            Me(Me.tableGarancija.BR2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAZID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FAZIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAZID' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FAZIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAZIDNull() As Boolean
            Return Me.IsNull(Me.tableGarancija.FAZIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAZIDNull()
            Me(Me.tableGarancija.FAZIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA1' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA1Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA1Null()
            Me(Me.tableGarancija.FA1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA2' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA2Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA2Null()
            Me(Me.tableGarancija.FA2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA3' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA3Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA3Null()
            Me(Me.tableGarancija.FA3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA4' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA4Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA4Null()
            Me(Me.tableGarancija.FA4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA5' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA5Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA5Null()
            Me(Me.tableGarancija.FA5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB1' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB1Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB1Null()
            Me(Me.tableGarancija.FB1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB2' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB2Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB2Null()
            Me(Me.tableGarancija.FB2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB3' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB3Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB3Null()
            Me(Me.tableGarancija.FB3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB4' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB4Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB4Null()
            Me(Me.tableGarancija.FB4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB5' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB5Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB5Null()
            Me(Me.tableGarancija.FB5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOK' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOKNull() As Boolean
            Return Me.IsNull(Me.tableGarancija.DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOKNull()
            Me(Me.tableGarancija.DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.RBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.RBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tableGarancija.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tableGarancija.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA6' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA6Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA6Null()
            Me(Me.tableGarancija.FA6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FA7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FA7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA7' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FA7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFA7Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FA7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFA7Null()
            Me(Me.tableGarancija.FA7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB6' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB6Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB6Null()
            Me(Me.tableGarancija.FB6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.FB7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB7' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.FB7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB7Null() As Boolean
            Return Me.IsNull(Me.tableGarancija.FB7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB7Null()
            Me(Me.tableGarancija.FB7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DODATNIOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.DODATNIOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DODATNIOPIS' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.DODATNIOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDODATNIOPISNull() As Boolean
            Return Me.IsNull(Me.tableGarancija.DODATNIOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDODATNIOPISNull()
            Me(Me.tableGarancija.DODATNIOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISPORUKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ISPORUKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISPORUKA' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ISPORUKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISPORUKANull() As Boolean
            Return Me.IsNull(Me.tableGarancija.ISPORUKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISPORUKANull()
            Me(Me.tableGarancija.ISPORUKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAPOMENA' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableGarancija.NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAPOMENANull()
            Me(Me.tableGarancija.NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZNAKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.OZNAKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZNAKA' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.OZNAKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZNAKANull() As Boolean
            Return Me.IsNull(Me.tableGarancija.OZNAKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZNAKANull()
            Me(Me.tableGarancija.OZNAKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTIKAL_GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableGarancija.ARTIKAL_GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_GRUPA' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.ARTIKAL_GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTIKAL_GRUPANull() As Boolean
            Return Me.IsNull(Me.tableGarancija.ARTIKAL_GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTIKAL_GRUPANull()
            Me(Me.tableGarancija.ARTIKAL_GRUPAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class GarancijaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As GarancijaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As GarancijaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As GarancijaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class BrutoBilansDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KLASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKLASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKLASA = MyBase.Columns("KLASA")
            Me.columnTRI = MyBase.Columns("TRI")
            Me.columnKONTO = MyBase.Columns("KONTO")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnP1 = MyBase.Columns("P1")
            Me.columnS1 = MyBase.Columns("S1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnP2 = MyBase.Columns("P2")
            Me.columnS2 = MyBase.Columns("S2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnP3 = MyBase.Columns("P3")
            Me.columnS3 = MyBase.Columns("S3")
            Me.columnDVA = MyBase.Columns("DVA")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKLASA = New Global.System.Data.DataColumn("KLASA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKLASA)
            Me.columnTRI = New Global.System.Data.DataColumn("TRI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRI)
            Me.columnKONTO = New Global.System.Data.DataColumn("KONTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnP1 = New Global.System.Data.DataColumn("P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1)
            Me.columnS1 = New Global.System.Data.DataColumn("S1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnP2 = New Global.System.Data.DataColumn("P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2)
            Me.columnS2 = New Global.System.Data.DataColumn("S2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnP3 = New Global.System.Data.DataColumn("P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3)
            Me.columnS3 = New Global.System.Data.DataColumn("S3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3)
            Me.columnDVA = New Global.System.Data.DataColumn("DVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVA)
        End Sub
    End Class

    Partial Public Class BrutoBilansRow
        Inherits Global.System.Data.DataRow
        Private tableBrutoBilans As BrutoBilansDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBrutoBilans = CType(Me.Table,BrutoBilansDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KLASA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.KLASAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLASA' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.KLASAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKLASANull() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.KLASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKLASANull()
            Me(Me.tableBrutoBilans.KLASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.TRIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRI' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.TRIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRINull() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.TRIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRINull()
            Me(Me.tableBrutoBilans.TRIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KONTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.KONTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KONTO' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.KONTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKONTONull() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.KONTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKONTONull()
            Me(Me.tableBrutoBilans.KONTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAZIV' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAZIVNull() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAZIVNull()
            Me(Me.tableBrutoBilans.NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.D1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.D1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.D1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD1Null()
            Me(Me.tableBrutoBilans.D1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1Null()
            Me(Me.tableBrutoBilans.P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.S1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.S1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.S1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1Null()
            Me(Me.tableBrutoBilans.S1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.D2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.D2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.D2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD2Null()
            Me(Me.tableBrutoBilans.D2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.P2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.P2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2Null()
            Me(Me.tableBrutoBilans.P2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.S2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.S2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.S2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2Null()
            Me(Me.tableBrutoBilans.S2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.D3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.D3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.D3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD3Null()
            Me(Me.tableBrutoBilans.D3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.P3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.P3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3Null()
            Me(Me.tableBrutoBilans.P3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.S3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.S3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3Null() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.S3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3Null()
            Me(Me.tableBrutoBilans.S3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBrutoBilans.DVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DVA' in table 'BrutoBilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrutoBilans.DVAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDVANull() As Boolean
            Return Me.IsNull(Me.tableBrutoBilans.DVAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDVANull()
            Me(Me.tableBrutoBilans.DVAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class PrometFakturaDTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NALOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNALOG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPV
            End Get
        End Property
    End Class

    Public Delegate Sub PrometFakturaDTRowChangeEventHandler(ByVal sender As Object, ByVal e As PrometFakturaDTRowChangeEvent)

    Partial Public Class PrometFakturaDTRow
        Inherits Global.System.Data.DataRow
        Private tablePrometFakturaDT As PrometFakturaDTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrometFakturaDT = CType(Me.Table,PrometFakturaDTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.RBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.RBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tablePrometFakturaDT.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOK' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOKNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOKNull()
            Me(Me.tablePrometFakturaDT.DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATDOK' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATDOKNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATDOKNull()
            Me(Me.tablePrometFakturaDT.DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NALOG() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.NALOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NALOG' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.NALOGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNALOGNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.NALOGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNALOGNull()
            Me(Me.tablePrometFakturaDT.NALOGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTNER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.PARTNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.PARTNERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNERNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.PARTNERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNERNull()
            Me(Me.tablePrometFakturaDT.PARTNERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POPUSTV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.POPUSTVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTV' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.POPUSTVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTVNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.POPUSTVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTVNull()
            Me(Me.tablePrometFakturaDT.POPUSTVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.NVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NV' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.NVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNVNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.NVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNVNull()
            Me(Me.tablePrometFakturaDT.NVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.MVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.MVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMVNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.MVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMVNull()
            Me(Me.tablePrometFakturaDT.MVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.VPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPV' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.VPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVPVNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.VPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVPVNull()
            Me(Me.tablePrometFakturaDT.VPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POREZV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.POREZVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZV' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.POREZVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZVNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.POREZVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZVNull()
            Me(Me.tablePrometFakturaDT.POREZVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.MPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPV' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.MPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPVNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.MPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPVNull()
            Me(Me.tablePrometFakturaDT.MPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DPO() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.DPOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPO' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.DPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPONull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.DPOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPONull()
            Me(Me.tablePrometFakturaDT.DPOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KASNI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.KASNIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KASNI' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.KASNIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKASNINull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.KASNIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKASNINull()
            Me(Me.tablePrometFakturaDT.KASNIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIMIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.LIMITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIMIT' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.LIMITColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIMITNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.LIMITColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIMITNull()
            Me(Me.tablePrometFakturaDT.LIMITColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARZAPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.MARZAPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARZAPOS' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.MARZAPOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARZAPOSNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.MARZAPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARZAPOSNull()
            Me(Me.tablePrometFakturaDT.MARZAPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KASA() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.KASAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KASA' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.KASAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKASANull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.KASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKASANull()
            Me(Me.tablePrometFakturaDT.KASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJENA() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.SMJENAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMJENA' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.SMJENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJENANull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.SMJENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJENANull()
            Me(Me.tablePrometFakturaDT.SMJENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KORISNIK() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrometFakturaDT.KORISNIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KORISNIK' in table 'PrometFakturaDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrometFakturaDT.KORISNIKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKORISNIKNull() As Boolean
            Return Me.IsNull(Me.tablePrometFakturaDT.KORISNIKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKORISNIKNull()
            Me(Me.tablePrometFakturaDT.KORISNIKColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class PrometFakturaDTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PrometFakturaDTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PrometFakturaDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PrometFakturaDTRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class RobnoTablicaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_SKLADISTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_SKLADISTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_VNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_VN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_NALOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_NALOG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DATNALOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATNALOG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_OBRJED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_VDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_VD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PodVDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PodVD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_OTAC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_OTAC_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_NAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PARTNER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_KONTOPARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_KONTOPAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PRIMALACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PRIMALAC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PRIMALACOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PRIMALACOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PDVOSNOVICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PDVOSNOVICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_STATVRIJEDNOSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_STATVRIJEDNOST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PDVDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PDVDA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PDVNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PDVNE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_ZAVPOSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ZAVPOSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PDVKNJIGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PDVKNJIGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DOKPRATECI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DATDOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATDOKPRATECI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_BF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_RFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_RF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_KASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_KASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_SMJENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_SMJENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_STATUS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_STOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_STOL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_IZNOSSABODOVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_IZNOSSABODOVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_SIFRAOSIGURANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_SIFRAOSIGURANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_MJESEC_PUMPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_MJESEC_PUMPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_GODINA_PISTOLJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_GODINA_PISTOLJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_REAL_UGOVORIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_REAL_UGOVORID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_KNJIZENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_KNJIZENO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_FAKIZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_FAKIZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_FAKPOPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_FAKPOPUST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_VALUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_VALUTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DDC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_USERID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DATUM_VRIJEMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATUM_VRIJEME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_ISPORUKA_NACINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_NACIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_ISPORUKA_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_STATUS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_ISPORUKA_BESPLATNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_BESPLATNA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_ISPORUKA_BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_BROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_UNESENIBARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_UNESENIBARKOD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_FCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_FC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ZAVISNI_NIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ZAVISNI_NIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_NC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_MARZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_MARZA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_VPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_VPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_MPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POPUSTPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POPUSTPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POPUSTVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POPUSTV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POPUSTRACUNICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POPUSTRACUNICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POPUSTOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POPUSTOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_TARIFA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POREZPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POREZPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZNVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZNV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZMARZAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZMARZAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZVPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZVPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZPOREZVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZPOREZV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZMPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZMPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZNVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZNV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZMARZAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZMARZAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZVPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZVPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZPOREZVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZPOREZV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZMPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZMPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_SERBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_SERBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_GARANCIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_GARANCIJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ROKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ROK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_DODATNIOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_DODATNIOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POS_PRINTORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POS_PRINTORDER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POS_UDIOZAVODAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POS_UDIOZAVODA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POS_DOKTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POS_DOKTOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_STATUS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_OTACIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_OTACID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_USERID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_DATUM_VRIJEMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_DATUM_VRIJEME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_JM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_VRSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VRSTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_KATBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KATBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_MASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_MASABRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MASABRUTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_ZAPREMINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_ZAPREMINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_TROSARINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_TROSARINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_PAKOVANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PAKOVANJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_POS_PLUKASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_POS_PLUKASE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_MARKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MARKA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_RANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_RANG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_BRENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_BREND
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_ORGBROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_ORGBROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_CARINSKATARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_CARINSKATARIFA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_JIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_JIB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_PIB_LKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_PIB_LK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_ULICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ULICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_TEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_FAX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNERGRADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNERGRAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_EMAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKL_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKL_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OJ_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOJ_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGP_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGP_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VDNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDNaziv
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGP_KATEGORIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGP_KATEGORIJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_TKMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_TKM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_NAZIV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_NAZIV2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DRZAVA_PORJEKLAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRZAVA_PORJEKLA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_ADRESA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_GRADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_GRAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_ZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_TEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_FAX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_ADRESA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_GRADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_GRAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_ZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_TEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_FAX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_ZAMJENSKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_ZAMJENSKI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JUZERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUZER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUM_TRAJANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM_TRAJANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_EMAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLIKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLIKA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_INSTRUKCIJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INSTRUKCIJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_DANITRAJANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_DANITRAJANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UV_JIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV_JIB
            End Get
        End Property
    End Class

    Public Delegate Sub RobnoTablicaRowChangeEventHandler(ByVal sender As Object, ByVal e As RobnoTablicaRowChangeEvent)

    Partial Public Class RobnoTablicaRow
        Inherits Global.System.Data.DataRow
        Private tableRobnoTablica As RobnoTablicaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRobnoTablica = CType(Me.Table,RobnoTablicaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_IDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_IDNull()
            Me(Me.tableRobnoTablica.RMZ_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_SKLADISTE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_SKLADISTEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_SKLADISTE' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_SKLADISTEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_SKLADISTENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_SKLADISTEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_SKLADISTENull()
            Me(Me.tableRobnoTablica.RMZ_SKLADISTEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DOK' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DOKNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DOKNull()
            Me(Me.tableRobnoTablica.RMZ_DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATDOK' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATDOKNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATDOKNull()
            Me(Me.tableRobnoTablica.RMZ_DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_VN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_VNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_VN' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_VNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_VNNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_VNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_VNNull()
            Me(Me.tableRobnoTablica.RMZ_VNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_NALOG() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_NALOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_NALOG' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_NALOGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_NALOGNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_NALOGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_NALOGNull()
            Me(Me.tableRobnoTablica.RMZ_NALOGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATNALOG() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DATNALOGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATNALOG' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DATNALOGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATNALOGNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DATNALOGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATNALOGNull()
            Me(Me.tableRobnoTablica.RMZ_DATNALOGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_OBRJED' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_OBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_OBRJEDNull()
            Me(Me.tableRobnoTablica.RMZ_OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_VD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_VDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_VD' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_VDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_VDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_VDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_VDNull()
            Me(Me.tableRobnoTablica.RMZ_VDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PodVD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PodVDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PodVD' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PodVDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PodVDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PodVDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PodVDNull()
            Me(Me.tableRobnoTablica.RMZ_PodVDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_OTAC_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_OTAC_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_OTAC_ID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_OTAC_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_OTAC_IDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_OTAC_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_OTAC_IDNull()
            Me(Me.tableRobnoTablica.RMZ_OTAC_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_NAPOMENA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_NAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_NAPOMENANull()
            Me(Me.tableRobnoTablica.RMZ_NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PARTNER() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PARTNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PARTNER' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PARTNERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PARTNERNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PARTNERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PARTNERNull()
            Me(Me.tableRobnoTablica.RMZ_PARTNERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_KONTOPAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_KONTOPARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_KONTOPAR' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_KONTOPARColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_KONTOPARNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_KONTOPARColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_KONTOPARNull()
            Me(Me.tableRobnoTablica.RMZ_KONTOPARColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PRIMALAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PRIMALACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PRIMALAC' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PRIMALACColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PRIMALACNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PRIMALACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PRIMALACNull()
            Me(Me.tableRobnoTablica.RMZ_PRIMALACColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PRIMALACOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PRIMALACOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PRIMALACOPIS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PRIMALACOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PRIMALACOPISNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PRIMALACOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PRIMALACOPISNull()
            Me(Me.tableRobnoTablica.RMZ_PRIMALACOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DPO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DPOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DPO' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DPONull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DPOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DPONull()
            Me(Me.tableRobnoTablica.RMZ_DPOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PDVOSNOVICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PDVOSNOVICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PDVOSNOVICA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PDVOSNOVICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PDVOSNOVICANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PDVOSNOVICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PDVOSNOVICANull()
            Me(Me.tableRobnoTablica.RMZ_PDVOSNOVICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_STATVRIJEDNOST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_STATVRIJEDNOSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_STATVRIJEDNOST' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_STATVRIJEDNOSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_STATVRIJEDNOSTNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_STATVRIJEDNOSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_STATVRIJEDNOSTNull()
            Me(Me.tableRobnoTablica.RMZ_STATVRIJEDNOSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PDVDA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PDVDAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PDVDA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PDVDAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PDVDANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PDVDAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PDVDANull()
            Me(Me.tableRobnoTablica.RMZ_PDVDAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PDVNE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PDVNEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PDVNE' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PDVNEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PDVNENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PDVNEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PDVNENull()
            Me(Me.tableRobnoTablica.RMZ_PDVNEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ZAVPOSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_ZAVPOSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ZAVPOSTO' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_ZAVPOSTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ZAVPOSTONull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_ZAVPOSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ZAVPOSTONull()
            Me(Me.tableRobnoTablica.RMZ_ZAVPOSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PDVKNJIGA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_PDVKNJIGAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PDVKNJIGA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_PDVKNJIGAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PDVKNJIGANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_PDVKNJIGAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PDVKNJIGANull()
            Me(Me.tableRobnoTablica.RMZ_PDVKNJIGAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DOKPRATECI() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DOKPRATECIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DOKPRATECI' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DOKPRATECIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DOKPRATECINull()
            Me(Me.tableRobnoTablica.RMZ_DOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATDOKPRATECI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DATDOKPRATECIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATDOKPRATECI' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DATDOKPRATECIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATDOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DATDOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATDOKPRATECINull()
            Me(Me.tableRobnoTablica.RMZ_DATDOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_BF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_BFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_BF' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_BFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_BFNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_BFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_BFNull()
            Me(Me.tableRobnoTablica.RMZ_BFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_RF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_RFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_RF' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_RFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_RFNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_RFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_RFNull()
            Me(Me.tableRobnoTablica.RMZ_RFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_KASA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_POS_KASAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_KASA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_POS_KASAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_KASANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_POS_KASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_KASANull()
            Me(Me.tableRobnoTablica.RMZ_POS_KASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_SMJENA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_POS_SMJENAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_SMJENA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_POS_SMJENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_SMJENANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_POS_SMJENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_SMJENANull()
            Me(Me.tableRobnoTablica.RMZ_POS_SMJENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_POS_STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_STATUS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_POS_STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_POS_STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_STATUSNull()
            Me(Me.tableRobnoTablica.RMZ_POS_STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_STOL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_POS_STOLColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_STOL' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_POS_STOLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_STOLNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_POS_STOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_STOLNull()
            Me(Me.tableRobnoTablica.RMZ_POS_STOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_IZNOSSABODOVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_POS_IZNOSSABODOVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_IZNOSSABODOVA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_POS_IZNOSSABODOVAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_IZNOSSABODOVANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_POS_IZNOSSABODOVAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_IZNOSSABODOVANull()
            Me(Me.tableRobnoTablica.RMZ_POS_IZNOSSABODOVAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_SIFRAOSIGURANJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_POS_SIFRAOSIGURANJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_SIFRAOSIGURANJA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_POS_SIFRAOSIGURANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_SIFRAOSIGURANJANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_POS_SIFRAOSIGURANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_SIFRAOSIGURANJANull()
            Me(Me.tableRobnoTablica.RMZ_POS_SIFRAOSIGURANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_MJESEC_PUMPA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_MJESEC_PUMPAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_MJESEC_PUMPA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_MJESEC_PUMPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_MJESEC_PUMPANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_MJESEC_PUMPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_MJESEC_PUMPANull()
            Me(Me.tableRobnoTablica.RMZ_MJESEC_PUMPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_GODINA_PISTOLJ() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_GODINA_PISTOLJColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_GODINA_PISTOLJ' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_GODINA_PISTOLJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_GODINA_PISTOLJNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_GODINA_PISTOLJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_GODINA_PISTOLJNull()
            Me(Me.tableRobnoTablica.RMZ_GODINA_PISTOLJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_REAL_UGOVORID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_REAL_UGOVORIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_REAL_UGOVORID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_REAL_UGOVORIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_REAL_UGOVORIDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_REAL_UGOVORIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_REAL_UGOVORIDNull()
            Me(Me.tableRobnoTablica.RMZ_REAL_UGOVORIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_KNJIZENO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_KNJIZENOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_KNJIZENO' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_KNJIZENOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_KNJIZENONull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_KNJIZENOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_KNJIZENONull()
            Me(Me.tableRobnoTablica.RMZ_KNJIZENOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_FAKIZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_FAKIZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_FAKIZNOS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_FAKIZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_FAKIZNOSNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_FAKIZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_FAKIZNOSNull()
            Me(Me.tableRobnoTablica.RMZ_FAKIZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_FAKPOPUST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_FAKPOPUSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_FAKPOPUST' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_FAKPOPUSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_FAKPOPUSTNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_FAKPOPUSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_FAKPOPUSTNull()
            Me(Me.tableRobnoTablica.RMZ_FAKPOPUSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_VALUTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_VALUTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_VALUTA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_VALUTAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_VALUTANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_VALUTAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_VALUTANull()
            Me(Me.tableRobnoTablica.RMZ_VALUTAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DDC() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DDCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DDC' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DDCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DDCNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DDCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DDCNull()
            Me(Me.tableRobnoTablica.RMZ_DDCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_USERID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_USERIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_USERID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_USERIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_USERIDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_USERIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_USERIDNull()
            Me(Me.tableRobnoTablica.RMZ_USERIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATUM_VRIJEME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_DATUM_VRIJEMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATUM_VRIJEME' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_DATUM_VRIJEMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATUM_VRIJEMENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_DATUM_VRIJEMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATUM_VRIJEMENull()
            Me(Me.tableRobnoTablica.RMZ_DATUM_VRIJEMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_NACIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_ISPORUKA_NACINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_NACIN' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_ISPORUKA_NACINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_NACINNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_ISPORUKA_NACINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_NACINNull()
            Me(Me.tableRobnoTablica.RMZ_ISPORUKA_NACINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_ISPORUKA_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_STATUS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_ISPORUKA_STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_ISPORUKA_STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_STATUSNull()
            Me(Me.tableRobnoTablica.RMZ_ISPORUKA_STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_ISPORUKA_BESPLATNAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_BESPLATNA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_ISPORUKA_BESPLATNAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_BESPLATNANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_ISPORUKA_BESPLATNAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_BESPLATNANull()
            Me(Me.tableRobnoTablica.RMZ_ISPORUKA_BESPLATNAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_BROJ() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_ISPORUKA_BROJColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_BROJ' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_ISPORUKA_BROJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_BROJNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_ISPORUKA_BROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_BROJNull()
            Me(Me.tableRobnoTablica.RMZ_ISPORUKA_BROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IDNull()
            Me(Me.tableRobnoTablica.RMS_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_SIFRA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_SIFRANull()
            Me(Me.tableRobnoTablica.RMS_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ULAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZ' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ULAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ULAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZNull()
            Me(Me.tableRobnoTablica.RMS_ULAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IZLAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZ' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IZLAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IZLAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNull()
            Me(Me.tableRobnoTablica.RMS_IZLAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_UNESENIBARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_UNESENIBARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_UNESENIBARKOD' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_UNESENIBARKODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_UNESENIBARKODNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_UNESENIBARKODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_UNESENIBARKODNull()
            Me(Me.tableRobnoTablica.RMS_UNESENIBARKODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_FC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_FCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_FC' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_FCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_FCNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_FCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_FCNull()
            Me(Me.tableRobnoTablica.RMS_FCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ZAVISNI_NIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ZAVISNI_NIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ZAVISNI_NIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ZAVISNI_NIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ZAVISNI_NIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ZAVISNI_NIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ZAVISNI_NIVNull()
            Me(Me.tableRobnoTablica.RMS_ZAVISNI_NIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_NC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_NCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_NC' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_NCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_NCNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_NCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_NCNull()
            Me(Me.tableRobnoTablica.RMS_NCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_MARZA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_MARZAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_MARZA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_MARZAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_MARZANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_MARZAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_MARZANull()
            Me(Me.tableRobnoTablica.RMS_MARZAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_VPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_VPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_VPC' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_VPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_VPCNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_VPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_VPCNull()
            Me(Me.tableRobnoTablica.RMS_VPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_MPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_MPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_MPC' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_MPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_MPCNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_MPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_MPCNull()
            Me(Me.tableRobnoTablica.RMS_MPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POPUSTPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POPUSTPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POPUSTPOS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POPUSTPOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POPUSTPOSNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POPUSTPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POPUSTPOSNull()
            Me(Me.tableRobnoTablica.RMS_POPUSTPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POPUSTV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POPUSTVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POPUSTV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POPUSTVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POPUSTVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POPUSTVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POPUSTVNull()
            Me(Me.tableRobnoTablica.RMS_POPUSTVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POPUSTRACUNICA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POPUSTRACUNICAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POPUSTRACUNICA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POPUSTRACUNICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POPUSTRACUNICANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POPUSTRACUNICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POPUSTRACUNICANull()
            Me(Me.tableRobnoTablica.RMS_POPUSTRACUNICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POPUSTOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POPUSTOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POPUSTOPIS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POPUSTOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POPUSTOPISNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POPUSTOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POPUSTOPISNull()
            Me(Me.tableRobnoTablica.RMS_POPUSTOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_TARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_TARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_TARIFA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_TARIFAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_TARIFANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_TARIFAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_TARIFANull()
            Me(Me.tableRobnoTablica.RMS_TARIFAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POREZPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POREZPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POREZPOS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POREZPOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POREZPOSNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POREZPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POREZPOSNull()
            Me(Me.tableRobnoTablica.RMS_POREZPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POREZ' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POREZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POREZNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POREZNull()
            Me(Me.tableRobnoTablica.RMS_POREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZNV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ULAZNVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZNV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ULAZNVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZNVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ULAZNVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZNVNull()
            Me(Me.tableRobnoTablica.RMS_ULAZNVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZMARZAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ULAZMARZAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZMARZAV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ULAZMARZAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZMARZAVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ULAZMARZAVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZMARZAVNull()
            Me(Me.tableRobnoTablica.RMS_ULAZMARZAVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZVPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ULAZVPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZVPV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ULAZVPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZVPVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ULAZVPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZVPVNull()
            Me(Me.tableRobnoTablica.RMS_ULAZVPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZPOREZV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ULAZPOREZVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZPOREZV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ULAZPOREZVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZPOREZVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ULAZPOREZVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZPOREZVNull()
            Me(Me.tableRobnoTablica.RMS_ULAZPOREZVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZMPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ULAZMPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZMPV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ULAZMPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZMPVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ULAZMPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZMPVNull()
            Me(Me.tableRobnoTablica.RMS_ULAZMPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZNV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IZLAZNVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZNV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IZLAZNVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IZLAZNVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNVNull()
            Me(Me.tableRobnoTablica.RMS_IZLAZNVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZMARZAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IZLAZMARZAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZMARZAV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IZLAZMARZAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZMARZAVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IZLAZMARZAVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZMARZAVNull()
            Me(Me.tableRobnoTablica.RMS_IZLAZMARZAVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZVPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IZLAZVPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZVPV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IZLAZVPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZVPVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IZLAZVPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZVPVNull()
            Me(Me.tableRobnoTablica.RMS_IZLAZVPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZPOREZV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IZLAZPOREZVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZPOREZV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IZLAZPOREZVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZPOREZVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IZLAZPOREZVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZPOREZVNull()
            Me(Me.tableRobnoTablica.RMS_IZLAZPOREZVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZMPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_IZLAZMPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZMPV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_IZLAZMPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZMPVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_IZLAZMPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZMPVNull()
            Me(Me.tableRobnoTablica.RMS_IZLAZMPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_SERBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_SERBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_SERBR' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_SERBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_SERBRNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_SERBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_SERBRNull()
            Me(Me.tableRobnoTablica.RMS_SERBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_GARANCIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_GARANCIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_GARANCIJA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_GARANCIJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_GARANCIJANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_GARANCIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_GARANCIJANull()
            Me(Me.tableRobnoTablica.RMS_GARANCIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ROK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_ROKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ROK' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_ROKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ROKNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_ROKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ROKNull()
            Me(Me.tableRobnoTablica.RMS_ROKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_DODATNIOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_DODATNIOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_DODATNIOPIS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_DODATNIOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_DODATNIOPISNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_DODATNIOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_DODATNIOPISNull()
            Me(Me.tableRobnoTablica.RMS_DODATNIOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POS_PRINTORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POS_PRINTORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POS_PRINTORDER' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POS_PRINTORDERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POS_PRINTORDERNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POS_PRINTORDERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POS_PRINTORDERNull()
            Me(Me.tableRobnoTablica.RMS_POS_PRINTORDERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POS_UDIOZAVODA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POS_UDIOZAVODAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POS_UDIOZAVODA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POS_UDIOZAVODAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POS_UDIOZAVODANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POS_UDIOZAVODAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POS_UDIOZAVODANull()
            Me(Me.tableRobnoTablica.RMS_POS_UDIOZAVODAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POS_DOKTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_POS_DOKTORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POS_DOKTOR' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_POS_DOKTORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POS_DOKTORNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_POS_DOKTORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POS_DOKTORNull()
            Me(Me.tableRobnoTablica.RMS_POS_DOKTORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_STATUS' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_STATUSNull()
            Me(Me.tableRobnoTablica.RMS_STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_OTACID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_OTACIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_OTACID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_OTACIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_OTACIDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_OTACIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_OTACIDNull()
            Me(Me.tableRobnoTablica.RMS_OTACIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_USERID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_USERIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_USERID' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_USERIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_USERIDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_USERIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_USERIDNull()
            Me(Me.tableRobnoTablica.RMS_USERIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_DATUM_VRIJEME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMS_DATUM_VRIJEMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_DATUM_VRIJEME' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMS_DATUM_VRIJEMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_DATUM_VRIJEMENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMS_DATUM_VRIJEMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_DATUM_VRIJEMENull()
            Me(Me.tableRobnoTablica.RMS_DATUM_VRIJEMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_NAZIVNull()
            Me(Me.tableRobnoTablica.ART_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_JM' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_JMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_JMNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_JMNull()
            Me(Me.tableRobnoTablica.ART_JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_VRSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_VRSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VRSTA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_VRSTAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_VRSTANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_VRSTAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_VRSTANull()
            Me(Me.tableRobnoTablica.ART_VRSTAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_KATBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_KATBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KATBR' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_KATBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_KATBRNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_KATBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_KATBRNull()
            Me(Me.tableRobnoTablica.ART_KATBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_MASA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_MASAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MASA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_MASAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_MASANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_MASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_MASANull()
            Me(Me.tableRobnoTablica.ART_MASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_MASABRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_MASABRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MASABRUTO' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_MASABRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_MASABRUTONull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_MASABRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_MASABRUTONull()
            Me(Me.tableRobnoTablica.ART_MASABRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_ZAPREMINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_ZAPREMINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_ZAPREMINA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_ZAPREMINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_ZAPREMINANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_ZAPREMINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_ZAPREMINANull()
            Me(Me.tableRobnoTablica.ART_ZAPREMINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_TROSARINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_TROSARINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_TROSARINA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_TROSARINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_TROSARINANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_TROSARINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_TROSARINANull()
            Me(Me.tableRobnoTablica.ART_TROSARINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_PAKOVANJE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_PAKOVANJEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PAKOVANJE' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_PAKOVANJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_PAKOVANJENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_PAKOVANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_PAKOVANJENull()
            Me(Me.tableRobnoTablica.ART_PAKOVANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_POS_PLUKASE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_POS_PLUKASEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_POS_PLUKASE' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_POS_PLUKASEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_POS_PLUKASENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_POS_PLUKASEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_POS_PLUKASENull()
            Me(Me.tableRobnoTablica.ART_POS_PLUKASEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_MARKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_MARKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MARKA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_MARKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_MARKANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_MARKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_MARKANull()
            Me(Me.tableRobnoTablica.ART_MARKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_RANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_RANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_RANG' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_RANGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_RANGNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_RANGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_RANGNull()
            Me(Me.tableRobnoTablica.ART_RANGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_BREND() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_BRENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_BREND' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_BRENDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_BRENDNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_BRENDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_BRENDNull()
            Me(Me.tableRobnoTablica.ART_BRENDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_ORGBROJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_ORGBROJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_ORGBROJ' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_ORGBROJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_ORGBROJNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_ORGBROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_ORGBROJNull()
            Me(Me.tableRobnoTablica.ART_ORGBROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_CARINSKATARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_CARINSKATARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_CARINSKATARIFA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_CARINSKATARIFAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_CARINSKATARIFANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_CARINSKATARIFAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_CARINSKATARIFANull()
            Me(Me.tableRobnoTablica.ART_CARINSKATARIFAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_JIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_JIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_JIB' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_JIBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_JIBNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_JIBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_JIBNull()
            Me(Me.tableRobnoTablica.P_JIBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_PIB_LK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_PIB_LKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_PIB_LK' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_PIB_LKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_PIB_LKNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_PIB_LKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_PIB_LKNull()
            Me(Me.tableRobnoTablica.P_PIB_LKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_NAZIVNull()
            Me(Me.tableRobnoTablica.P_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_ULICA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_ULICAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ULICA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_ULICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_ULICANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_ULICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_ULICANull()
            Me(Me.tableRobnoTablica.P_ULICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ZIP' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_ZIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_ZIPNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_ZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_ZIPNull()
            Me(Me.tableRobnoTablica.P_ZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_TEL' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_TELNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_TELNull()
            Me(Me.tableRobnoTablica.P_TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_FAX' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_FAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_FAXNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_FAXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_FAXNull()
            Me(Me.tableRobnoTablica.P_FAXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTNERGRAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PARTNERGRADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNERGRAD' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PARTNERGRADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNERGRADNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PARTNERGRADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNERGRADNull()
            Me(Me.tableRobnoTablica.PARTNERGRADColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.P_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_EMAIL' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.P_EMAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.P_EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_EMAILNull()
            Me(Me.tableRobnoTablica.P_EMAILColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKL_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.SKL_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKL_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.SKL_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKL_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.SKL_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKL_NAZIVNull()
            Me(Me.tableRobnoTablica.SKL_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OJ_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.OJ_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OJ_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.OJ_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOJ_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.OJ_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOJ_NAZIVNull()
            Me(Me.tableRobnoTablica.OJ_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tableRobnoTablica.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGP_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.AGP_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGP_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.AGP_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGP_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.AGP_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGP_NAZIVNull()
            Me(Me.tableRobnoTablica.AGP_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VDNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.VDNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDNaziv' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.VDNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDNazivNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.VDNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDNazivNull()
            Me(Me.tableRobnoTablica.VDNazivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGP_KATEGORIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.AGP_KATEGORIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGP_KATEGORIJA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.AGP_KATEGORIJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGP_KATEGORIJANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.AGP_KATEGORIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGP_KATEGORIJANull()
            Me(Me.tableRobnoTablica.AGP_KATEGORIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_TKM() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.RMZ_TKMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_TKM' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.RMZ_TKMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_TKMNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.RMZ_TKMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_TKMNull()
            Me(Me.tableRobnoTablica.RMZ_TKMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_NAZIV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_NAZIV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_NAZIV2' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_NAZIV2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_NAZIV2Null() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_NAZIV2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_NAZIV2Null()
            Me(Me.tableRobnoTablica.ART_NAZIV2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DRZAVA_PORJEKLA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.DRZAVA_PORJEKLAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRZAVA_PORJEKLA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.DRZAVA_PORJEKLAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDRZAVA_PORJEKLANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.DRZAVA_PORJEKLAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDRZAVA_PORJEKLANull()
            Me(Me.tableRobnoTablica.DRZAVA_PORJEKLAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PR_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PR_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PR_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_NAZIVNull()
            Me(Me.tableRobnoTablica.PR_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PR_ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_ADRESA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PR_ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_ADRESANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PR_ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_ADRESANull()
            Me(Me.tableRobnoTablica.PR_ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_GRAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PR_GRADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_GRAD' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PR_GRADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_GRADNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PR_GRADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_GRADNull()
            Me(Me.tableRobnoTablica.PR_GRADColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PR_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_ZIP' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PR_ZIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_ZIPNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PR_ZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_ZIPNull()
            Me(Me.tableRobnoTablica.PR_ZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PR_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_TEL' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PR_TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_TELNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PR_TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_TELNull()
            Me(Me.tableRobnoTablica.PR_TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.PR_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_FAX' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.PR_FAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_FAXNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.PR_FAXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_FAXNull()
            Me(Me.tableRobnoTablica.PR_FAXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_NAZIV' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_NAZIVNull()
            Me(Me.tableRobnoTablica.UV_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_ADRESA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_ADRESANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_ADRESANull()
            Me(Me.tableRobnoTablica.UV_ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_GRAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_GRADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_GRAD' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_GRADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_GRADNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_GRADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_GRADNull()
            Me(Me.tableRobnoTablica.UV_GRADColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_ZIP' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_ZIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_ZIPNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_ZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_ZIPNull()
            Me(Me.tableRobnoTablica.UV_ZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_TEL' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_TELNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_TELNull()
            Me(Me.tableRobnoTablica.UV_TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_FAX' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_FAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_FAXNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_FAXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_FAXNull()
            Me(Me.tableRobnoTablica.UV_FAXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_ZAMJENSKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_ZAMJENSKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_ZAMJENSKI' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_ZAMJENSKIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_ZAMJENSKINull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_ZAMJENSKIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_ZAMJENSKINull()
            Me(Me.tableRobnoTablica.ART_ZAMJENSKIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUZER() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.JUZERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUZER' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.JUZERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUZERNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.JUZERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUZERNull()
            Me(Me.tableRobnoTablica.JUZERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUM_TRAJANJA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.DATUM_TRAJANJAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM_TRAJANJA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.DATUM_TRAJANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUM_TRAJANJANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.DATUM_TRAJANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUM_TRAJANJANull()
            Me(Me.tableRobnoTablica.DATUM_TRAJANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_EMAIL' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_EMAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_EMAILNull()
            Me(Me.tableRobnoTablica.UV_EMAILColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLIKA() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.SLIKAColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLIKA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.SLIKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSLIKANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.SLIKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSLIKANull()
            Me(Me.tableRobnoTablica.SLIKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_INSTRUKCIJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_INSTRUKCIJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_INSTRUKCIJE' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_INSTRUKCIJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_INSTRUKCIJENull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_INSTRUKCIJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_INSTRUKCIJENull()
            Me(Me.tableRobnoTablica.ART_INSTRUKCIJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_DANITRAJANJA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.ART_DANITRAJANJAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_DANITRAJANJA' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.ART_DANITRAJANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_DANITRAJANJANull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.ART_DANITRAJANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_DANITRAJANJANull()
            Me(Me.tableRobnoTablica.ART_DANITRAJANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UV_JIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableRobnoTablica.UV_JIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV_JIB' in table 'RobnoTablica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRobnoTablica.UV_JIBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUV_JIBNull() As Boolean
            Return Me.IsNull(Me.tableRobnoTablica.UV_JIBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUV_JIBNull()
            Me(Me.tableRobnoTablica.UV_JIBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class RobnoTablicaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RobnoTablicaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RobnoTablicaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RobnoTablicaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PrijenosniceDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_OTACIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_OTACID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_OTAC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_OTAC_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladNaziv
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladGrad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladAdresa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladJIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladJIB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladVS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladNaziv
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladGrad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladAdresa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladJIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladJIB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladVS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_VDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_VD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PodVDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PodVD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_NAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_ISPORUKA_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_ISPORUKA_STATUS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_FCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_FC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ZAVISNI_NIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ZAVISNI_NIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladNC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladMarzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladMarza
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladVPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladVPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladMPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladMPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladPorez
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladNC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladMarzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladMarza
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladVPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladVPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladPorez
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaSkladMPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaSkladMPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_TARIFA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POREZPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POREZPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZNVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZNV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZMARZAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZMARZAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZVPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZVPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZPOREZVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZPOREZV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_ULAZMPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_ULAZMPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZNVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZNV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZMARZAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZMARZAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZVPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZVPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZPOREZVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZPOREZV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZMPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZMPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaSkladNazivPraviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaSkladNazivPravi
            End Get
        End Property
    End Class

    Public Delegate Sub PrijenosniceRowChangeEventHandler(ByVal sender As Object, ByVal e As PrijenosniceRowChangeEvent)

    Partial Public Class PrijenosniceRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrijenosnice = CType(Me.Table,PrijenosniceDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ID' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IDNull()
            Me(Me.tablePrijenosnice.RMS_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_OTACID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_OTACIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_OTACID' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_OTACIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_OTACIDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_OTACIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_OTACIDNull()
            Me(Me.tablePrijenosnice.RMS_OTACIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ID' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_IDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_IDNull()
            Me(Me.tablePrijenosnice.RMZ_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_OTAC_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_OTAC_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_OTAC_ID' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_OTAC_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_OTAC_IDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_OTAC_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_OTAC_IDNull()
            Me(Me.tablePrijenosnice.RMZ_OTAC_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladID() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladID' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladIDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladIDNull()
            Me(Me.tablePrijenosnice.SaSkladIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladID' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladIDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladIDNull()
            Me(Me.tablePrijenosnice.NaSkladIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladNaziv' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladNazivNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladNazivNull()
            Me(Me.tablePrijenosnice.SaSkladNazivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladGrad() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladGradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladGrad' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladGradColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladGradNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladGradColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladGradNull()
            Me(Me.tablePrijenosnice.SaSkladGradColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladZIP' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladZIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladZIPNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladZIPNull()
            Me(Me.tablePrijenosnice.SaSkladZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladAdresa' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladAdresaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladAdresaNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladAdresaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladAdresaNull()
            Me(Me.tablePrijenosnice.SaSkladAdresaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladTel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladTel' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladTelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladTelNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladTelColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladTelNull()
            Me(Me.tablePrijenosnice.SaSkladTelColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladJIB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladJIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladJIB' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladJIBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladJIBNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladJIBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladJIBNull()
            Me(Me.tablePrijenosnice.SaSkladJIBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladVS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladVSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladVS' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladVSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladVSNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladVSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladVSNull()
            Me(Me.tablePrijenosnice.SaSkladVSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladNaziv' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladNazivNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladNazivNull()
            Me(Me.tablePrijenosnice.NaSkladNazivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladGrad() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladGradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladGrad' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladGradColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladGradNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladGradColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladGradNull()
            Me(Me.tablePrijenosnice.NaSkladGradColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladZIP' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladZIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladZIPNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladZIPNull()
            Me(Me.tablePrijenosnice.NaSkladZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladAdresa' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladAdresaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladAdresaNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladAdresaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladAdresaNull()
            Me(Me.tablePrijenosnice.NaSkladAdresaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladTel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladTel' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladTelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladTelNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladTelColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladTelNull()
            Me(Me.tablePrijenosnice.NaSkladTelColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladJIB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladJIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladJIB' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladJIBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladJIBNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladJIBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladJIBNull()
            Me(Me.tablePrijenosnice.NaSkladJIBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladVS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladVSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladVS' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladVSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladVSNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladVSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladVSNull()
            Me(Me.tablePrijenosnice.NaSkladVSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DOK' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DOKNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DOKNull()
            Me(Me.tablePrijenosnice.RMZ_DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATDOK' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATDOKNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATDOKNull()
            Me(Me.tablePrijenosnice.RMZ_DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_VD() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_VDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_VD' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_VDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_VDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_VDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_VDNull()
            Me(Me.tablePrijenosnice.RMZ_VDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PodVD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_PodVDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PodVD' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_PodVDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PodVDNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_PodVDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PodVDNull()
            Me(Me.tablePrijenosnice.RMZ_PodVDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_NAPOMENA' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_NAPOMENANull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_NAPOMENANull()
            Me(Me.tablePrijenosnice.RMZ_NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_ISPORUKA_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMZ_ISPORUKA_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_ISPORUKA_STATUS' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMZ_ISPORUKA_STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_ISPORUKA_STATUSNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMZ_ISPORUKA_STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_ISPORUKA_STATUSNull()
            Me(Me.tablePrijenosnice.RMZ_ISPORUKA_STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_SIFRA' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_SIFRANull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_SIFRANull()
            Me(Me.tablePrijenosnice.RMS_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ULAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZ' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ULAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ULAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZNull()
            Me(Me.tablePrijenosnice.RMS_ULAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IZLAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZ' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IZLAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IZLAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNull()
            Me(Me.tablePrijenosnice.RMS_IZLAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_FC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_FCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_FC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_FCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_FCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_FCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_FCNull()
            Me(Me.tablePrijenosnice.RMS_FCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ZAVISNI_NIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ZAVISNI_NIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ZAVISNI_NIV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ZAVISNI_NIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ZAVISNI_NIVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ZAVISNI_NIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ZAVISNI_NIVNull()
            Me(Me.tablePrijenosnice.RMS_ZAVISNI_NIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladNC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladNCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladNCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladNCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladNCNull()
            Me(Me.tablePrijenosnice.SaSkladNCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladMarza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladMarzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladMarza' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladMarzaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladMarzaNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladMarzaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladMarzaNull()
            Me(Me.tablePrijenosnice.SaSkladMarzaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladVPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladVPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladVPC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladVPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladVPCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladVPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladVPCNull()
            Me(Me.tablePrijenosnice.SaSkladVPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladMPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladMPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladMPC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladMPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladMPCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladMPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladMPCNull()
            Me(Me.tablePrijenosnice.SaSkladMPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladPorez() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladPorezColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladPorez' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladPorezColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladPorezNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladPorezColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladPorezNull()
            Me(Me.tablePrijenosnice.SaSkladPorezColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladNC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladNCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladNC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladNCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladNCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladNCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladNCNull()
            Me(Me.tablePrijenosnice.NaSkladNCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladMarza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladMarzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladMarza' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladMarzaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladMarzaNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladMarzaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladMarzaNull()
            Me(Me.tablePrijenosnice.NaSkladMarzaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladVPC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladVPCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladVPC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladVPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladVPCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladVPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladVPCNull()
            Me(Me.tablePrijenosnice.NaSkladVPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladPorez() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladPorezColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladPorez' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladPorezColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladPorezNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladPorezColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladPorezNull()
            Me(Me.tablePrijenosnice.NaSkladPorezColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladMPC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladMPCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladMPC' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladMPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladMPCNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladMPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladMPCNull()
            Me(Me.tablePrijenosnice.NaSkladMPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_TARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_TARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_TARIFA' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_TARIFAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_TARIFANull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_TARIFAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_TARIFANull()
            Me(Me.tablePrijenosnice.RMS_TARIFAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POREZPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_POREZPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POREZPOS' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_POREZPOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POREZPOSNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_POREZPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POREZPOSNull()
            Me(Me.tablePrijenosnice.RMS_POREZPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZNV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ULAZNVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZNV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ULAZNVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZNVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ULAZNVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZNVNull()
            Me(Me.tablePrijenosnice.RMS_ULAZNVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZMARZAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ULAZMARZAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZMARZAV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ULAZMARZAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZMARZAVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ULAZMARZAVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZMARZAVNull()
            Me(Me.tablePrijenosnice.RMS_ULAZMARZAVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZVPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ULAZVPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZVPV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ULAZVPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZVPVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ULAZVPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZVPVNull()
            Me(Me.tablePrijenosnice.RMS_ULAZVPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZPOREZV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ULAZPOREZVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZPOREZV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ULAZPOREZVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZPOREZVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ULAZPOREZVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZPOREZVNull()
            Me(Me.tablePrijenosnice.RMS_ULAZPOREZVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ULAZMPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ULAZMPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ULAZMPV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ULAZMPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ULAZMPVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ULAZMPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ULAZMPVNull()
            Me(Me.tablePrijenosnice.RMS_ULAZMPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZNV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IZLAZNVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZNV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IZLAZNVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IZLAZNVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNVNull()
            Me(Me.tablePrijenosnice.RMS_IZLAZNVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZMARZAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IZLAZMARZAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZMARZAV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IZLAZMARZAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZMARZAVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IZLAZMARZAVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZMARZAVNull()
            Me(Me.tablePrijenosnice.RMS_IZLAZMARZAVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZVPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IZLAZVPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZVPV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IZLAZVPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZVPVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IZLAZVPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZVPVNull()
            Me(Me.tablePrijenosnice.RMS_IZLAZVPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZPOREZV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IZLAZPOREZVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZPOREZV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IZLAZPOREZVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZPOREZVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IZLAZPOREZVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZPOREZVNull()
            Me(Me.tablePrijenosnice.RMS_IZLAZPOREZVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZMPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_IZLAZMPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZMPV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_IZLAZMPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZMPVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_IZLAZMPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZMPVNull()
            Me(Me.tablePrijenosnice.RMS_IZLAZMPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladNazivPravi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladNazivPraviColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladNazivPravi' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladNazivPraviColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladNazivPraviNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladNazivPraviColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladNazivPraviNull()
            Me(Me.tablePrijenosnice.SaSkladNazivPraviColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladNazivPravi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladNazivPraviColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladNazivPravi' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladNazivPraviColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladNazivPraviNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladNazivPraviColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladNazivPraviNull()
            Me(Me.tablePrijenosnice.NaSkladNazivPraviColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.ART_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_NAZIV' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.ART_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.ART_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_NAZIVNull()
            Me(Me.tablePrijenosnice.ART_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_JM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.ART_JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_JM' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.ART_JMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_JMNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.ART_JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_JMNull()
            Me(Me.tablePrijenosnice.ART_JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_GRUPA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.ART_GRUPAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GRUPA' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.ART_GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_GRUPANull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.ART_GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_GRUPANull()
            Me(Me.tablePrijenosnice.ART_GRUPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladNC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladNC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladNC1' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladNC1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladNC1Null() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladNC1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladNC1Null()
            Me(Me.tablePrijenosnice.NaSkladNC1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_KATBR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.ART_KATBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KATBR' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.ART_KATBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_KATBRNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.ART_KATBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_KATBRNull()
            Me(Me.tablePrijenosnice.ART_KATBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_UNESENIBARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_UNESENIBARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_UNESENIBARKOD' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_UNESENIBARKODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_UNESENIBARKODNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_UNESENIBARKODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_UNESENIBARKODNull()
            Me(Me.tablePrijenosnice.RMS_UNESENIBARKODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_ROK() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.RMS_ROKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_ROK' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.RMS_ROKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_ROKNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.RMS_ROKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_ROKNull()
            Me(Me.tablePrijenosnice.RMS_ROKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladMarzaPosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.SaSkladMarzaPostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladMarzaPosto' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.SaSkladMarzaPostoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladMarzaPostoNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.SaSkladMarzaPostoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladMarzaPostoNull()
            Me(Me.tablePrijenosnice.SaSkladMarzaPostoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaSkladMarzaPosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.NaSkladMarzaPostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaSkladMarzaPosto' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.NaSkladMarzaPostoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaSkladMarzaPostoNull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.NaSkladMarzaPostoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaSkladMarzaPostoNull()
            Me(Me.tablePrijenosnice.NaSkladMarzaPostoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MASANETO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.MASANETOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MASANETO' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.MASANETOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MASABRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrijenosnice.MASABRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MASABRUTO' in table 'Prijenosnice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrijenosnice.MASABRUTOColumn) = value
            End Set
        End Property
    End Class

    Public Class PrijenosniceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PrijenosniceRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PrijenosniceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PrijenosniceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class RazduzniListDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R_EXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_EX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_JM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ULAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ULAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_CIJENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_CIJENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_IZLAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_IZLAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_VRIJEDNOSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_VRIJEDNOST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_RMZ_DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_RMZ_DOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_RMZ_DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_RMZ_DATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_RMZ_PRIMALACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_RMZ_PRIMALAC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_RMZ_DOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_RMZ_DOKPRATECI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_RMZ_DATDOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_RMZ_DATDOKPRATECI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_RMZ_PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_RMZ_PARTNER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_BROJUGOVORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_BROJUGOVORA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_DATUMUGOVORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_DATUMUGOVORA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_NAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_NASLOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_NASLOV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_TOTALVRIJEDNOSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_TOTALVRIJEDNOST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R_EXGRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_EXGRUPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_NAIMENOVANJEINTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NAIMENOVANJEINT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_ZAVRSETKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_ZAVRSETKA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOUCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOUCD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMORBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMORBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOKOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOKOL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOUCD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOUCD2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMORBR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMORBR2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOKOL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOKOL2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOUCD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOUCD3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMORBR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMORBR3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOKOL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOKOL3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOUCD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOUCD4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMORBR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMORBR4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_SAMOKOL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SAMOKOL4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnC_NAZIVTARIFE = MyBase.Columns("C_NAZIVTARIFE")
            Me.columnC_TARIFA = MyBase.Columns("C_TARIFA")
            Me.columnC_NAIMENOVANJE = MyBase.Columns("C_NAIMENOVANJE")
            Me.columnR_EX = MyBase.Columns("R_EX")
            Me.columnD_JM = MyBase.Columns("D_JM")
            Me.columnD_ULAZ = MyBase.Columns("D_ULAZ")
            Me.columnD_CIJENA = MyBase.Columns("D_CIJENA")
            Me.columnD_IZLAZ = MyBase.Columns("D_IZLAZ")
            Me.columnR_NAZIV = MyBase.Columns("R_NAZIV")
            Me.columnD_VRIJEDNOST = MyBase.Columns("D_VRIJEDNOST")
            Me.columnK_RMZ_DOK = MyBase.Columns("K_RMZ_DOK")
            Me.columnK_RMZ_DATDOK = MyBase.Columns("K_RMZ_DATDOK")
            Me.columnK_RMZ_PRIMALAC = MyBase.Columns("K_RMZ_PRIMALAC")
            Me.columnK_RMZ_DOKPRATECI = MyBase.Columns("K_RMZ_DOKPRATECI")
            Me.columnK_RMZ_DATDOKPRATECI = MyBase.Columns("K_RMZ_DATDOKPRATECI")
            Me.columnF_RMZ_PARTNER = MyBase.Columns("F_RMZ_PARTNER")
            Me.columnUG_BROJUGOVORA = MyBase.Columns("UG_BROJUGOVORA")
            Me.columnUG_DATUMUGOVORA = MyBase.Columns("UG_DATUMUGOVORA")
            Me.columnUG_NAPOMENA = MyBase.Columns("UG_NAPOMENA")
            Me.columnUG_NASLOV = MyBase.Columns("UG_NASLOV")
            Me.columnUG_TOTALVRIJEDNOST = MyBase.Columns("UG_TOTALVRIJEDNOST")
            Me.columnR_EXGRUPA = MyBase.Columns("R_EXGRUPA")
            Me.columnC_NAIMENOVANJEINT = MyBase.Columns("C_NAIMENOVANJEINT")
            Me.columnUG_ZAVRSETKA = MyBase.Columns("UG_ZAVRSETKA")
            Me.columnP_SAMOUCD = MyBase.Columns("P_SAMOUCD")
            Me.columnP_SAMORBR = MyBase.Columns("P_SAMORBR")
            Me.columnP_SAMOKOL = MyBase.Columns("P_SAMOKOL")
            Me.columnP_SAMOUCD2 = MyBase.Columns("P_SAMOUCD2")
            Me.columnP_SAMORBR2 = MyBase.Columns("P_SAMORBR2")
            Me.columnP_SAMOKOL2 = MyBase.Columns("P_SAMOKOL2")
            Me.columnP_SAMOUCD3 = MyBase.Columns("P_SAMOUCD3")
            Me.columnP_SAMORBR3 = MyBase.Columns("P_SAMORBR3")
            Me.columnP_SAMOKOL3 = MyBase.Columns("P_SAMOKOL3")
            Me.columnP_SAMOUCD4 = MyBase.Columns("P_SAMOUCD4")
            Me.columnP_SAMORBR4 = MyBase.Columns("P_SAMORBR4")
            Me.columnP_SAMOKOL4 = MyBase.Columns("P_SAMOKOL4")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnC_NAZIVTARIFE = New Global.System.Data.DataColumn("C_NAZIVTARIFE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NAZIVTARIFE)
            Me.columnC_TARIFA = New Global.System.Data.DataColumn("C_TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_TARIFA)
            Me.columnC_NAIMENOVANJE = New Global.System.Data.DataColumn("C_NAIMENOVANJE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NAIMENOVANJE)
            Me.columnR_EX = New Global.System.Data.DataColumn("R_EX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_EX)
            Me.columnD_JM = New Global.System.Data.DataColumn("D_JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_JM)
            Me.columnD_ULAZ = New Global.System.Data.DataColumn("D_ULAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ULAZ)
            Me.columnD_CIJENA = New Global.System.Data.DataColumn("D_CIJENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_CIJENA)
            Me.columnD_IZLAZ = New Global.System.Data.DataColumn("D_IZLAZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_IZLAZ)
            Me.columnR_NAZIV = New Global.System.Data.DataColumn("R_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_NAZIV)
            Me.columnD_VRIJEDNOST = New Global.System.Data.DataColumn("D_VRIJEDNOST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_VRIJEDNOST)
            Me.columnK_RMZ_DOK = New Global.System.Data.DataColumn("K_RMZ_DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_RMZ_DOK)
            Me.columnK_RMZ_DATDOK = New Global.System.Data.DataColumn("K_RMZ_DATDOK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_RMZ_DATDOK)
            Me.columnK_RMZ_PRIMALAC = New Global.System.Data.DataColumn("K_RMZ_PRIMALAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_RMZ_PRIMALAC)
            Me.columnK_RMZ_DOKPRATECI = New Global.System.Data.DataColumn("K_RMZ_DOKPRATECI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_RMZ_DOKPRATECI)
            Me.columnK_RMZ_DATDOKPRATECI = New Global.System.Data.DataColumn("K_RMZ_DATDOKPRATECI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_RMZ_DATDOKPRATECI)
            Me.columnF_RMZ_PARTNER = New Global.System.Data.DataColumn("F_RMZ_PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_RMZ_PARTNER)
            Me.columnUG_BROJUGOVORA = New Global.System.Data.DataColumn("UG_BROJUGOVORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_BROJUGOVORA)
            Me.columnUG_DATUMUGOVORA = New Global.System.Data.DataColumn("UG_DATUMUGOVORA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_DATUMUGOVORA)
            Me.columnUG_NAPOMENA = New Global.System.Data.DataColumn("UG_NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_NAPOMENA)
            Me.columnUG_NASLOV = New Global.System.Data.DataColumn("UG_NASLOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_NASLOV)
            Me.columnUG_TOTALVRIJEDNOST = New Global.System.Data.DataColumn("UG_TOTALVRIJEDNOST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_TOTALVRIJEDNOST)
            Me.columnR_EXGRUPA = New Global.System.Data.DataColumn("R_EXGRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_EXGRUPA)
            Me.columnC_NAIMENOVANJEINT = New Global.System.Data.DataColumn("C_NAIMENOVANJEINT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NAIMENOVANJEINT)
            Me.columnUG_ZAVRSETKA = New Global.System.Data.DataColumn("UG_ZAVRSETKA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_ZAVRSETKA)
            Me.columnP_SAMOUCD = New Global.System.Data.DataColumn("P_SAMOUCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOUCD)
            Me.columnP_SAMORBR = New Global.System.Data.DataColumn("P_SAMORBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMORBR)
            Me.columnP_SAMOKOL = New Global.System.Data.DataColumn("P_SAMOKOL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOKOL)
            Me.columnP_SAMOUCD2 = New Global.System.Data.DataColumn("P_SAMOUCD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOUCD2)
            Me.columnP_SAMORBR2 = New Global.System.Data.DataColumn("P_SAMORBR2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMORBR2)
            Me.columnP_SAMOKOL2 = New Global.System.Data.DataColumn("P_SAMOKOL2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOKOL2)
            Me.columnP_SAMOUCD3 = New Global.System.Data.DataColumn("P_SAMOUCD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOUCD3)
            Me.columnP_SAMORBR3 = New Global.System.Data.DataColumn("P_SAMORBR3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMORBR3)
            Me.columnP_SAMOKOL3 = New Global.System.Data.DataColumn("P_SAMOKOL3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOKOL3)
            Me.columnP_SAMOUCD4 = New Global.System.Data.DataColumn("P_SAMOUCD4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOUCD4)
            Me.columnP_SAMORBR4 = New Global.System.Data.DataColumn("P_SAMORBR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMORBR4)
            Me.columnP_SAMOKOL4 = New Global.System.Data.DataColumn("P_SAMOKOL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SAMOKOL4)
        End Sub
    End Class

    Public Delegate Sub RazduzniListRowChangeEventHandler(ByVal sender As Object, ByVal e As RazduzniListRowChangeEvent)

    Partial Public Class RazduzniListRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_NAZIVTARIFENull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.C_NAZIVTARIFEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_NAZIVTARIFENull()
            Me(Me.tableRazduzniList.C_NAZIVTARIFEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_TARIFANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.C_TARIFAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_TARIFANull()
            Me(Me.tableRazduzniList.C_TARIFAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_NAIMENOVANJENull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.C_NAIMENOVANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_NAIMENOVANJENull()
            Me(Me.tableRazduzniList.C_NAIMENOVANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR_EXNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.R_EXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR_EXNull()
            Me(Me.tableRazduzniList.R_EXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_JMNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.D_JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_JMNull()
            Me(Me.tableRazduzniList.D_JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ULAZNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.D_ULAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ULAZNull()
            Me(Me.tableRazduzniList.D_ULAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_CIJENANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.D_CIJENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_CIJENANull()
            Me(Me.tableRazduzniList.D_CIJENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_IZLAZNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.D_IZLAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_IZLAZNull()
            Me(Me.tableRazduzniList.D_IZLAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.R_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR_NAZIVNull()
            Me(Me.tableRazduzniList.R_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_VRIJEDNOSTNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.D_VRIJEDNOSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_VRIJEDNOSTNull()
            Me(Me.tableRazduzniList.D_VRIJEDNOSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_RMZ_DOKNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.K_RMZ_DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_RMZ_DOKNull()
            Me(Me.tableRazduzniList.K_RMZ_DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_RMZ_DATDOKNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.K_RMZ_DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_RMZ_DATDOKNull()
            Me(Me.tableRazduzniList.K_RMZ_DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_RMZ_PRIMALACNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.K_RMZ_PRIMALACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_RMZ_PRIMALACNull()
            Me(Me.tableRazduzniList.K_RMZ_PRIMALACColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_RMZ_DOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.K_RMZ_DOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_RMZ_DOKPRATECINull()
            Me(Me.tableRazduzniList.K_RMZ_DOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_RMZ_DATDOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.K_RMZ_DATDOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_RMZ_DATDOKPRATECINull()
            Me(Me.tableRazduzniList.K_RMZ_DATDOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_RMZ_PARTNERNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.F_RMZ_PARTNERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_RMZ_PARTNERNull()
            Me(Me.tableRazduzniList.F_RMZ_PARTNERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_BROJUGOVORANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.UG_BROJUGOVORAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_BROJUGOVORANull()
            Me(Me.tableRazduzniList.UG_BROJUGOVORAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_DATUMUGOVORANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.UG_DATUMUGOVORAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_DATUMUGOVORANull()
            Me(Me.tableRazduzniList.UG_DATUMUGOVORAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_NAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.UG_NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_NAPOMENANull()
            Me(Me.tableRazduzniList.UG_NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_NASLOVNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.UG_NASLOVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_NASLOVNull()
            Me(Me.tableRazduzniList.UG_NASLOVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_TOTALVRIJEDNOSTNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.UG_TOTALVRIJEDNOSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_TOTALVRIJEDNOSTNull()
            Me(Me.tableRazduzniList.UG_TOTALVRIJEDNOSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR_EXGRUPANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.R_EXGRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR_EXGRUPANull()
            Me(Me.tableRazduzniList.R_EXGRUPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_NAIMENOVANJEINTNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.C_NAIMENOVANJEINTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_NAIMENOVANJEINTNull()
            Me(Me.tableRazduzniList.C_NAIMENOVANJEINTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_ZAVRSETKANull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.UG_ZAVRSETKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_ZAVRSETKANull()
            Me(Me.tableRazduzniList.UG_ZAVRSETKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOUCDNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOUCDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOUCDNull()
            Me(Me.tableRazduzniList.P_SAMOUCDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMORBRNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMORBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMORBRNull()
            Me(Me.tableRazduzniList.P_SAMORBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOKOLNull() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOKOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOKOLNull()
            Me(Me.tableRazduzniList.P_SAMOKOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOUCD2Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOUCD2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOUCD2Null()
            Me(Me.tableRazduzniList.P_SAMOUCD2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMORBR2Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMORBR2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMORBR2Null()
            Me(Me.tableRazduzniList.P_SAMORBR2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOKOL2Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOKOL2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOKOL2Null()
            Me(Me.tableRazduzniList.P_SAMOKOL2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOUCD3Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOUCD3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOUCD3Null()
            Me(Me.tableRazduzniList.P_SAMOUCD3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMORBR3Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMORBR3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMORBR3Null()
            Me(Me.tableRazduzniList.P_SAMORBR3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOKOL3Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOKOL3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOKOL3Null()
            Me(Me.tableRazduzniList.P_SAMOKOL3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOUCD4Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOUCD4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOUCD4Null()
            Me(Me.tableRazduzniList.P_SAMOUCD4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_SAMORBR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMORBR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMORBR4' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMORBR4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMORBR4Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMORBR4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMORBR4Null()
            Me(Me.tableRazduzniList.P_SAMORBR4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_SAMOKOL4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOKOL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOKOL4' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOKOL4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_SAMOKOL4Null() As Boolean
            Return Me.IsNull(Me.tableRazduzniList.P_SAMOKOL4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_SAMOKOL4Null()
            Me(Me.tableRazduzniList.P_SAMOKOL4Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class RazduzniListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RazduzniListRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RazduzniListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RazduzniListRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class UpraviteljDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PARTNER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_PRIMALACOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_PRIMALACOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_DATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_OBRJED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_VDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_VD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_KONTOPARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_KONTOPAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_POS_SIFRAOSIGURANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_POS_SIFRAOSIGURANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_MJESEC_PUMPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_MJESEC_PUMPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMZ_GODINA_PISTOLJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMZ_GODINA_PISTOLJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_NC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_MARZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_MARZA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_VPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_VPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_MPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_TARIFA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POREZPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POREZPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_POREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_POREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZNVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZNV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZMARZAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZMARZAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZVPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZVPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZPOREZVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZPOREZV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_IZLAZMPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_IZLAZMPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RMS_DODATNIOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMS_DODATNIOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SifraHaustoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraHaustora
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KvadraturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKvadratura
            End Get
        End Property

        Public Event UpraviteljRowChanged As UpraviteljRowChangeEventHandler

        Public Event UpraviteljRowChanging As UpraviteljRowChangeEventHandler

        Public Event UpraviteljRowDeleting As UpraviteljRowChangeEventHandler
    End Class

    Public Delegate Sub UpraviteljRowChangeEventHandler(ByVal sender As Object, ByVal e As UpraviteljRowChangeEvent)

    Partial Public Class UpraviteljRow
        Inherits Global.System.Data.DataRow
        Private tableUpravitelj As UpraviteljDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUpravitelj = CType(Me.Table,UpraviteljDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PARTNER() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_PARTNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PARTNER' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_PARTNERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PARTNERNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_PARTNERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PARTNERNull()
            Me(Me.tableUpravitelj.RMZ_PARTNERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_PRIMALACOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_PRIMALACOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_PRIMALACOPIS' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_PRIMALACOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_PRIMALACOPISNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_PRIMALACOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_PRIMALACOPISNull()
            Me(Me.tableUpravitelj.RMZ_PRIMALACOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATDOK' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATDOKNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATDOKNull()
            Me(Me.tableUpravitelj.RMZ_DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_OBRJED' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_OBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_OBRJEDNull()
            Me(Me.tableUpravitelj.RMZ_OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_VD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_VDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_VD' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_VDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_VDNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_VDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_VDNull()
            Me(Me.tableUpravitelj.RMZ_VDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_KONTOPAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_KONTOPARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_KONTOPAR' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_KONTOPARColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_KONTOPARNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_KONTOPARColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_KONTOPARNull()
            Me(Me.tableUpravitelj.RMZ_KONTOPARColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_POS_SIFRAOSIGURANJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_POS_SIFRAOSIGURANJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_POS_SIFRAOSIGURANJA' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_POS_SIFRAOSIGURANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_POS_SIFRAOSIGURANJANull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_POS_SIFRAOSIGURANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_POS_SIFRAOSIGURANJANull()
            Me(Me.tableUpravitelj.RMZ_POS_SIFRAOSIGURANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_MJESEC_PUMPA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_MJESEC_PUMPAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_MJESEC_PUMPA' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_MJESEC_PUMPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_MJESEC_PUMPANull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_MJESEC_PUMPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_MJESEC_PUMPANull()
            Me(Me.tableUpravitelj.RMZ_MJESEC_PUMPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_GODINA_PISTOLJ() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMZ_GODINA_PISTOLJColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_GODINA_PISTOLJ' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMZ_GODINA_PISTOLJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_GODINA_PISTOLJNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMZ_GODINA_PISTOLJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_GODINA_PISTOLJNull()
            Me(Me.tableUpravitelj.RMZ_GODINA_PISTOLJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_SIFRA' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_SIFRANull()
            Me(Me.tableUpravitelj.RMS_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_IZLAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZ' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_IZLAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_IZLAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNull()
            Me(Me.tableUpravitelj.RMS_IZLAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_NC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_NCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_NC' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_NCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_NCNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_NCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_NCNull()
            Me(Me.tableUpravitelj.RMS_NCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_MARZA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_MARZAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_MARZA' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_MARZAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_MARZANull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_MARZAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_MARZANull()
            Me(Me.tableUpravitelj.RMS_MARZAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_VPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_VPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_VPC' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_VPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_VPCNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_VPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_VPCNull()
            Me(Me.tableUpravitelj.RMS_VPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_MPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_MPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_MPC' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_MPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_MPCNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_MPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_MPCNull()
            Me(Me.tableUpravitelj.RMS_MPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_TARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_TARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_TARIFA' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_TARIFAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_TARIFANull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_TARIFAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_TARIFANull()
            Me(Me.tableUpravitelj.RMS_TARIFAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POREZPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_POREZPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POREZPOS' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_POREZPOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POREZPOSNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_POREZPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POREZPOSNull()
            Me(Me.tableUpravitelj.RMS_POREZPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_POREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POREZ' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_POREZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POREZNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_POREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POREZNull()
            Me(Me.tableUpravitelj.RMS_POREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZNV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_IZLAZNVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZNV' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_IZLAZNVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNVNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_IZLAZNVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNVNull()
            Me(Me.tableUpravitelj.RMS_IZLAZNVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZMARZAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_IZLAZMARZAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZMARZAV' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_IZLAZMARZAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZMARZAVNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_IZLAZMARZAVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZMARZAVNull()
            Me(Me.tableUpravitelj.RMS_IZLAZMARZAVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZVPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_IZLAZVPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZVPV' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_IZLAZVPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZVPVNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_IZLAZVPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZVPVNull()
            Me(Me.tableUpravitelj.RMS_IZLAZVPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZPOREZV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_IZLAZPOREZVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZPOREZV' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_IZLAZPOREZVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZPOREZVNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_IZLAZPOREZVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZPOREZVNull()
            Me(Me.tableUpravitelj.RMS_IZLAZPOREZVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZMPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_IZLAZMPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZMPV' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_IZLAZMPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZMPVNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_IZLAZMPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZMPVNull()
            Me(Me.tableUpravitelj.RMS_IZLAZMPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_DODATNIOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.RMS_DODATNIOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_DODATNIOPIS' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.RMS_DODATNIOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_DODATNIOPISNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.RMS_DODATNIOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_DODATNIOPISNull()
            Me(Me.tableUpravitelj.RMS_DODATNIOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.AdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresa' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.AdresaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresaNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.AdresaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresaNull()
            Me(Me.tableUpravitelj.AdresaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SifraHaustora() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.SifraHaustoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SifraHaustora' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.SifraHaustoraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSifraHaustoraNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.SifraHaustoraColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSifraHaustoraNull()
            Me(Me.tableUpravitelj.SifraHaustoraColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kvadratura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpravitelj.KvadraturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kvadratura' in table 'Upravitelj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpravitelj.KvadraturaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKvadraturaNull() As Boolean
            Return Me.IsNull(Me.tableUpravitelj.KvadraturaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKvadraturaNull()
            Me(Me.tableUpravitelj.KvadraturaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class UpraviteljRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UpraviteljRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UpraviteljRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UpraviteljRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class RNServisaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRMZ_DOK = MyBase.Columns("RMZ_DOK")
            Me.columnRMZ_DATDOK = MyBase.Columns("RMZ_DATDOK")
            Me.columnRMZ_DOKPRATECI = MyBase.Columns("RMZ_DOKPRATECI")
            Me.columnRMZ_DATDOKPRATECI = MyBase.Columns("RMZ_DATDOKPRATECI")
            Me.columnRMZ_NAPOMENA = MyBase.Columns("RMZ_NAPOMENA")
            Me.columnNarucilac = MyBase.Columns("Narucilac")
            Me.columnServiser = MyBase.Columns("Serviser")
            Me.columnSaSkladistaFaktura = MyBase.Columns("SaSkladistaFaktura")
            Me.columnRMS_SIFRA = MyBase.Columns("RMS_SIFRA")
            Me.columnART_NAZIV = MyBase.Columns("ART_NAZIV")
            Me.columnART_JM = MyBase.Columns("ART_JM")
            Me.columnRMS_IZLAZ = MyBase.Columns("RMS_IZLAZ")
            Me.columnRMS_SERBR = MyBase.Columns("RMS_SERBR")
            Me.columnRMS_STATUS_Ugradjeno = MyBase.Columns("RMS_STATUS_Ugradjeno")
            Me.columnRMS_POS_PRINTORDER_UGaranciji = MyBase.Columns("RMS_POS_PRINTORDER_UGaranciji")
            Me.columnGARANCIJA = MyBase.Columns("GARANCIJA")
            Me.columnJUZER = MyBase.Columns("JUZER")
            Me.columnOZNAKA = MyBase.Columns("OZNAKA")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRMZ_DOK = New Global.System.Data.DataColumn("RMZ_DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DOK)
            Me.columnRMZ_DATDOK = New Global.System.Data.DataColumn("RMZ_DATDOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATDOK)
            Me.columnRMZ_DOKPRATECI = New Global.System.Data.DataColumn("RMZ_DOKPRATECI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DOKPRATECI)
            Me.columnRMZ_DATDOKPRATECI = New Global.System.Data.DataColumn("RMZ_DATDOKPRATECI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_DATDOKPRATECI)
            Me.columnRMZ_NAPOMENA = New Global.System.Data.DataColumn("RMZ_NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMZ_NAPOMENA)
            Me.columnNarucilac = New Global.System.Data.DataColumn("Narucilac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNarucilac)
            Me.columnServiser = New Global.System.Data.DataColumn("Serviser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiser)
            Me.columnSaSkladistaFaktura = New Global.System.Data.DataColumn("SaSkladistaFaktura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaSkladistaFaktura)
            Me.columnRMS_SIFRA = New Global.System.Data.DataColumn("RMS_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_SIFRA)
            Me.columnART_NAZIV = New Global.System.Data.DataColumn("ART_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_NAZIV)
            Me.columnART_JM = New Global.System.Data.DataColumn("ART_JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_JM)
            Me.columnRMS_IZLAZ = New Global.System.Data.DataColumn("RMS_IZLAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_IZLAZ)
            Me.columnRMS_SERBR = New Global.System.Data.DataColumn("RMS_SERBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_SERBR)
            Me.columnRMS_STATUS_Ugradjeno = New Global.System.Data.DataColumn("RMS_STATUS_Ugradjeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_STATUS_Ugradjeno)
            Me.columnRMS_POS_PRINTORDER_UGaranciji = New Global.System.Data.DataColumn("RMS_POS_PRINTORDER_UGaranciji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMS_POS_PRINTORDER_UGaranciji)
            Me.columnGARANCIJA = New Global.System.Data.DataColumn("GARANCIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGARANCIJA)
            Me.columnJUZER = New Global.System.Data.DataColumn("JUZER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUZER)
            Me.columnOZNAKA = New Global.System.Data.DataColumn("OZNAKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZNAKA)
        End Sub
    End Class

    Partial Public Class RNServisaRow
        Inherits Global.System.Data.DataRow
        Private tableRNServisa As RNServisaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRNServisa = CType(Me.Table,RNServisaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMZ_DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DOK' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMZ_DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DOKNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMZ_DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DOKNull()
            Me(Me.tableRNServisa.RMZ_DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATDOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMZ_DATDOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATDOK' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMZ_DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATDOKNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMZ_DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATDOKNull()
            Me(Me.tableRNServisa.RMZ_DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DOKPRATECI() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMZ_DOKPRATECIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DOKPRATECI' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMZ_DOKPRATECIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMZ_DOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DOKPRATECINull()
            Me(Me.tableRNServisa.RMZ_DOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_DATDOKPRATECI() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMZ_DATDOKPRATECIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_DATDOKPRATECI' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMZ_DATDOKPRATECIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_DATDOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMZ_DATDOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_DATDOKPRATECINull()
            Me(Me.tableRNServisa.RMZ_DATDOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMZ_NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMZ_NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMZ_NAPOMENA' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMZ_NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMZ_NAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMZ_NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMZ_NAPOMENANull()
            Me(Me.tableRNServisa.RMZ_NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Narucilac() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.NarucilacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Narucilac' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.NarucilacColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNarucilacNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.NarucilacColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNarucilacNull()
            Me(Me.tableRNServisa.NarucilacColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serviser() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.ServiserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serviser' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.ServiserColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiserNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.ServiserColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiserNull()
            Me(Me.tableRNServisa.ServiserColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaSkladistaFaktura() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.SaSkladistaFakturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaSkladistaFaktura' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.SaSkladistaFakturaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaSkladistaFakturaNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.SaSkladistaFakturaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaSkladistaFakturaNull()
            Me(Me.tableRNServisa.SaSkladistaFakturaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMS_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_SIFRA' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMS_SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMS_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_SIFRANull()
            Me(Me.tableRNServisa.RMS_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.ART_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_NAZIV' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.ART_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.ART_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_NAZIVNull()
            Me(Me.tableRNServisa.ART_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.ART_JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_JM' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.ART_JMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_JMNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.ART_JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_JMNull()
            Me(Me.tableRNServisa.ART_JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_IZLAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMS_IZLAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_IZLAZ' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMS_IZLAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_IZLAZNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMS_IZLAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_IZLAZNull()
            Me(Me.tableRNServisa.RMS_IZLAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_SERBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMS_SERBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_SERBR' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMS_SERBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_SERBRNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMS_SERBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_SERBRNull()
            Me(Me.tableRNServisa.RMS_SERBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_STATUS_Ugradjeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMS_STATUS_UgradjenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_STATUS_Ugradjeno' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMS_STATUS_UgradjenoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_STATUS_UgradjenoNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMS_STATUS_UgradjenoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_STATUS_UgradjenoNull()
            Me(Me.tableRNServisa.RMS_STATUS_UgradjenoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RMS_POS_PRINTORDER_UGaranciji() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.RMS_POS_PRINTORDER_UGarancijiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMS_POS_PRINTORDER_UGaranciji' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.RMS_POS_PRINTORDER_UGarancijiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRMS_POS_PRINTORDER_UGarancijiNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.RMS_POS_PRINTORDER_UGarancijiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRMS_POS_PRINTORDER_UGarancijiNull()
            Me(Me.tableRNServisa.RMS_POS_PRINTORDER_UGarancijiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GARANCIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.GARANCIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GARANCIJA' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.GARANCIJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGARANCIJANull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.GARANCIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGARANCIJANull()
            Me(Me.tableRNServisa.GARANCIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUZER() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.JUZERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUZER' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.JUZERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUZERNull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.JUZERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUZERNull()
            Me(Me.tableRNServisa.JUZERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZNAKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRNServisa.OZNAKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZNAKA' in table 'RNServisa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRNServisa.OZNAKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZNAKANull() As Boolean
            Return Me.IsNull(Me.tableRNServisa.OZNAKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZNAKANull()
            Me(Me.tableRNServisa.OZNAKAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class eKUFDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnA = MyBase.Columns("A")
            Me.columnB = MyBase.Columns("B")
            Me.columnC = MyBase.Columns("C")
            Me.columnD = MyBase.Columns("D")
            Me.columnE = MyBase.Columns("E")
            Me.columnF = MyBase.Columns("F")
            Me.columnG = MyBase.Columns("G")
            Me.columnH = MyBase.Columns("H")
            Me.columnI = MyBase.Columns("I")
            Me.columnJ = MyBase.Columns("J")
            Me.columnK = MyBase.Columns("K")
            Me.columnL = MyBase.Columns("L")
            Me.columnM = MyBase.Columns("M")
            Me.columnN = MyBase.Columns("N")
            Me.columnO = MyBase.Columns("O")
            Me.columnP = MyBase.Columns("P")
            Me.columnQ = MyBase.Columns("Q")
            Me.columnR = MyBase.Columns("R")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
        End Sub
    End Class

    Public Delegate Sub eKUFRowChangeEventHandler(ByVal sender As Object, ByVal e As eKUFRowChangeEvent)

    Partial Public Class eKUFRow
        Inherits Global.System.Data.DataRow
        Private tableeKUF As eKUFDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeKUF = CType(Me.Table,eKUFDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.AColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsANull() As Boolean
            Return Me.IsNull(Me.tableeKUF.AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetANull()
            Me(Me.tableeKUF.AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBNull()
            Me(Me.tableeKUF.BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCNull()
            Me(Me.tableeKUF.CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNull()
            Me(Me.tableeKUF.DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'eKUF' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.EColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENull() As Boolean
            Return Me.IsNull(Me.tableeKUF.EColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENull()
            Me(Me.tableeKUF.EColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.FColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.FColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.FColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFNull()
            Me(Me.tableeKUF.FColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.GColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.GColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.GColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNull()
            Me(Me.tableeKUF.GColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.HColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.HColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNull()
            Me(Me.tableeKUF.HColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINull() As Boolean
            Return Me.IsNull(Me.tableeKUF.IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINull()
            Me(Me.tableeKUF.IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property J() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.JColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'J' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.JColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.JColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJNull()
            Me(Me.tableeKUF.JColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.KColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.KColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.KColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKNull()
            Me(Me.tableeKUF.KColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.LColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.LColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.LColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLNull()
            Me(Me.tableeKUF.LColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.MColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.MColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.MColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNull()
            Me(Me.tableeKUF.MColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.NColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.NColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.NColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNNull()
            Me(Me.tableeKUF.NColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsONull() As Boolean
            Return Me.IsNull(Me.tableeKUF.OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetONull()
            Me(Me.tableeKUF.OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.PColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.PColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.PColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNull()
            Me(Me.tableeKUF.PColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.QColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.QColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.QColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQNull()
            Me(Me.tableeKUF.QColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.RColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.RColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNull() As Boolean
            Return Me.IsNull(Me.tableeKUF.RColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNull()
            Me(Me.tableeKUF.RColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableeKUF.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'eKUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeKUF.GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPANull() As Boolean
            Return Me.IsNull(Me.tableeKUF.GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPANull()
            Me(Me.tableeKUF.GRUPAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class eKUFRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As eKUFRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As eKUFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As eKUFRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class ZahjtevZaOvjeravanjeDTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUCILAC_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCILAC_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUCILAC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCILAC_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUCILAC_ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCILAC_ADRESA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUCILAC_TELEFONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCILAC_TELEFON
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUCILAC_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCILAC_EMAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NARUCILAC_KONTAKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCILAC_KONTAKT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_PROIZVODJACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_PROIZVODJAC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_TIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_TIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_SERIJSKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_SERIJSKI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_KLASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_KLASA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_PODRUCJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_PODRUCJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_MJESTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_MJESTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJERILO_OZNAKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERILO_OZNAKA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOK
            End Get
        End Property
    End Class

    Public Delegate Sub ZahjtevZaOvjeravanjeDTRowChangeEventHandler(ByVal sender As Object, ByVal e As ZahjtevZaOvjeravanjeDTRowChangeEvent)

    Partial Public Class ZahjtevZaOvjeravanjeDTRow
        Inherits Global.System.Data.DataRow
        Private tableZahjtevZaOvjeravanjeDT As ZahjtevZaOvjeravanjeDTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZahjtevZaOvjeravanjeDT = CType(Me.Table,ZahjtevZaOvjeravanjeDTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NARUCILAC_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUCILAC_NAZIV' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUCILAC_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUCILAC_NAZIVNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NARUCILAC_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUCILAC_ID' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUCILAC_IDNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUCILAC_IDNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NARUCILAC_ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUCILAC_ADRESA' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUCILAC_ADRESANull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUCILAC_ADRESANull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NARUCILAC_TELEFON() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_TELEFONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUCILAC_TELEFON' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_TELEFONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUCILAC_TELEFONNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_TELEFONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUCILAC_TELEFONNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_TELEFONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NARUCILAC_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUCILAC_EMAIL' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_EMAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUCILAC_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUCILAC_EMAILNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_EMAILColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NARUCILAC_KONTAKT() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_KONTAKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUCILAC_KONTAKT' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_KONTAKTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNARUCILAC_KONTAKTNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_KONTAKTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNARUCILAC_KONTAKTNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NARUCILAC_KONTAKTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_NAZIV' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_NAZIVNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_PROIZVODJAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PROIZVODJACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_PROIZVODJAC' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PROIZVODJACColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_PROIZVODJACNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PROIZVODJACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_PROIZVODJACNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PROIZVODJACColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_TIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_TIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_TIP' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_TIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_TIPNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_TIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_TIPNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_TIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_SERIJSKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_SERIJSKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_SERIJSKI' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_SERIJSKIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_SERIJSKINull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_SERIJSKIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_SERIJSKINull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_SERIJSKIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_KLASA() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_KLASAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_KLASA' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_KLASAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_KLASANull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_KLASAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_KLASANull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_KLASAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_PODRUCJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PODRUCJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_PODRUCJE' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PODRUCJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_PODRUCJENull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PODRUCJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_PODRUCJENull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_PODRUCJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_MJESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_MJESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_MJESTO' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_MJESTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_MJESTONull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_MJESTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_MJESTONull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_MJESTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJERILO_OZNAKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_OZNAKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJERILO_OZNAKA' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_OZNAKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJERILO_OZNAKANull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_OZNAKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJERILO_OZNAKANull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.MJERILO_OZNAKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAPOMENA' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAPOMENANull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOK' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOKNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOKNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATDOK' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATDOKNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATDOKNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERVISER() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.SERVISERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVISER' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.SERVISERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERVISERNull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.SERVISERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERVISERNull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.SERVISERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPISKVARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.OPISKVARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPISKVARA' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.OPISKVARAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPISKVARANull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.OPISKVARAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPISKVARANull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.OPISKVARAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZERVNI() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.REZERVNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZERVNI' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.REZERVNIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZERVNINull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.REZERVNIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZERVNINull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.REZERVNIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahjtevZaOvjeravanjeDT.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'ZahjtevZaOvjeravanjeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahjtevZaOvjeravanjeDT.GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPANull() As Boolean
            Return Me.IsNull(Me.tableZahjtevZaOvjeravanjeDT.GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPANull()
            Me(Me.tableZahjtevZaOvjeravanjeDT.GRUPAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ZahjtevZaOvjeravanjeDTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ZahjtevZaOvjeravanjeDTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ZahjtevZaOvjeravanjeDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ZahjtevZaOvjeravanjeDTRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PolitikeDTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KATEGORIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKATEGORIJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTPOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARZAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARZAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTRACUNICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTRACUNICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POPUSTOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUSTOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKATEGORIJA = MyBase.Columns("KATEGORIJA")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnJM = MyBase.Columns("JM")
            Me.columnKOL = MyBase.Columns("KOL")
            Me.columnMPC = MyBase.Columns("MPC")
            Me.columnPOPUSTPOS = MyBase.Columns("POPUSTPOS")
            Me.columnMARZAV = MyBase.Columns("MARZAV")
            Me.columnMPV = MyBase.Columns("MPV")
            Me.columnPOPUSTV = MyBase.Columns("POPUSTV")
            Me.columnPOPUSTRACUNICA = MyBase.Columns("POPUSTRACUNICA")
            Me.columnPOPUSTOPIS = MyBase.Columns("POPUSTOPIS")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKATEGORIJA = New Global.System.Data.DataColumn("KATEGORIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKATEGORIJA)
            Me.columnGRUPA = New Global.System.Data.DataColumn("GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnKOL = New Global.System.Data.DataColumn("KOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOL)
            Me.columnMPC = New Global.System.Data.DataColumn("MPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPC)
            Me.columnPOPUSTPOS = New Global.System.Data.DataColumn("POPUSTPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTPOS)
            Me.columnMARZAV = New Global.System.Data.DataColumn("MARZAV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARZAV)
            Me.columnMPV = New Global.System.Data.DataColumn("MPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPV)
            Me.columnPOPUSTV = New Global.System.Data.DataColumn("POPUSTV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTV)
            Me.columnPOPUSTRACUNICA = New Global.System.Data.DataColumn("POPUSTRACUNICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTRACUNICA)
            Me.columnPOPUSTOPIS = New Global.System.Data.DataColumn("POPUSTOPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUSTOPIS)
        End Sub
    End Class

    Partial Public Class PolitikeDTRow
        Inherits Global.System.Data.DataRow
        Private tablePolitikeDT As PolitikeDTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePolitikeDT = CType(Me.Table,PolitikeDTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KATEGORIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.KATEGORIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KATEGORIJA' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.KATEGORIJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKATEGORIJANull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.KATEGORIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKATEGORIJANull()
            Me(Me.tablePolitikeDT.KATEGORIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPANull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPANull()
            Me(Me.tablePolitikeDT.GRUPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIFRA' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRANull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRANull()
            Me(Me.tablePolitikeDT.SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAZIV' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAZIVNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAZIVNull()
            Me(Me.tablePolitikeDT.NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.JMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMNull()
            Me(Me.tablePolitikeDT.JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.KOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOL' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.KOLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.KOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLNull()
            Me(Me.tablePolitikeDT.KOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.MPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPC' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.MPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPCNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.MPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPCNull()
            Me(Me.tablePolitikeDT.MPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POPUSTPOS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.POPUSTPOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTPOS' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.POPUSTPOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTPOSNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.POPUSTPOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTPOSNull()
            Me(Me.tablePolitikeDT.POPUSTPOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARZAV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.MARZAVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARZAV' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.MARZAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARZAVNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.MARZAVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARZAVNull()
            Me(Me.tablePolitikeDT.MARZAVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.MPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPV' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.MPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPVNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.MPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPVNull()
            Me(Me.tablePolitikeDT.MPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POPUSTV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.POPUSTVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTV' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.POPUSTVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTVNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.POPUSTVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTVNull()
            Me(Me.tablePolitikeDT.POPUSTVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POPUSTRACUNICA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.POPUSTRACUNICAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTRACUNICA' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.POPUSTRACUNICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTRACUNICANull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.POPUSTRACUNICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTRACUNICANull()
            Me(Me.tablePolitikeDT.POPUSTRACUNICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POPUSTOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePolitikeDT.POPUSTOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTOPIS' in table 'PolitikeDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePolitikeDT.POPUSTOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOPUSTOPISNull() As Boolean
            Return Me.IsNull(Me.tablePolitikeDT.POPUSTOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOPUSTOPISNull()
            Me(Me.tablePolitikeDT.POPUSTOPISColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class NarucenoIsporucenoDTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGRUPA1 = MyBase.Columns("GRUPA1")
            Me.columnGRUPA2 = MyBase.Columns("GRUPA2")
            Me.columnGRUPA3 = MyBase.Columns("GRUPA3")
            Me.columnGRUPA4 = MyBase.Columns("GRUPA4")
            Me.columnDOK = MyBase.Columns("DOK")
            Me.columnDATDOK = MyBase.Columns("DATDOK")
            Me.columnVRSTADOK = MyBase.Columns("VRSTADOK")
            Me.columnUG = MyBase.Columns("UG")
            Me.columnNA = MyBase.Columns("NA")
            Me.columnPO = MyBase.Columns("PO")
            Me.columnIS = MyBase.Columns("IS")
            Me.columnRA = MyBase.Columns("RA")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnKATBR = MyBase.Columns("KATBR")
            Me.columnJM = MyBase.Columns("JM")
            Me.columnUG_KM = MyBase.Columns("UG_KM")
            Me.columnNA_KM = MyBase.Columns("NA_KM")
            Me.columnPO_KM = MyBase.Columns("PO_KM")
            Me.columnIS_KM = MyBase.Columns("IS_KM")
            Me.columnRA_KM = MyBase.Columns("RA_KM")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGRUPA1 = New Global.System.Data.DataColumn("GRUPA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA1)
            Me.columnGRUPA2 = New Global.System.Data.DataColumn("GRUPA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA2)
            Me.columnGRUPA3 = New Global.System.Data.DataColumn("GRUPA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA3)
            Me.columnGRUPA4 = New Global.System.Data.DataColumn("GRUPA4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA4)
            Me.columnDOK = New Global.System.Data.DataColumn("DOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOK)
            Me.columnDATDOK = New Global.System.Data.DataColumn("DATDOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATDOK)
            Me.columnVRSTADOK = New Global.System.Data.DataColumn("VRSTADOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTADOK)
            Me.columnUG = New Global.System.Data.DataColumn("UG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG)
            Me.columnNA = New Global.System.Data.DataColumn("NA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA)
            Me.columnPO = New Global.System.Data.DataColumn("PO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO)
            Me.columnIS = New Global.System.Data.DataColumn("IS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS)
            Me.columnRA = New Global.System.Data.DataColumn("RA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRA)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnKATBR = New Global.System.Data.DataColumn("KATBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKATBR)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnUG_KM = New Global.System.Data.DataColumn("UG_KM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_KM)
            Me.columnNA_KM = New Global.System.Data.DataColumn("NA_KM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_KM)
            Me.columnPO_KM = New Global.System.Data.DataColumn("PO_KM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO_KM)
            Me.columnIS_KM = New Global.System.Data.DataColumn("IS_KM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_KM)
            Me.columnRA_KM = New Global.System.Data.DataColumn("RA_KM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRA_KM)
        End Sub
    End Class

    Public Delegate Sub NarucenoIsporucenoDTRowChangeEventHandler(ByVal sender As Object, ByVal e As NarucenoIsporucenoDTRowChangeEvent)

    Partial Public Class NarucenoIsporucenoDTRow
        Inherits Global.System.Data.DataRow
        Private tableNarucenoIsporucenoDT As NarucenoIsporucenoDTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNarucenoIsporucenoDT = CType(Me.Table,NarucenoIsporucenoDTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.GRUPA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA1' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.GRUPA1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPA1Null() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.GRUPA1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPA1Null()
            Me(Me.tableNarucenoIsporucenoDT.GRUPA1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.GRUPA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA2' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.GRUPA2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPA2Null() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.GRUPA2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPA2Null()
            Me(Me.tableNarucenoIsporucenoDT.GRUPA2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.GRUPA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA3' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.GRUPA3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPA3Null() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.GRUPA3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPA3Null()
            Me(Me.tableNarucenoIsporucenoDT.GRUPA3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA4() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.GRUPA4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA4' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.GRUPA4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPA4Null() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.GRUPA4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPA4Null()
            Me(Me.tableNarucenoIsporucenoDT.GRUPA4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOK' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOKNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOKNull()
            Me(Me.tableNarucenoIsporucenoDT.DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATDOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.DATDOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATDOK' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATDOKNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATDOKNull()
            Me(Me.tableNarucenoIsporucenoDT.DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VRSTADOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.VRSTADOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRSTADOK' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.VRSTADOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVRSTADOKNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.VRSTADOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVRSTADOKNull()
            Me(Me.tableNarucenoIsporucenoDT.VRSTADOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.UGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.UGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.UGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGNull()
            Me(Me.tableNarucenoIsporucenoDT.UGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.NAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NA' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.NAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNANull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.NAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNANull()
            Me(Me.tableNarucenoIsporucenoDT.NAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PO() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.POColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.POColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPONull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.POColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPONull()
            Me(Me.tableNarucenoIsporucenoDT.POColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _IS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.ISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IS' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.ISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.ISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISNull()
            Me(Me.tableNarucenoIsporucenoDT.ISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.RAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RA' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.RAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRANull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.RAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRANull()
            Me(Me.tableNarucenoIsporucenoDT.RAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIFRA' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRANull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRANull()
            Me(Me.tableNarucenoIsporucenoDT.SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KATBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.KATBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KATBR' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.KATBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKATBRNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.KATBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKATBRNull()
            Me(Me.tableNarucenoIsporucenoDT.KATBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.JMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMNull()
            Me(Me.tableNarucenoIsporucenoDT.JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_KM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.UG_KMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_KM' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.UG_KMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_KMNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.UG_KMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_KMNull()
            Me(Me.tableNarucenoIsporucenoDT.UG_KMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NA_KM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.NA_KMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NA_KM' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.NA_KMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNA_KMNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.NA_KMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNA_KMNull()
            Me(Me.tableNarucenoIsporucenoDT.NA_KMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PO_KM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.PO_KMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO_KM' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.PO_KMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPO_KMNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.PO_KMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPO_KMNull()
            Me(Me.tableNarucenoIsporucenoDT.PO_KMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_KM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.IS_KMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IS_KM' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.IS_KMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIS_KMNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.IS_KMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIS_KMNull()
            Me(Me.tableNarucenoIsporucenoDT.IS_KMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RA_KM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNarucenoIsporucenoDT.RA_KMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RA_KM' in table 'NarucenoIsporucenoDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNarucenoIsporucenoDT.RA_KMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRA_KMNull() As Boolean
            Return Me.IsNull(Me.tableNarucenoIsporucenoDT.RA_KMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRA_KMNull()
            Me(Me.tableNarucenoIsporucenoDT.RA_KMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class NarucenoIsporucenoDTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NarucenoIsporucenoDTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NarucenoIsporucenoDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NarucenoIsporucenoDTRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
