Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Pronalazi lokalizirane nizove i slično.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Vraća keširanu instancu ResourceManager koju je iskoristila ova klasa.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LineWin.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Poništava svojstvo trenutnog thread-a CurrentUICulture za sve
        '''  pretrage resursa koje upotrebljavaju ovu jaku, tipiziranu klasu resursa.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _New() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_New", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Board() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Board", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BoardBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoardBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bosanski() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Bosanski", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property ButtonChecked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ButtonChecked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ButtonHighlighted() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ButtonHighlighted", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ButtonShadow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ButtonShadow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ButtonUnchecked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ButtonUnchecked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellActiveLowerLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellActiveLowerLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellActiveLowerRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellActiveLowerRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellActiveSquare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellActiveSquare", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellActiveUpperLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellActiveUpperLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellActiveUpperRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellActiveUpperRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellHintLowerLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellHintLowerLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellHintLowerRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellHintLowerRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellHintSquare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellHintSquare", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellHintUpperLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellHintUpperLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CellHintUpperRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CellHintUpperRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Drzave() As String
            Get
                Return ResourceManager.GetString("Drzave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lornetra_card_min() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lornetra_card_min", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LORNETRA000() As String
            Get
                Return ResourceManager.GetString("LORNETRA000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LORNETRATemplate() As String
            Get
                Return ResourceManager.GetString("LORNETRATemplate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ELPOSBaza() As String
            Get
                Return ResourceManager.GetString("ELPOSBaza", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property English() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("English", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Gradovi() As String
            Get
                Return ResourceManager.GetString("Gradovi", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Hrvatski() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Hrvatski", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Kantoni() As String
            Get
                Return ResourceManager.GetString("Kantoni", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KontniPlan() As String
            Get
                Return ResourceManager.GetString("KontniPlan", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LineWin16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LineWin16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LineWin256() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("LineWin256", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property LineWin2561() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LineWin2561", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LineWin32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LineWin32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LineWin48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LineWin48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NewPuzzleBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewPuzzleBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NewPuzzleItemChecked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewPuzzleItemChecked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NewPuzzleItemHighlighted() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewPuzzleItemHighlighted", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NewPuzzleItemUnchecked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewPuzzleItemUnchecked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property noimage62x50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noimage62x50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property noimage63x50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noimage63x50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property noimagepng() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noimagepng", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Options() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Options", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Server_Crveno16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Server_Crveno16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Server_Zeleno16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Server_Zeleno16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Server_Zuto16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Server_Zuto16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SrpskiBiH() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SrpskiBiH", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property SrpskiSCG() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SrpskiSCG", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Turkce() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Turkce", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Undo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Undo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Usklicnik48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Usklicnik48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VN() As String
            Get
                Return ResourceManager.GetString("VN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ZavisniCarineDirekt() As String
            Get
                Return ResourceManager.GetString("ZavisniCarineDirekt", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ZavisniCarineSped() As String
            Get
                Return ResourceManager.GetString("ZavisniCarineSped", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ZavisniObicni() As String
            Get
                Return ResourceManager.GetString("ZavisniObicni", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
