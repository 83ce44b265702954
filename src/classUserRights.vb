' Two data holders are filled from DataTable rows: classUserRights carries one user's permissions
' for one firm, mostly as Short flags plus card and fixed-location fields, and classUserSettings
' carries one named setting with two values for a user and form. Each class has a Friend Shared
' loader that walks every row of the given table, copies named columns into a new instance, and
' adds it to a typed collection under a string key. Rights are keyed by firm, and settings by
' user, form and setting name joined with "|". Columns assigned without ToString or NullToPrazno
' must not hold DBNull, since converting DBNull to Short, Boolean or String raises
' InvalidCastException.
Imports System.Data.SqlClient

''' <summary>
''' Prava korisnika
''' </summary>
Public Class classUserRights
    Implements IDisposable
    ''' <summary>
    ''' These identify the user and firm a rights record belongs to; the loader also uses Firma as
    ''' the record's collection key.
    ''' </summary>
    Public Property UserID As String
    Public Property Firma As String
    Public Property IsAdmin As Boolean


    ''' <summary>
    ''' Menu-level flags, each filled from the matching UR_MNU_ column; an instance built by a
    ''' constructor starts them all at 0.
    ''' </summary>
    Public Property mnuGK As Short
    Public Property mnuVP As Short
    Public Property mnuMP As Short
    Public Property mnuPRO As Short
    Public Property mnuSS As Short
    Public Property mnuSIF As Short
    Public Property mnuPlate As Short
    Public Property mnuAlati As Short
    Public Property mnuWeb As Short
    Public Property mnuStat As Short
    Public Property mnuAutoServis As Short
    Public Property mnuHotel As Short
    Public Property mnuReal As Short
    Public Property mnuTravel As Short
    Public Property mnuBuild As Short
    Public Property mnuAdd1 As Short
    Public Property mnuAdd2 As Short
    Public Property mnuAdd3 As Short
    Public Property mnuAdd4 As Short

    ''' <summary>
    ''' Document- and function-level flags, each filled from the UR_ column of the same name in
    ''' capitals.
    ''' </summary>
    Public Property Sistemski As Short
    Public Property PovratNaloga As Short
    Public Property GK As Short
    Public Property Kalkulacije As Short
    Public Property Predracuni As Short
    Public Property Racuni As Short
    Public Property ELPOS As Short
    Public Property Nivelacije As Short
    Public Property Inventure As Short
    Public Property Prijenosnice As Short
    Public Property DefSkladista As Short
    Public Property OstaliDokumenti As Short
    Public Property Ambalaza As Short
    Public Property Uprosjecenje As Short
    Public Property RadniServisi As Short
    Public Property RadniNalozi As Short
    Public Property Sifrarnici As Short
    Public Property Cjenovnici As Short
    Public Property UlazSiS As Short
    Public Property Profit As Short
    Public Property Rabat_Kolicina As Short

    ''' <summary>
    ''' These two strings come from columns the loader passes through NullToPrazno, as it does
    ''' FiksnaLokacijaObiljezje, unlike the Short and Boolean columns.
    ''' </summary>
    Public Property BrojKartice As String
    Public Property KodKartice As String

    Public Property Pravo1 As Short
    Public Property Pravo2 As Short
    Public Property Pravo3 As Short
    Public Property Pravo4 As Short
    Public Property Pravo5 As Short
    Public Property Pravo6 As Short

    Public Property IsFiksnaLokacija As Boolean
    Public Property FiksnaLokacijaObiljezje As String

#Region " IDisposable Support "
    Private disposedValue As Boolean = False        ' To detect redundant calls
    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The block is empty, so nothing is released; only the flag below changes, and the
        ' object's properties stay readable after Dispose.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Only UserID is set; IsAdmin stays False and every Short right stays 0 until assigned.
    ''' </summary>
    Public Sub New(user As String)
        Me.UserID = user
    End Sub





    ''' <summary>
    ''' Builds one classUserRights per row, in row order; an empty table yields an empty collection.
    ''' </summary>
    Friend Shared Function UserRights_Col_iz_DataTable(xDT As DataTable) As colUserRights
        Dim iPrava As classUserRights
        Dim col1 As New colUserRights

        For Each ROX As DataRow In xDT.Rows
            iPrava = New classUserRights
            ' ToString turns a DBNull UserID into an empty string instead of throwing.
            iPrava.UserID = ROX("UserID").ToString
            iPrava.Firma = ROX("FirmaID")
            ' The column value is converted implicitly, so a numeric 0 becomes False and any other
            ' number becomes True.
            iPrava.IsAdmin = ROX("UR_IsADMIN")
            iPrava.mnuGK = ROX("UR_MNU_GK")
            iPrava.mnuVP = ROX("UR_MNU_VP")
            iPrava.mnuMP = ROX("UR_MNU_MP")
            iPrava.mnuPRO = ROX("UR_MNU_PRO")
            iPrava.mnuSS = ROX("UR_MNU_SS")
            iPrava.mnuSIF = ROX("UR_MNU_SIF")
            iPrava.mnuPlate = ROX("UR_MNU_PLATE")
            iPrava.mnuAlati = ROX("UR_MNU_ALATI")
            iPrava.mnuWeb = ROX("UR_MNU_WEB")
            iPrava.mnuStat = ROX("UR_MNU_STAT")
            iPrava.mnuAutoServis = ROX("UR_MNU_AUTOSERVIS")
            iPrava.mnuHotel = ROX("UR_MNU_HOTEL")
            iPrava.mnuReal = ROX("UR_MNU_REAL")
            iPrava.mnuTravel = ROX("UR_MNU_TRAVEL")
            iPrava.mnuBuild = ROX("UR_MNU_BUILD")
            iPrava.mnuAdd1 = ROX("UR_MNU_ADD1")
            iPrava.mnuAdd2 = ROX("UR_MNU_ADD2")
            iPrava.mnuAdd3 = ROX("UR_MNU_ADD3")
            iPrava.mnuAdd4 = ROX("UR_MNU_ADD4")

            iPrava.Sistemski = ROX("UR_SISTEMSKI")
            iPrava.PovratNaloga = ROX("UR_POVRATNALOGA")
            iPrava.GK = ROX("UR_GK")
            iPrava.Kalkulacije = ROX("UR_KALKULACIJE")
            iPrava.Predracuni = ROX("UR_PREDRACUNI")
            iPrava.Racuni = ROX("UR_RACUNI")
            iPrava.ELPOS = ROX("UR_ELPOS")
            iPrava.Nivelacije = ROX("UR_NIVELACIJE")
            iPrava.Inventure = ROX("UR_INVENTURE")
            iPrava.Prijenosnice = ROX("UR_PRIJENOSNICE")
            iPrava.DefSkladista = ROX("UR_DEFSKLADISTA")
            iPrava.OstaliDokumenti = ROX("UR_OSTALIDOKUMENTI")
            iPrava.Ambalaza = ROX("UR_AMBALAZA")
            iPrava.Uprosjecenje = ROX("UR_UPROSJECENJE")
            iPrava.RadniServisi = ROX("UR_RADNISERVISI")
            iPrava.RadniNalozi = ROX("UR_RADNINALOZI")
            iPrava.Sifrarnici = ROX("UR_SIFRARNICI")
            iPrava.Cjenovnici = ROX("UR_CJENOVNICI")
            iPrava.UlazSiS = ROX("UR_ULAZSIS")
            iPrava.Profit = ROX("UR_PROFIT")
            iPrava.Rabat_Kolicina = ROX("UR_RABAT_KOLICINA")
            iPrava.BrojKartice = NullToPrazno(ROX("UR_BROJKARTICE"))
            iPrava.KodKartice = NullToPrazno(ROX("UR_KODKARTICE"))

            iPrava.Pravo1 = ROX("UR_PRAVO1")
            iPrava.Pravo2 = ROX("UR_PRAVO2")
            iPrava.Pravo3 = ROX("UR_PRAVO3")
            iPrava.Pravo4 = ROX("UR_PRAVO4")
            iPrava.Pravo5 = ROX("UR_PRAVO5")
            iPrava.Pravo6 = ROX("UR_PRAVO6")

            iPrava.IsFiksnaLokacija = ROX("UR_ISFiksnaLokacija")
            iPrava.FiksnaLokacijaObiljezje = NullToPrazno(ROX("UR_FiksnaLokacijaObiljezje"))
            ' The key is the firm alone, so rows for two users of the same firm would share one
            ' key.
            col1.Add(iPrava, iPrava.Firma)
            ' Dispose only sets the disposed flag, so the record just added to the collection
            ' keeps all its values and stays usable.
            iPrava.Dispose()
        Next
        Return col1
    End Function

End Class
''' <summary>
''' Postavke korisnika
''' </summary>
Public Class classUserSettings
    Public Sub New()

    End Sub

    Public Sub New(user As String)
        UserID = user
    End Sub

    ''' <summary>
    ''' This overload sets the user and form but leaves SettingName, Value1 and Value2 as Nothing.
    ''' </summary>
    Public Sub New(user As String, formX As String)
        UserID = user
        Forma = formX
    End Sub

    Private _userID As String
    Public Property UserID As String
        Get
            Return _userID
        End Get
        Set(value As String)
            _userID = value
        End Set
    End Property

    Private _Forma As String
    Public Property Forma As String
        Get
            Return _Forma
        End Get
        Set(value As String)
            _Forma = value
        End Set
    End Property

    Private _SettingName As String
    Public Property SettingName As String
        Get
            Return _SettingName
        End Get
        Set(value As String)
            _SettingName = value
        End Set
    End Property

    Private _value1 As String
    Public Property Value1 As String
        Get
            Return _value1
        End Get
        Set(value As String)
            _value1 = value
        End Set
    End Property

    Private _value2 As String
    Public Property Value2 As String
        Get
            Return _value2
        End Get
        Set(value As String)
            _value2 = value
        End Set
    End Property

    ''' <summary>
    ''' Builds one classUserSettings per row, in row order; an empty table gives an empty
    ''' collection.
    ''' </summary>
    Friend Shared Function UserSettings_Col_iz_DT(xDT As DataTable) As colUserSettings
        Dim col1 As New colUserSettings
        For Each row As DataRow In xDT.Rows

            Dim iSet As New classUserSettings
            iSet.UserID = row("UserID").ToString
            ' These four columns are converted to String implicitly, so each must be non-null,
            ' while UserID above tolerates DBNull through ToString.
            iSet.Forma = row("FormName")
            iSet.SettingName = row("SettingName")
            iSet.Value1 = row("Value1")
            iSet.Value2 = row("Value2")

            ' With UserID "7", Forma "frmMain" and SettingName "Grid", the key is
            ' "7|frmMain|Grid"; a "|" inside any part could make two different triples give the
            ' same key.
            col1.Add(iSet, iSet.UserID & "|" & iSet.Forma & "|" & iSet.SettingName)
        Next
        Return col1
    End Function
End Class
