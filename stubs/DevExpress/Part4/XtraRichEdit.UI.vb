' Stand-in for the DevExpress namespace DevExpress.XtraRichEdit.UI: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraRichEdit.UI

    Public Class ClipboardRibbonPageGroup
    End Class

    Public Class ClosePageHeaderFooterItem
    End Class

    Public Class CommonRibbonPageGroup
    End Class

    Public Class DocumentViewsRibbonPageGroup
    End Class

    Public Class EditingRibbonPageGroup
    End Class

    Public Class FileRibbonPage
    End Class

    Public Class FontRibbonPageGroup
    End Class

    Public Class HeaderFooterRibbonPageGroup
    End Class

    Public Class HeaderFooterToolsDesignCloseRibbonPageGroup
    End Class

    Public Class HeaderFooterToolsDesignNavigationRibbonPageGroup
    End Class

    Public Class HeaderFooterToolsDesignOptionsRibbonPageGroup
    End Class

    Public Class HeaderFooterToolsDesignRibbonPage
    End Class

    Public Class HeaderFooterToolsRibbonPageCategory
    End Class

    Public Class HomeRibbonPage
    End Class

    Public Class IllustrationsRibbonPageGroup
    End Class

    Public Class InsertRibbonPage
    End Class

    Public Class LinksRibbonPageGroup
    End Class

    Public Class MailMergeRibbonPageGroup
    End Class

    Public Class MailingsRibbonPage
    End Class

    Public Class PageBackgroundRibbonPageGroup
    End Class

    Public Class PageLayoutRibbonPage
    End Class

    Public Class PageSetupRibbonPageGroup
    End Class

    Public Class PagesRibbonPageGroup
    End Class

    Public Class ParagraphRibbonPageGroup
    End Class

    Public Class RichEditBarController
    End Class

    Public Class ShowRibbonPageGroup
    End Class

    Public Class StylesRibbonPageGroup
    End Class

    Public Class SymbolsRibbonPageGroup
    End Class

    Public Class TablesRibbonPageGroup
    End Class

    Public Class TextRibbonPageGroup
    End Class

    Public Class ToggleDifferentFirstPageItem
    End Class

    Public Class ToggleDifferentOddAndEvenPagesItem
    End Class

    Public Class ViewRibbonPage
    End Class

    Public Class ZoomRibbonPageGroup
    End Class

End Namespace
