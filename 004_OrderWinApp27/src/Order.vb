'Order.vb:OrderWinApp2_7

'Orderクラス
Public Class Order

    Public No As String
    '実行処理
    Overridable Sub Execute()
        MsgBox(No & "の注文を実行しました。")
    End Sub
    '取消処理
    Sub Cancel()
        ' Not overridable, so a VipOrder also shows this plain message.
        MsgBox(No & "の注文を取消しました。")
    End Sub
End Class
