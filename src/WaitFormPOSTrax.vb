Public Class WaitFormPOSTrax
    Inherits DevExpress.XtraWaitForm.WaitForm
End Class
