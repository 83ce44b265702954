' Jedna otvorena instanca po ekranu, za ekrane koji jos nisu napisani (ToDoForm, ConnectForm, ...).
Partial Module modMain

    Friend fToDo As ToDoForm
    Friend fConnect As ConnectForm
    Friend fHotCleaning As CleaningList
    Friend fHotArivals As ArrivalForm
    Friend fHotFrontDesk As FrontDeskForm
    Friend fHotRates As RatesForm
    Friend fPomForm As PomocnaShowForm
    Friend fPom2Form As PomocnaShow2Form

End Module
