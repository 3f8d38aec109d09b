Partial Public Class QINST
End Class
