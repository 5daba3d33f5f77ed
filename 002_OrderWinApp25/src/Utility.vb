' Shared read-only values plus a helper that scales amounts by Tax.
Option Strict On
Option Explicit On
Public Class Utility

    Public Shared ReadOnly CompanyName As String = "株式会社 サンプル商事"

    '共有変数
    Public Shared ReadOnly Tax As Decimal = 1.05D

    '共有メソッド
    Public Shared Function ZeiKomi(ByVal d As Decimal) As Decimal
        ' Multiplies by the Tax factor, so 200 returns 210.00.
        Return d * Tax
    End Function

End Class
