' Runs the form and uses three buttons to show how Order instances behave as references: one
' object, two separate objects, then two variables sharing one object.
Option Strict On
Option Explicit On 
Public Class OrderForm

    <STAThread()> Public Shared Sub Main()
        Application.Run(New OrderForm())
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    Private Sub btnObj1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObj1.Click
        Dim objOrder As Order
        objOrder = New Order

        objOrder.No = "100"
        MsgBox(objOrder.No)
    End Sub

    Private Sub btnObj2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObj2.Click
        Dim objOrder1 As Order
        Dim objOrder2 As Order
        objOrder1 = New Order
        objOrder2 = New Order

        objOrder1.No = "100"
        objOrder2.No = "200"
        ' Each New made its own object, so the message shows "100 200".
        MsgBox(objOrder1.No & " " & objOrder2.No)
    End Sub

    Private Sub btnObj3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObj3.Click
        Dim objOrder1 As Order
        Dim objOrder2 As Order
        objOrder1 = New Order
        objOrder2 = New Order

        objOrder1.No = "100"
        objOrder2.No = "200"

        ' Copies the reference, not the field, so both variables now reach the first object and
        ' the message shows "100 100".
        objOrder2 = objOrder1

        MsgBox(objOrder1.No & " " & objOrder2.No)
    End Sub
End Class
