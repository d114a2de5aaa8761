Partial Public Class dsGalsalio
End Class
