' Jedna otvorena instanca po ekranu: MainForm i ostali ih pune i ponovo koriste.
Partial Module modMain

    ''' <summary>
    ''' Each field is Nothing until a form is assigned to it. Because it is shared module state, it
    ''' keeps pointing at that form, even after the form closes, until something assigns the field
    ''' again.
    ''' </summary>
    Friend fmain As MainForm
    Friend fGKDnevni As GKDnevniForm
    Friend fGKSingle As GKSingleForm
    Friend fGKSingleBL As GKSingleBLForm
    Friend fGKGalrania As GKSingleGalrania
    Friend fGKReal As GKSingleReal
    Friend fSSDnevni As SSDnevniForm
    Friend fSSSingle As SSSingleForm
    Friend fVirmani As VirmaniForm
    Friend fPOSKasa As POSForm
    Friend fPOSKasaV3 As POSFormV3
    Friend fTouchPOS As TouchPOSForm
    Friend fNivelacija As NivelacijaForm
    Friend fOpisiKnjizenja As OpisiKnjizenjaForm
    Friend fHotComplex As ComplexniForm
    Friend fHotFolio As FolioForm
    Friend fHotGuestHistory As GuestHistoryForm
    Friend fHotExtraPrint As ExtraPrintForm

End Module
