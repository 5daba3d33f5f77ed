''' <summary>
''' Orderクラス ver2.3
''' </summary>
Public Class Order
    Public No As String
    ''' <summary>
    ''' Orderクラスを初期化する
    ''' </summary>
    Public Sub New()
        ' Default number used when none is given, so ob1 shows 000.
        No = "000"
    End Sub
    ''' <summary>
    ''' Orderクラスを初期化する
    ''' </summary>
    Public Sub New(ByVal s As String)
        No = s
    End Sub
End Class
