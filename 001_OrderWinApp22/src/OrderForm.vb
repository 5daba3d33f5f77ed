' Runs this form as the application's entry point, and each btnConst click builds a new Order and
' shows its constructor-set number, "000", in a message box.
Partial Public Class OrderForm

	' フォームが初期化されるときの処理
	Public Sub New()
		MyBase.New()

		'
		' Windows フォーム デザイナ サポートのために必要です。
		'
		InitializeComponent()

	End Sub

	' アプリケーションのメイン エントリ ポイントです。
	<STAThread()> Public Shared Sub Main()
		Application.Run(New OrderForm())
	End Sub

	Private Sub btnConst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles btnConst.Click
		Dim order As New Order()
		MsgBox(order.No)
	End Sub
End Class
