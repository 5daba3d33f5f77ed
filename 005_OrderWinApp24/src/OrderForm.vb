' Each of three button handlers builds an Order from the text box and shows it in a message box;
' they differ only in how the Order references are dropped afterwards.
Option Strict On
Option Explicit On

Public Class Order
    Public No As String

    Public Sub Execute()
        MsgBox(No + "の注文を実行しました。")
    End Sub
End Class

Public Class OrderForm

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub btnGarbage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGarbage1.Click
        Dim o As New Order
        ' Prefixes the typed text with "00", so "123" becomes "00123".
        o.No = "00" + txtNo.Text
        o.Execute()
    End Sub

    '　２番目のボタン
    Private Sub btnGarbage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGarbage2.Click
        Dim o2 As Order
        o2 = New Order

        o2.No = "00" + txtNo.Text
        o2.Execute()
        ' Clears the only reference, so this Order can be garbage collected before the handler
        ' returns.
        o2 = Nothing
    End Sub

    Private Sub btnGarbage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGarbage3.Click
        '（ガベージコレクション３）
        Dim o3 As Order
        Dim o4 As Order
        o3 = New Order
        o4 = New Order

        o3.No = "00" + txtNo.Text
        o3.Execute()
        ' After this, no variable refers to the first Order, and o4's Order is never filled in or
        ' executed.
        o3 = o4
    End Sub

End Class
