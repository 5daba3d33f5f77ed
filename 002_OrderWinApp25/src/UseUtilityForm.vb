' A form whose button shows the shared company name and then a taxed amount.
Option Strict On
Option Explicit On

Public Class UseUtilityForm
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()

		'InitializeComponent() 呼び出しの後で初期化を追加します。

	End Sub

	Private Sub btnUse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUse.Click
        MsgBox(Utility.CompanyName)
        ' With Tax at 1.05, 100 shows as 105.00.
        MsgBox(Utility.ZeiKomi(100))
	End Sub

End Class
