Partial Public Class OrderForm
	Inherits System.Windows.Forms.Form

	' リソースの後始末をする
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

#Region " Windows フォーム デザイナで生成されたコード "

	Private components As System.ComponentModel.IContainer

	' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	' Windows フォーム デザイナを使用して変更できます。  
	' コード エディタを使って変更しないでください。
	Friend WithEvents btnConst As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.btnConst = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'btnConst
		'
		Me.btnConst.Location = New System.Drawing.Point(40, 16)
		Me.btnConst.Name = "btnConst"
		Me.btnConst.Size = New System.Drawing.Size(120, 23)
		Me.btnConst.TabIndex = 1
		Me.btnConst.Text = "コンストラクタ"
		'
		'OrderForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(200, 133)
		Me.Controls.Add(Me.btnConst)
		Me.MaximizeBox = False
		Me.Name = "OrderForm"
		Me.Text = "ようこそ、山田太郎さん"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
