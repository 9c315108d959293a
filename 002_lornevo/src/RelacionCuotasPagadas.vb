''' <summary>
''' Empty class that declares no members and holds no state.
''' </summary>
Public Class RelacionCuotasPagadas

End Class
