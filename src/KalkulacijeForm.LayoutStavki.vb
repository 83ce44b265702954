Imports LineWin
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Controls

Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Card

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.Charts.Model
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraTab
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraLayout.Utils
Imports System.ComponentModel
Imports DevExpress.XtraNavBar
Imports System.IO.Ports
Imports System.Net.Mail
Imports DevExpress.XtraGauges.Core.Model
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraEditors.Mask
Imports System.Security.Cryptography
Imports DevExpress.Pdf.ContentGeneration.Interop
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Filtering.Templates

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'MPCStavka
        '
        Me.MPCStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MPCStavka.Properties.Appearance.Options.UseFont = True
        Me.MPCStavka.Properties.Appearance.Options.UseTextOptions = True
        Me.MPCStavka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPCStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MPCStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.MPCStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.MPCStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MPCStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.MPCStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPCStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MPCStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.MPCStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.MPCStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPCStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.MPCStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MPCStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.MPCStavka.Properties.ReadOnly = True
        Me.MPCStavka.Size = New System.Drawing.Size(119, 20)
        Me.MPCStavka.StyleController = Me.LayoutControlStavki
        Me.MPCStavka.TabIndex = 48
        Me.MPCStavka.TabStop = False
        '
        'MPCKalk
        '
        Me.MPCKalk.Enabled = False
        Me.MPCKalk.Location = New System.Drawing.Point(500, 393)
        Me.MPCKalk.MenuManager = Me.BarManager1
        Me.MPCKalk.Name = "MPCKalk"
        Me.MPCKalk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MPCKalk.Properties.Appearance.Options.UseFont = True
        Me.MPCKalk.Properties.Appearance.Options.UseTextOptions = True
        Me.MPCKalk.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPCKalk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MPCKalk.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.MPCKalk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.MPCKalk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MPCKalk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.MPCKalk.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPCKalk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MPCKalk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.MPCKalk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.MPCKalk.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPCKalk.Properties.DisplayFormat.FormatString = "n2"
        Me.MPCKalk.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MPCKalk.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.MPCKalk.Properties.ReadOnly = True
        Me.MPCKalk.Size = New System.Drawing.Size(129, 20)
        Me.MPCKalk.StyleController = Me.LayoutControlStavki
        Me.MPCKalk.TabIndex = 49
        Me.MPCKalk.TabStop = False
        '
        'btnPreracunRokovaA
        '
        Me.btnPreracunRokovaA.Location = New System.Drawing.Point(325, 101)
        Me.btnPreracunRokovaA.Name = "btnPreracunRokovaA"
        Me.btnPreracunRokovaA.Size = New System.Drawing.Size(28, 22)
        Me.btnPreracunRokovaA.StyleController = Me.LayoutControlStavki
        Me.btnPreracunRokovaA.TabIndex = 8
        Me.btnPreracunRokovaA.TabStop = False
        Me.btnPreracunRokovaA.Text = "..."
        '
        'NetoFCStavka
        '
        Me.NetoFCStavka.EnterMoveNextControl = True
        Me.NetoFCStavka.Location = New System.Drawing.Point(373, 201)
        Me.NetoFCStavka.MenuManager = Me.BarManager1
        Me.NetoFCStavka.Name = "NetoFCStavka"
        Me.NetoFCStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetoFCStavka.Properties.Appearance.Options.UseFont = True
        Me.NetoFCStavka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.NetoFCStavka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NetoFCStavka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NetoFCStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.NetoFCStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NetoFCStavka.Properties.EditFormat.FormatString = "n2"
        Me.NetoFCStavka.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NetoFCStavka.Properties.MaskSettings.Set("mask", "n2")
        Me.NetoFCStavka.Properties.Precision = 2
        Me.NetoFCStavka.Size = New System.Drawing.Size(119, 20)
        Me.NetoFCStavka.StyleController = Me.LayoutControlStavki
        Me.NetoFCStavka.TabIndex = 15
        Me.NetoFCStavka.TabStop = False
        '
        'FCStavka
        '
        Me.FCStavka.Enabled = False
        Me.FCStavka.Location = New System.Drawing.Point(372, 127)
        Me.FCStavka.MenuManager = Me.BarManager1
        Me.FCStavka.Name = "FCStavka"
        Me.FCStavka.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FCStavka.Properties.Appearance.Options.UseFont = True
        Me.FCStavka.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FCStavka.Properties.AppearanceDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.FCStavka.Properties.AppearanceDisabled.Options.UseFont = True
        Me.FCStavka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.FCStavka.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.FCStavka.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FCStavka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FCStavka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.FCStavka.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.FCStavka.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FCStavka.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FCStavka.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.FCStavka.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.FCStavka.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FCStavka.Properties.DisplayFormat.FormatString = "n2"
        Me.FCStavka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FCStavka.Properties.EditFormat.FormatString = "n2"
        Me.FCStavka.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FCStavka.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.FCStavka.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.FCStavka.Properties.ReadOnly = True
        Me.FCStavka.Size = New System.Drawing.Size(119, 20)
        Me.FCStavka.StyleController = Me.LayoutControlStavki
        Me.FCStavka.TabIndex = 30
        Me.FCStavka.TabStop = False
        '
        'LayoutControlRootStavki
        '
        Me.LayoutControlRootStavki.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlRootStavki.GroupBordersVisible = False
        Me.LayoutControlRootStavki.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.laySifra, Me.layKolicina, Me.layCarinskaTarifa, Me.layFC, Me.layPopustPos, Me.layPopust, Me.layNetoFC, Me.layKursValuta, Me.layNetoFCKM, Me.layNC, Me.layVPC, Me.layMPC, Me.layDodatniTekst, Me.layChkKolicina, Me.layFCStavka, Me.layFCKalk, Me.layPopustStavka, Me.layPopustKalk, Me.layNetoFCStavka, Me.layNetoFCKalk, Me.layNetoFCKMStavka, Me.layZavisniStavka, Me.layZavisniKalk, Me.layNCStavka, Me.layNCKalk, Me.layMarzaStavka, Me.layMarzaKalk, Me.layVPCStavka, Me.layVPCKalk, Me.layCarinskaTarifaLbn, Me.layPorezStavka, Me.layPorezKalk, Me.layMPCStavka, Me.layMPCKalk, Me.layKoeficijentKolicine, Me.layNetoFCKMKalk, Me.EmptySpaceKurs, Me.GrupaNaimenovanje, Me.EmptySpaceCT, Me.EmptySpaceSifra, Me.GrupaRokTrajanja, Me.GrupaPopustRacun, Me.GrupaPorez, Me.GrupaZavisni, Me.GrupaMarza, Me.layKursValutaLbn, Me.LayoutControlUneseniBarkod, Me.SplitterItem1, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1})
        Me.LayoutControlRootStavki.Name = "Root"
        Me.LayoutControlRootStavki.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 0)
        Me.LayoutControlRootStavki.Size = New System.Drawing.Size(1128, 469)
        Me.LayoutControlRootStavki.TextVisible = False
        '
        'laySifra
        '
        Me.laySifra.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.laySifra.AppearanceItemCaption.Options.UseFont = True
        Me.laySifra.Control = Me.txtSifraA
        Me.laySifra.Location = New System.Drawing.Point(0, 0)
        Me.laySifra.Name = "laySifra"
        Me.laySifra.Size = New System.Drawing.Size(319, 24)
        Me.laySifra.TextSize = New System.Drawing.Size(99, 14)
        '
        'layKolicina
        '
        Me.layKolicina.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layKolicina.AppearanceItemCaption.Options.UseFont = True
        Me.layKolicina.Control = Me.ceKolicinaA
        Me.layKolicina.Location = New System.Drawing.Point(0, 24)
        Me.layKolicina.Name = "layKolicina"
        Me.layKolicina.Size = New System.Drawing.Size(319, 24)
        Me.layKolicina.TextSize = New System.Drawing.Size(99, 14)
        '
        'layCarinskaTarifa
        '
        Me.layCarinskaTarifa.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layCarinskaTarifa.AppearanceItemCaption.Options.UseFont = True
        Me.layCarinskaTarifa.Control = Me.txtCarinskaTarifaA
        Me.layCarinskaTarifa.Location = New System.Drawing.Point(0, 48)
        Me.layCarinskaTarifa.Name = "layCarinskaTarifa"
        Me.layCarinskaTarifa.Size = New System.Drawing.Size(319, 25)
        Me.layCarinskaTarifa.TextSize = New System.Drawing.Size(99, 14)
        '
        'layFC
        '
        Me.layFC.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layFC.AppearanceItemCaption.Options.UseFont = True
        Me.layFC.Control = Me.ceFCA
        Me.layFC.Location = New System.Drawing.Point(0, 123)
        Me.layFC.Name = "layFC"
        Me.layFC.Size = New System.Drawing.Size(319, 24)
        Me.layFC.TextSize = New System.Drawing.Size(99, 14)
        '
        'layPopustPos
        '
        Me.layPopustPos.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layPopustPos.AppearanceItemCaption.Options.UseFont = True
        Me.layPopustPos.Control = Me.cePopustPosA
        Me.layPopustPos.Location = New System.Drawing.Point(0, 147)
        Me.layPopustPos.Name = "layPopustPos"
        Me.layPopustPos.Size = New System.Drawing.Size(210, 24)
        Me.layPopustPos.TextSize = New System.Drawing.Size(99, 14)
        '
        'layPopust
        '
        Me.layPopust.Control = Me.cePopustA
        Me.layPopust.Location = New System.Drawing.Point(210, 147)
        Me.layPopust.Name = "layPopust"
        Me.layPopust.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        Me.layPopust.Size = New System.Drawing.Size(110, 24)
        Me.layPopust.TextSize = New System.Drawing.Size(0, 0)
        Me.layPopust.TextVisible = False
        '
        'layNetoFC
        '
        Me.layNetoFC.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNetoFC.AppearanceItemCaption.Options.UseFont = True
        Me.layNetoFC.Control = Me.ceNetoFCA
        Me.layNetoFC.Location = New System.Drawing.Point(0, 197)
        Me.layNetoFC.Name = "layNetoFC"
        Me.layNetoFC.Size = New System.Drawing.Size(320, 24)
        Me.layNetoFC.TextSize = New System.Drawing.Size(99, 14)
        '
        'layKursValuta
        '
        Me.layKursValuta.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layKursValuta.AppearanceItemCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layKursValuta.AppearanceItemCaption.Options.UseFont = True
        Me.layKursValuta.AppearanceItemCaption.Options.UseForeColor = True
        Me.layKursValuta.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layKursValuta.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layKursValuta.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layKursValuta.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layKursValuta.Control = Me.txtKursValutaA
        Me.layKursValuta.Location = New System.Drawing.Point(0, 221)
        Me.layKursValuta.Name = "layKursValuta"
        Me.layKursValuta.Size = New System.Drawing.Size(320, 24)
        Me.layKursValuta.TextSize = New System.Drawing.Size(99, 14)
        '
        'layNetoFCKM
        '
        Me.layNetoFCKM.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNetoFCKM.AppearanceItemCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layNetoFCKM.AppearanceItemCaption.Options.UseFont = True
        Me.layNetoFCKM.AppearanceItemCaption.Options.UseForeColor = True
        Me.layNetoFCKM.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNetoFCKM.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layNetoFCKM.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layNetoFCKM.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layNetoFCKM.Control = Me.ceNetoFCKMA
        Me.layNetoFCKM.Location = New System.Drawing.Point(0, 245)
        Me.layNetoFCKM.Name = "layNetoFCKM"
        Me.layNetoFCKM.Size = New System.Drawing.Size(320, 24)
        Me.layNetoFCKM.TextSize = New System.Drawing.Size(99, 14)
        '
        'layNC
        '
        Me.layNC.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNC.AppearanceItemCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layNC.AppearanceItemCaption.Options.UseFont = True
        Me.layNC.AppearanceItemCaption.Options.UseForeColor = True
        Me.layNC.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNC.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layNC.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layNC.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layNC.Control = Me.ceNCA
        Me.layNC.Location = New System.Drawing.Point(0, 293)
        Me.layNC.Name = "layNC"
        Me.layNC.Size = New System.Drawing.Size(320, 24)
        Me.layNC.TextSize = New System.Drawing.Size(99, 14)
        '
        'layVPC
        '
        Me.layVPC.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layVPC.AppearanceItemCaption.Options.UseFont = True
        Me.layVPC.Control = Me.ceVPCA
        Me.layVPC.Location = New System.Drawing.Point(0, 341)
        Me.layVPC.Name = "layVPC"
        Me.layVPC.Size = New System.Drawing.Size(320, 24)
        Me.layVPC.TextSize = New System.Drawing.Size(99, 14)
        '
        'layMPC
        '
        Me.layMPC.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layMPC.AppearanceItemCaption.Options.UseFont = True
        Me.layMPC.Control = Me.ceMPCA
        Me.layMPC.Location = New System.Drawing.Point(0, 389)
        Me.layMPC.Name = "layMPC"
        Me.layMPC.Size = New System.Drawing.Size(320, 24)
        Me.layMPC.TextSize = New System.Drawing.Size(99, 14)
        '
        'layDodatniTekst
        '
        Me.layDodatniTekst.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layDodatniTekst.AppearanceItemCaption.Options.UseFont = True
        Me.layDodatniTekst.Control = Me.txtDodatniTekstA
        Me.layDodatniTekst.Location = New System.Drawing.Point(0, 413)
        Me.layDodatniTekst.Name = "layDodatniTekst"
        Me.layDodatniTekst.Size = New System.Drawing.Size(629, 24)
        Me.layDodatniTekst.TextSize = New System.Drawing.Size(99, 14)
        '
        'layChkKolicina
        '
        Me.layChkKolicina.Control = Me.chkKolicinaA
        Me.layChkKolicina.Location = New System.Drawing.Point(319, 24)
        Me.layChkKolicina.Name = "layChkKolicina"
        Me.layChkKolicina.Size = New System.Drawing.Size(36, 24)
        Me.layChkKolicina.TextSize = New System.Drawing.Size(0, 0)
        Me.layChkKolicina.TextVisible = False
        '
        'layFCStavka
        '
        Me.layFCStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layFCStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layFCStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layFCStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layFCStavka.Control = Me.FCStavka
        Me.layFCStavka.Location = New System.Drawing.Point(319, 123)
        Me.layFCStavka.Name = "layFCStavka"
        Me.layFCStavka.Size = New System.Drawing.Size(172, 24)
        Me.layFCStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layFCStavka.Text = " "
        Me.layFCStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layFCStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layFCStavka.TextToControlDistance = 5
        '
        'layFCKalk
        '
        Me.layFCKalk.Control = Me.FCKalk
        Me.layFCKalk.Location = New System.Drawing.Point(491, 123)
        Me.layFCKalk.Name = "layFCKalk"
        Me.layFCKalk.Size = New System.Drawing.Size(138, 24)
        Me.layFCKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layFCKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layFCKalk.TextVisible = False
        '
        'layPopustStavka
        '
        Me.layPopustStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layPopustStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layPopustStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layPopustStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layPopustStavka.Control = Me.PopustStavka
        Me.layPopustStavka.Location = New System.Drawing.Point(320, 147)
        Me.layPopustStavka.Name = "layPopustStavka"
        Me.layPopustStavka.Size = New System.Drawing.Size(171, 24)
        Me.layPopustStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layPopustStavka.Text = " "
        Me.layPopustStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layPopustStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layPopustStavka.TextToControlDistance = 5
        '
        'layPopustKalk
        '
        Me.layPopustKalk.Control = Me.PopustKalk
        Me.layPopustKalk.Location = New System.Drawing.Point(491, 147)
        Me.layPopustKalk.Name = "layPopustKalk"
        Me.layPopustKalk.Size = New System.Drawing.Size(138, 24)
        Me.layPopustKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layPopustKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layPopustKalk.TextVisible = False
        '
        'layNetoFCStavka
        '
        Me.layNetoFCStavka.Control = Me.NetoFCStavka
        Me.layNetoFCStavka.Location = New System.Drawing.Point(320, 197)
        Me.layNetoFCStavka.Name = "layNetoFCStavka"
        Me.layNetoFCStavka.Size = New System.Drawing.Size(172, 24)
        Me.layNetoFCStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layNetoFCStavka.Text = " "
        Me.layNetoFCStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layNetoFCStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layNetoFCStavka.TextToControlDistance = 5
        '
        'layNetoFCKalk
        '
        Me.layNetoFCKalk.Control = Me.NetoFCKalk
        Me.layNetoFCKalk.Location = New System.Drawing.Point(492, 197)
        Me.layNetoFCKalk.Name = "layNetoFCKalk"
        Me.layNetoFCKalk.Size = New System.Drawing.Size(137, 24)
        Me.layNetoFCKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layNetoFCKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layNetoFCKalk.TextVisible = False
        '
        'layNetoFCKMStavka
        '
        Me.layNetoFCKMStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNetoFCKMStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layNetoFCKMStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layNetoFCKMStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layNetoFCKMStavka.Control = Me.NetoFCKMStavka
        Me.layNetoFCKMStavka.Location = New System.Drawing.Point(320, 245)
        Me.layNetoFCKMStavka.Name = "layNetoFCKMStavka"
        Me.layNetoFCKMStavka.Size = New System.Drawing.Size(172, 24)
        Me.layNetoFCKMStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layNetoFCKMStavka.Text = " "
        Me.layNetoFCKMStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layNetoFCKMStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layNetoFCKMStavka.TextToControlDistance = 5
        '
        'layZavisniStavka
        '
        Me.layZavisniStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layZavisniStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layZavisniStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layZavisniStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layZavisniStavka.Control = Me.ZavisniStavka
        Me.layZavisniStavka.Location = New System.Drawing.Point(320, 269)
        Me.layZavisniStavka.Name = "layZavisniStavka"
        Me.layZavisniStavka.Size = New System.Drawing.Size(172, 24)
        Me.layZavisniStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layZavisniStavka.Text = " "
        Me.layZavisniStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layZavisniStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layZavisniStavka.TextToControlDistance = 5
        '
        'layZavisniKalk
        '
        Me.layZavisniKalk.Control = Me.ZavisniKalk
        Me.layZavisniKalk.Location = New System.Drawing.Point(492, 269)
        Me.layZavisniKalk.Name = "layZavisniKalk"
        Me.layZavisniKalk.Size = New System.Drawing.Size(137, 24)
        Me.layZavisniKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layZavisniKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layZavisniKalk.TextVisible = False
        '
        'layNCStavka
        '
        Me.layNCStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNCStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layNCStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layNCStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layNCStavka.Control = Me.NCStavka
        Me.layNCStavka.Location = New System.Drawing.Point(320, 293)
        Me.layNCStavka.Name = "layNCStavka"
        Me.layNCStavka.Size = New System.Drawing.Size(172, 24)
        Me.layNCStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layNCStavka.Text = " "
        Me.layNCStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layNCStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layNCStavka.TextToControlDistance = 5
        '
        'layNCKalk
        '
        Me.layNCKalk.Control = Me.NCKalk
        Me.layNCKalk.Location = New System.Drawing.Point(492, 293)
        Me.layNCKalk.Name = "layNCKalk"
        Me.layNCKalk.Size = New System.Drawing.Size(137, 24)
        Me.layNCKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layNCKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layNCKalk.TextVisible = False
        '
        'layMarzaStavka
        '
        Me.layMarzaStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layMarzaStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layMarzaStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layMarzaStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layMarzaStavka.Control = Me.MarzaStavka
        Me.layMarzaStavka.Location = New System.Drawing.Point(320, 317)
        Me.layMarzaStavka.Name = "layMarzaStavka"
        Me.layMarzaStavka.Size = New System.Drawing.Size(172, 24)
        Me.layMarzaStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layMarzaStavka.Text = " "
        Me.layMarzaStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layMarzaStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layMarzaStavka.TextToControlDistance = 5
        '
        'layMarzaKalk
        '
        Me.layMarzaKalk.Control = Me.MarzaKalk
        Me.layMarzaKalk.Location = New System.Drawing.Point(492, 317)
        Me.layMarzaKalk.Name = "layMarzaKalk"
        Me.layMarzaKalk.Size = New System.Drawing.Size(137, 24)
        Me.layMarzaKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layMarzaKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layMarzaKalk.TextVisible = False
        '
        'layVPCStavka
        '
        Me.layVPCStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layVPCStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layVPCStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layVPCStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layVPCStavka.Control = Me.VPCStavka
        Me.layVPCStavka.Location = New System.Drawing.Point(320, 341)
        Me.layVPCStavka.Name = "layVPCStavka"
        Me.layVPCStavka.Size = New System.Drawing.Size(172, 24)
        Me.layVPCStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layVPCStavka.Text = " "
        Me.layVPCStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layVPCStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layVPCStavka.TextToControlDistance = 5
        '
        'layVPCKalk
        '
        Me.layVPCKalk.Control = Me.VPCKalk
        Me.layVPCKalk.Location = New System.Drawing.Point(492, 341)
        Me.layVPCKalk.Name = "layVPCKalk"
        Me.layVPCKalk.Size = New System.Drawing.Size(137, 24)
        Me.layVPCKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layVPCKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layVPCKalk.TextVisible = False
        '
        'layCarinskaTarifaLbn
        '
        Me.layCarinskaTarifaLbn.Control = Me.lbnCarinskaTarifaA
        Me.layCarinskaTarifaLbn.Location = New System.Drawing.Point(319, 48)
        Me.layCarinskaTarifaLbn.Name = "layCarinskaTarifaLbn"
        Me.layCarinskaTarifaLbn.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 2, 2, 2)
        Me.layCarinskaTarifaLbn.Size = New System.Drawing.Size(141, 25)
        Me.layCarinskaTarifaLbn.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 4, 4)
        Me.layCarinskaTarifaLbn.TextSize = New System.Drawing.Size(0, 0)
        Me.layCarinskaTarifaLbn.TextVisible = False
        '
        'layPorezStavka
        '
        Me.layPorezStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layPorezStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layPorezStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layPorezStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layPorezStavka.Control = Me.PorezStavka
        Me.layPorezStavka.Location = New System.Drawing.Point(320, 365)
        Me.layPorezStavka.Name = "layPorezStavka"
        Me.layPorezStavka.Size = New System.Drawing.Size(172, 24)
        Me.layPorezStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layPorezStavka.Text = " "
        Me.layPorezStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layPorezStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layPorezStavka.TextToControlDistance = 5
        '
        'layPorezKalk
        '
        Me.layPorezKalk.Control = Me.PorezKalk
        Me.layPorezKalk.Location = New System.Drawing.Point(492, 365)
        Me.layPorezKalk.Name = "layPorezKalk"
        Me.layPorezKalk.Size = New System.Drawing.Size(137, 24)
        Me.layPorezKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layPorezKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layPorezKalk.TextVisible = False
        '
        'layMPCStavka
        '
        Me.layMPCStavka.AppearanceItemCaptionDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layMPCStavka.AppearanceItemCaptionDisabled.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.ControlText
        Me.layMPCStavka.AppearanceItemCaptionDisabled.Options.UseFont = True
        Me.layMPCStavka.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.layMPCStavka.Control = Me.MPCStavka
        Me.layMPCStavka.Location = New System.Drawing.Point(320, 389)
        Me.layMPCStavka.Name = "layMPCStavka"
        Me.layMPCStavka.Size = New System.Drawing.Size(172, 24)
        Me.layMPCStavka.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layMPCStavka.Text = " "
        Me.layMPCStavka.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layMPCStavka.TextSize = New System.Drawing.Size(40, 13)
        Me.layMPCStavka.TextToControlDistance = 5
        '
        'layMPCKalk
        '
        Me.layMPCKalk.Control = Me.MPCKalk
        Me.layMPCKalk.Location = New System.Drawing.Point(492, 389)
        Me.layMPCKalk.Name = "layMPCKalk"
        Me.layMPCKalk.Size = New System.Drawing.Size(137, 24)
        Me.layMPCKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layMPCKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layMPCKalk.TextVisible = False
        '
        'layKoeficijentKolicine
        '
        Me.layKoeficijentKolicine.Control = Me.ceKoeficijentKolicineA
        Me.layKoeficijentKolicine.Location = New System.Drawing.Point(355, 24)
        Me.layKoeficijentKolicine.Name = "layKoeficijentKolicine"
        Me.layKoeficijentKolicine.Size = New System.Drawing.Size(274, 24)
        Me.layKoeficijentKolicine.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layKoeficijentKolicine.TextLocation = DevExpress.Utils.Locations.Right
        Me.layKoeficijentKolicine.TextSize = New System.Drawing.Size(150, 13)
        Me.layKoeficijentKolicine.TextToControlDistance = 5
        '
        'layNetoFCKMKalk
        '
        Me.layNetoFCKMKalk.Control = Me.NetoFCKMKalk
        Me.layNetoFCKMKalk.Location = New System.Drawing.Point(492, 245)
        Me.layNetoFCKMKalk.Name = "layNetoFCKMKalk"
        Me.layNetoFCKMKalk.Size = New System.Drawing.Size(137, 24)
        Me.layNetoFCKMKalk.Spacing = New DevExpress.XtraLayout.Utils.Padding(4, 0, 0, 0)
        Me.layNetoFCKMKalk.TextSize = New System.Drawing.Size(0, 0)
        Me.layNetoFCKMKalk.TextVisible = False
        '
        'EmptySpaceKurs
        '
        Me.EmptySpaceKurs.AllowHotTrack = False
        Me.EmptySpaceKurs.Location = New System.Drawing.Point(400, 221)
        Me.EmptySpaceKurs.Name = "EmptySpaceKurs"
        Me.EmptySpaceKurs.Size = New System.Drawing.Size(229, 24)
        Me.EmptySpaceKurs.TextSize = New System.Drawing.Size(0, 0)
        '
        'GrupaNaimenovanje
        '
        Me.GrupaNaimenovanje.AllowCustomizeChildren = False
        Me.GrupaNaimenovanje.GroupBordersVisible = False
        Me.GrupaNaimenovanje.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceNaimenovanje, Me.layNaimenovanje})
        Me.GrupaNaimenovanje.Location = New System.Drawing.Point(0, 73)
        Me.GrupaNaimenovanje.Name = "GrupaNaimenovanje"
        Me.GrupaNaimenovanje.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.GrupaNaimenovanje.Size = New System.Drawing.Size(629, 24)
        Me.GrupaNaimenovanje.TextVisible = False
        '
        'EmptySpaceNaimenovanje
        '
        Me.EmptySpaceNaimenovanje.AllowHotTrack = False
        Me.EmptySpaceNaimenovanje.Location = New System.Drawing.Point(319, 0)
        Me.EmptySpaceNaimenovanje.Name = "EmptySpaceNaimenovanje"
        Me.EmptySpaceNaimenovanje.Size = New System.Drawing.Size(310, 24)
        Me.EmptySpaceNaimenovanje.TextSize = New System.Drawing.Size(0, 0)
        '
        'layNaimenovanje
        '
        Me.layNaimenovanje.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layNaimenovanje.AppearanceItemCaption.Options.UseFont = True
        Me.layNaimenovanje.Control = Me.txtNaimenovanjeA
        Me.layNaimenovanje.Location = New System.Drawing.Point(0, 0)
        Me.layNaimenovanje.Name = "layNaimenovanje"
        Me.layNaimenovanje.Size = New System.Drawing.Size(319, 24)
        Me.layNaimenovanje.TextSize = New System.Drawing.Size(99, 14)
        '
        'EmptySpaceCT
        '
        Me.EmptySpaceCT.AllowHotTrack = False
        Me.EmptySpaceCT.Location = New System.Drawing.Point(460, 48)
        Me.EmptySpaceCT.Name = "EmptySpaceCT"
        Me.EmptySpaceCT.Size = New System.Drawing.Size(169, 25)
        Me.EmptySpaceCT.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceSifra
        '
        Me.EmptySpaceSifra.AllowHotTrack = False
        Me.EmptySpaceSifra.Location = New System.Drawing.Point(451, 0)
        Me.EmptySpaceSifra.Name = "EmptySpaceSifra"
        Me.EmptySpaceSifra.Size = New System.Drawing.Size(178, 24)
        Me.EmptySpaceSifra.TextSize = New System.Drawing.Size(0, 0)
        '
        'GrupaRokTrajanja
        '
        Me.GrupaRokTrajanja.AllowCustomizeChildren = False
        Me.GrupaRokTrajanja.GroupBordersVisible = False
        Me.GrupaRokTrajanja.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layBtnRokovi, Me.layRokTrajanja, Me.EmptySpaceRok})
        Me.GrupaRokTrajanja.Location = New System.Drawing.Point(0, 97)
        Me.GrupaRokTrajanja.Name = "GrupaRokTrajanja"
        Me.GrupaRokTrajanja.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.GrupaRokTrajanja.Size = New System.Drawing.Size(629, 26)
        Me.GrupaRokTrajanja.TextVisible = False
        '
        'layBtnRokovi
        '
        Me.layBtnRokovi.Control = Me.btnPreracunRokovaA
        Me.layBtnRokovi.Location = New System.Drawing.Point(319, 0)
        Me.layBtnRokovi.MaxSize = New System.Drawing.Size(36, 26)
        Me.layBtnRokovi.MinSize = New System.Drawing.Size(30, 26)
        Me.layBtnRokovi.Name = "layBtnRokovi"
        Me.layBtnRokovi.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 2, 2)
        Me.layBtnRokovi.Size = New System.Drawing.Size(36, 26)
        Me.layBtnRokovi.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layBtnRokovi.TextSize = New System.Drawing.Size(0, 0)
        Me.layBtnRokovi.TextVisible = False
        '
        'layRokTrajanja
        '
        Me.layRokTrajanja.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.layRokTrajanja.AppearanceItemCaption.Options.UseFont = True
        Me.layRokTrajanja.Control = Me.deRokTrajanjaA
        Me.layRokTrajanja.Location = New System.Drawing.Point(0, 0)
    End Sub

End Class

