''' <summary>
''' Month picker (1-12) placed on COST02 and COSTX; those forms read the month from its cmbMonth.
''' </summary>
Public Class UC_CMB_MONTH
End Class
