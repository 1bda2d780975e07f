''' <summary>
''' Month picker (1-12) placed on COST02 and COSTX; those forms read nothing from it yet.
''' </summary>
Public Class UC_CMB_MONTH
End Class
