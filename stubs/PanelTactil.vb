' Stand-in for the touch panel of the outside PanelTactil2017 library, which no registry serves:
' a plain Panel, since the program calls none of its members.
Namespace Global.PanelTactil2017
    Public Class PanelTactil
        Inherits Panel
    End Class
End Namespace
