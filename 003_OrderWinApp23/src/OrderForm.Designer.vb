Partial Class OrderForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは windows フォーム デザイナで必要です。
    ' windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    Friend WithEvents btnOverload As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnOverload = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnOverload
        '
        Me.btnOverload.Location = New System.Drawing.Point(40, 16)
        Me.btnOverload.Name = "btnOverload"
        Me.btnOverload.Size = New System.Drawing.Size(120, 23)
        Me.btnOverload.TabIndex = 1
        Me.btnOverload.Text = "オーバーロード"
        '
        'OrderForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(200, 133)
        Me.Controls.Add(Me.btnOverload)
        Me.MaximizeBox = False
        Me.Name = "OrderForm"
        Me.Text = "ようこそ、佐藤花子さん"
        Me.ResumeLayout(False)

    End Sub

End Class
