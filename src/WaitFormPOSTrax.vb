''' <summary>The wait form that CambiarInventario and Close_CashBack show while a long change runs.</summary>
Partial Public Class WaitFormPOSTrax
End Class
