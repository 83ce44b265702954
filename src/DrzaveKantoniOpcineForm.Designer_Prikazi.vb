Partial Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

End Class
