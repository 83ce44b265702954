' Stand-in for the DevExpress namespace DevExpress.XtraEditors.Repository: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraEditors.Repository

    Public Enum CalendarView
        [Vista]
    End Enum

    Public Class RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemCalcEdit
    End Class

    Public Class RepositoryItemCheckEdit
    End Class

    Public Class RepositoryItemColorEdit
    End Class

    Public Class RepositoryItemImageComboBox
    End Class

    Public Class RepositoryItemLookUpEdit
    End Class

    Public Class RepositoryItemLookUpEditBase
    End Class

    Public Class RepositoryItemPictureEdit
    End Class

    Public Class RepositoryItemProgressBar
    End Class

    Public Class RepositoryItemSpinEdit
    End Class

    Public Class RepositoryItemTextEdit
    End Class

    Public Class TrackBarLabel
    End Class

End Namespace
