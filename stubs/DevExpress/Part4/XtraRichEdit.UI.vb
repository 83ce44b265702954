' Stand-in for the DevExpress namespace DevExpress.XtraRichEdit.UI: only the types and members that LineWin uses, on Windows Forms.
' The rich edit ribbon pages, groups and items are only declared as fields by the program: plain components.
Namespace DevExpress.XtraRichEdit.UI

    Public Class ClipboardRibbonPageGroup
        Inherits Component
    End Class

    Public Class ClosePageHeaderFooterItem
        Inherits Component
    End Class

    Public Class CommonRibbonPageGroup
        Inherits Component
    End Class

    Public Class DocumentViewsRibbonPageGroup
        Inherits Component
    End Class

    Public Class EditingRibbonPageGroup
        Inherits Component
    End Class

    Public Class FileRibbonPage
        Inherits Component
    End Class

    Public Class FontRibbonPageGroup
        Inherits Component
    End Class

    Public Class HeaderFooterRibbonPageGroup
        Inherits Component
    End Class

    Public Class HeaderFooterToolsDesignCloseRibbonPageGroup
        Inherits Component
    End Class

    Public Class HeaderFooterToolsDesignNavigationRibbonPageGroup
        Inherits Component
    End Class

    Public Class HeaderFooterToolsDesignOptionsRibbonPageGroup
        Inherits Component
    End Class

    Public Class HeaderFooterToolsDesignRibbonPage
        Inherits Component
    End Class

    Public Class HeaderFooterToolsRibbonPageCategory
        Inherits Component
    End Class

    Public Class HomeRibbonPage
        Inherits Component

        ''' <summary>
        ''' Visible is only stored in this stub, whereas on the DevExpress ribbon it shows or hides
        ''' the page.
        ''' </summary>
        Public Property Visible As Boolean = True
    End Class

    Public Class IllustrationsRibbonPageGroup
        Inherits Component
    End Class

    Public Class InsertRibbonPage
        Inherits Component

        Public Property Visible As Boolean = True
    End Class

    Public Class LinksRibbonPageGroup
        Inherits Component
    End Class

    Public Class MailMergeRibbonPageGroup
        Inherits Component
    End Class

    Public Class MailingsRibbonPage
        Inherits Component

        Public Property Visible As Boolean = True
    End Class

    Public Class PageBackgroundRibbonPageGroup
        Inherits Component
    End Class

    Public Class PageLayoutRibbonPage
        Inherits Component
    End Class

    Public Class PageSetupRibbonPageGroup
        Inherits Component
    End Class

    Public Class PagesRibbonPageGroup
        Inherits Component
    End Class

    Public Class ParagraphRibbonPageGroup
        Inherits Component
    End Class

    Public Class RichEditBarController
        Inherits Component
    End Class

    Public Class ShowRibbonPageGroup
        Inherits Component
    End Class

    Public Class StylesRibbonPageGroup
        Inherits Component
    End Class

    Public Class SymbolsRibbonPageGroup
        Inherits Component
    End Class

    Public Class TablesRibbonPageGroup
        Inherits Component
    End Class

    Public Class TextRibbonPageGroup
        Inherits Component
    End Class

    Public Class ToggleDifferentFirstPageItem
        Inherits Component
    End Class

    Public Class ToggleDifferentOddAndEvenPagesItem
        Inherits Component
    End Class

    Public Class ViewRibbonPage
        Inherits Component
    End Class

    Public Class ZoomRibbonPageGroup
        Inherits Component
    End Class

End Namespace
