'VipOrder.vb:OrderWinApp2_7

'VipOrderクラス
Public Class VipOrder : Inherits Order

    '顧客名
    Public VipName As String

    '実行処理
    Public Overrides Sub Execute()

        ' No and VipName join with no separator: "0015" and "X" give "0015X様".
        MsgBox(No & VipName & "様の、VIP注文を実行しました。")

    End Sub

End Class
