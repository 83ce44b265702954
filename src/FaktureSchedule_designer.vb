' Designer part of a DevExpress form holding an image collection.
Partial Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets this form's methods handle its events with Handles clauses.
    ''' </summary>
    Private WithEvents imageCollection1 As DevExpress.Utils.ImageCollection
End Class
