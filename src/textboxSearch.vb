' STP06 names its search boxes textboxSearch.textboxSearchPFRF and creates them as
' textboxSearchTORVIVEL: both are the program's textboxSearchPFRF under those names.
Namespace textboxSearch
    Public Class textboxSearchPFRF
        Inherits Global.EVREREX.textboxSearchPFRF
    End Class
End Namespace

Public Class textboxSearchTORVIVEL
    Inherits textboxSearch.textboxSearchPFRF
End Class
