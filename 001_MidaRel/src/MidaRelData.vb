Option Strict On
Partial Class MidaRelData
End Class
