Partial Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

End Class
