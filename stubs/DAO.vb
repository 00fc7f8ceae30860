' Stand-in for DAO, the Microsoft DAO 3.6 COM library, which is not to be had here. It holds only
' the two types that UpgradeSupport.vb declares; nothing in the program uses the engine itself.
Namespace Global.DAO

    Public Interface DBEngine
    End Interface

    Public Class DBEngineClass
        Implements DBEngine
    End Class

End Namespace
