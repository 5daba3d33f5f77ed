Option Strict On
Option Explicit On

Partial Public Class UseUtilityForm

#Region " Windows フォーム デザイナで生成されたコード "

	'フォームは Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	Friend WithEvents btnUse As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.btnUse = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'btnUse
		'
		Me.btnUse.Location = New System.Drawing.Point(54, 32)
		Me.btnUse.Name = "btnUse"
		Me.btnUse.Size = New System.Drawing.Size(184, 32)
		Me.btnUse.TabIndex = 0
		Me.btnUse.Text = "共有変数、共有メソッド"
		'
		'UseUtilityForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(292, 93)
		Me.Controls.Add(Me.btnUse)
		Me.Name = "UseUtilityForm"
		Me.Text = "UseUtilityForm"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
