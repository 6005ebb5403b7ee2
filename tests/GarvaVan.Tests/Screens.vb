' The program's default form instances, as its own code reaches them (My.Forms).
Friend Module Screens
    Public ReadOnly Property Forms As Global.GarvaVan.My.MyProject.MyForms
        Get
            Return Global.GarvaVan.My.MyProject.Forms
        End Get
    End Property
End Module
