' Sets up an invoice form in two stages that share state through its fields. The constructor
' suspends layout of LayoutStavki, caps the quantity decimal count, and builds the per-user XML
' layout paths. It then loads user settings and applies matching number formats to grid columns
' and edit boxes. The Load handler fills the year and TLV data and hides cost and margin columns
' from users without the Profit right, then resumes the layout the constructor suspended.
' FormClosing sets isLoading again and releases the form's DataTables.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Partial Public Class FaktureSchedule
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' The constructor calls PostaviFont only when this differs from 8, so 8 means no font change is
  ''' applied.
  ''' </summary>
  Private TrenutnaVelicinaFonta As Single = 8
  Private nizComboInfoFakt() As String = {LR(1142, -1), LR(1143, -1)}
  ''' <summary>
  ''' Each text gets its list position as a prefix ("0." to "4."), so the index shows in front of
  ''' the label.
  ''' </summary>
  Private nizIsporukeStatus() As String = {"0." & LR(1152, -1), "1." & LR(1153, -1), "2." & LR(1154, -1), "3." & LR(2343, -1), "4." & LR(1155, -1)}
  ''' <summary>
  ''' Load makes ceVPCPopust editable only while this keeps its wholesale value.
  ''' </summary>
  Private VrstaSkladista As VrsteSkladista = VrsteSkladista.VeleprodajnoSkladiste
  Private isLoading As Boolean = True
  ''' <summary>
  ''' The constructor fills this and the next path, keyed by the document kind's numeric value; if
  ''' that value were 3, this would end in "\Line_FaktZagSch_3.xml".
  ''' </summary>
  Private putDoXMLFaz As String = ""
  Private putDoXMLFas As String = ""
  ''' <summary>
  ''' Unlike the two paths above, this line-layout file is one fixed name, not keyed by document
  ''' kind.
  ''' </summary>
  Private putDoLayoutStavki As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_FaktSchLay.xml"
  Private dtZag As New DataTable
  Private dtSta As New DataTable
  Private myPRIKAZ As Short = 0
  Private trenutnoPravo As Short = 2
  Private dtTLV As New DataTable
  Private _Konto As Short = 0
  Private dtTenderi As New DataTable
  Private myZadnjaSifra As String = String.Empty
  Private myZadnjiNaziv As String = String.Empty
  Private myBarKodMultiplikator As Integer = 1
  Private myBarKodPopust As Decimal = 0D
  Private myOldSifra As String = String.Empty
  Private mySkladistePreuzimanja As String = String.Empty
  Private myUneseniBarKod As String = String.Empty
  Private bPodesioSelektiranO As Boolean = False
  Private bMijenjaoLayoutStavki As Boolean = False
  Private xDTGodine As New DataTable("Godine")
  Private bDodaoGodineKol As Boolean = False
  Friend HotelSklad As Integer = 0
  Private oldKupac As String = ""
  Private oldPrimalac As String = ""
  Private trenutniDelegatKonta As String = ""
  Private trenutnidelegatPartner As String = ""
  Private oldVozac As String = ""
  Private partnerKnjigaKIF As Short = 0
  Private partnerKnjigaKUF As Short = 0
  Private partnerPorukaUpozorenja As String = ""
  Private PartnerTipPartnera As String = ""
  Private DoneseniBrojFakture As String = ""
  Private _IZLAZ As Decimal = 0D
  Private _NC As Decimal = 0D
  Private _MARZAPOS As Decimal = 0D
  Private _MARZA As Decimal = 0D
  Private _VPC As Decimal = 0D
  Private _MPC As Decimal = 0D
  Private _POPUSTPOS As Decimal = 0D
  Private _POPUSTV As Decimal = 0D
  Private _POREZPOS As Decimal = 0D
  Private _IZLAZPOREZV As Decimal = 0D
  Private _POREZ As Decimal = 0D
  Private _IZLAZVPV As Decimal = 0D
  Private _IZLAZMPV As Decimal = 0D
  Private _IZLAZNV As Decimal = 0D
  Private _IZLAZMARZAV As Decimal = 0D
  Private jesamPlus As Boolean = False

  ''' <summary>
  ''' isLoading is set first, then each table is checked for Nothing; priDT is only disposed, while
  ''' the others are cleared and then disposed.
  ''' </summary>
  Private Sub FaktureSchedule_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    isLoading = True
    If priDT IsNot Nothing Then
      priDT.Dispose()
    End If
    If serBrDT IsNot Nothing Then
      serBrDT.Clear() : serBrDT.Dispose()
    End If
    If dtTenderi IsNot Nothing Then
      dtTenderi.Clear() : dtTenderi.Dispose()
    End If
    If dtZag IsNot Nothing Then
      dtZag.Clear() : dtZag.Dispose()
    End If
    If dtSta IsNot Nothing Then
      dtSta.Clear() : dtSta.Dispose()
    End If
    If dtTLV IsNot Nothing Then
      dtTLV.Clear() : dtTLV.Dispose()
    End If
  End Sub

  Private Sub FaktureSchedule_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked

  End Sub

  Private Sub FaktureSchedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    isLoading = True
    Resursi()
    myPRIKAZ = 0
    Call PopulateCboGodina()
    Call PopulateTLV()
    ' A Profit right below 1 hides both columns, sets VisibleIndex to -1 and removes them from the
    ' column chooser, so the user cannot add them back. Otherwise they are only offered in the
    ' chooser, and their visibility stays as it was.
    If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
      colRMS_NC.OptionsColumn.ShowInCustomizationForm = False
      colRMS_NC.Visible = False
      colRMS_NC.VisibleIndex = -1
      colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
      colRMS_MARZA.Visible = False
      colRMS_MARZA.VisibleIndex = -1
    Else
      colRMS_NC.OptionsColumn.ShowInCustomizationForm = True
      colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = True
    End If
    If VrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste Then
      ceVPCPopust.Properties.ReadOnly = False
    End If
    Call PravaKorisnika_VidljivostPolja()
    ' This pairs with SuspendLayout in the constructor, so LayoutStavki stays suspended through
    ' all setup. Passing False skips an immediate layout pass.
    LayoutStavki.ResumeLayout(False)
  End Sub
  Sub New()
    ' This call is required by the designer.
    InitializeComponent()
    LayoutStavki.SuspendLayout()
    ' The count is capped at 3; for example gK = 5 gives myGK = 3, so the quantity formats become
    ' "n3".
    If gK > 3 Then
      myGK = 3
    Else
      myGK = gK
    End If
    vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture
    bUnosPoKataloskom = GetUser.UnosPoKataloskom
    putDoXMLFaz = String.Format("{0}\Line_FaktZagSch_{1}.xml", My.Computer.FileSystem.SpecialDirectories.MyDocuments, CShort(vrstaDokumenta))
    putDoXMLFas = String.Format("{0}\Line_FaktStaSch_{1}.xml", My.Computer.FileSystem.SpecialDirectories.MyDocuments, CShort(vrstaDokumenta))
    ' Settings load before the font check below, so a stored font size can take effect there.
    LoadUserSettings()
    If TrenutnaVelicinaFonta <> 8 Then
      PostaviFont(TrenutnaVelicinaFonta)
    End If
    ' The TLV row colour is saved after InitializeComponent and any font change, as it stands
    ' before other code alters it.
    _DefBGColor = TLV.Appearance.Row.BackColor
    TableLayout.Dock = DockStyle.Fill
    pnlZag.Location = New Point(0, 0)
    pnlSta.Location = New Point(0, 0)
    ' Both panels start at the origin and fill the whole client area.
    pnlZag.Size = New Size(ClientSize.Width, ClientSize.Height)
    pnlSta.Size = New Size(ClientSize.Width, ClientSize.Height)
    '19.05.2020
    colRMS_IZLAZ.DisplayFormat.FormatString = "n" & myGK : colRaspolozivostStavke.DisplayFormat.FormatString = "n" & myGK : colRaspolozivostStavke2.DisplayFormat.FormatString = "n" & myGK
    colRMS_NC.DisplayFormat.FormatString = "n" & gNC : colRMS_MARZA.DisplayFormat.FormatString = "n" & gZ : colRMS_VPC.DisplayFormat.FormatString = "n" & gZ
    ' & binds looser than +, so this yields "n" followed by gZ + 3, the same as the bracketed form
    ' below; gZ = 2 gives "n5".
    colRMS_POPUSTV.DisplayFormat.FormatString = "n" & gZ : colRMS_POREZ.DisplayFormat.FormatString = "n" & gZ + 3
    colRMS_IZLAZ2.DisplayFormat.FormatString = "n" & myGK

    colRMS_NC2.DisplayFormat.FormatString = "n" & gNC : colRMS_MARZA2.DisplayFormat.FormatString = "n" & gZ : colRMS_VPC2.DisplayFormat.FormatString = "n" & gZ
    colRMS_POPUSTV2.DisplayFormat.FormatString = "n" & gZ : colRMS_POREZ2.DisplayFormat.FormatString = "n" & (gZ + 3)
    ' Display format, edit format, mask and Precision all use one digit count, so typed and shown
    ' values round alike.
    With ceNC.Properties
      .DisplayFormat.FormatString = "n" & gNC
      .EditFormat.FormatString = "n" & gNC
      .Mask.EditMask = "n" & gNC
      ceNC.Properties.Precision = gNC
    End With
    With ceKolicina.Properties
      .DisplayFormat.FormatString = "n" & myGK
      .EditFormat.FormatString = "n" & myGK
      ceKolicina.Properties.Precision = myGK
    End With
    ' Margin percentages get one digit more than gZ; gZ = 2 gives "n3".
    With ceMarzaPos.Properties
      .DisplayFormat.FormatString = "n" & (gZ + 1)
      .EditFormat.FormatString = "n" & (gZ + 1)
      .Mask.EditMask = "n" & (gZ + 1)
      ceMarzaPos.Properties.Precision = (gZ + 1)
    End With

    With ceMarzaPosPopust.Properties
      .DisplayFormat.FormatString = "n" & (gZ + 1)
      .EditFormat.FormatString = "n" & (gZ + 1)
      .Mask.EditMask = "n" & (gZ + 1)
      ceMarzaPosPopust.Properties.Precision = (gZ + 1)
    End With
    With ceMarza.Properties
      .DisplayFormat.FormatString = "n" & gZ
      .EditFormat.FormatString = "n" & gZ
      .Mask.EditMask = "n" & gZ
      ceMarza.Properties.Precision = gZ
    End With
    With ceVPC.Properties
      .DisplayFormat.FormatString = "n" & gZ
      .EditFormat.FormatString = "n" & gZ
      .Mask.EditMask = "n" & gZ
      ceVPC.Properties.Precision = gZ
    End With
    ' This percentage is fixed at two decimals, whatever gZ is.
    With cePopustPos.Properties
      .DisplayFormat.FormatString = "n2"
      .EditFormat.FormatString = "n2"
      .Mask.EditMask = "n2"
      cePopustPos.Properties.Precision = 2
    End With
    With ceVPCPopust.Properties
      .DisplayFormat.FormatString = "n" & gZ
      .EditFormat.FormatString = "n" & gZ
      .Mask.EditMask = "n" & gZ
      ceVPCPopust.Properties.Precision = gZ
    End With
    ' Only the display and edit formats are set here, with no mask or Precision.
    With txtPorez.Properties
      .DisplayFormat.FormatString = "n" & 2
      .EditFormat.FormatString = "n" & 2
    End With
    ' Only the display format follows gZ.
    cePopust.Properties.DisplayFormat.FormatString = "n" & gZ

    ' Fixed at two decimals, with matching mask and Precision.
    cePOSUdioZavoda.Properties.DisplayFormat.FormatString = "n2"
    cePOSUdioZavoda.Properties.EditFormat.FormatString = "n2"
    cePOSUdioZavoda.Properties.Mask.EditMask = "n2"
    cePOSUdioZavoda.Properties.Precision = 2
  End Sub
End Class
