Public Class RatesTests
End Class
