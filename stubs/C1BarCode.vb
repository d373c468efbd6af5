' Stand-in for ComponentOne's barcode control (C1.Win.C1BarCode), which no package registry here
' serves: a plain control.
Namespace Global.C1.Win.C1BarCode

    Public Class C1BarCode
        Inherits Control
    End Class

End Namespace
