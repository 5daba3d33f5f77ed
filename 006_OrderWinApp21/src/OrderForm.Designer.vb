Option Strict On
Option Explicit On 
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents btnObj1 As System.Windows.Forms.Button
    Friend WithEvents btnObj2 As System.Windows.Forms.Button
    Friend WithEvents btnObj3 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnObj1 = New System.Windows.Forms.Button
        Me.btnObj2 = New System.Windows.Forms.Button
        Me.btnObj3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnObj1
        '
        Me.btnObj1.Location = New System.Drawing.Point(40, 16)
        Me.btnObj1.Name = "btnObj1"
        Me.btnObj1.Size = New System.Drawing.Size(120, 23)
        Me.btnObj1.TabIndex = 1
        Me.btnObj1.Text = "オブジェクト作成1"
        '
        'btnObj2
        '
        Me.btnObj2.Location = New System.Drawing.Point(40, 48)
        Me.btnObj2.Name = "btnObj2"
        Me.btnObj2.Size = New System.Drawing.Size(120, 23)
        Me.btnObj2.TabIndex = 2
        Me.btnObj2.Text = "オブジェクト作成2"
        '
        'btnObj3
        '
        Me.btnObj3.Location = New System.Drawing.Point(40, 80)
        Me.btnObj3.Name = "btnObj3"
        Me.btnObj3.Size = New System.Drawing.Size(120, 23)
        Me.btnObj3.TabIndex = 3
        Me.btnObj3.Text = "オブジェクト作成3"
        '
        'OrderForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(200, 133)
        Me.Controls.Add(Me.btnObj3)
        Me.Controls.Add(Me.btnObj2)
        Me.Controls.Add(Me.btnObj1)
        Me.MaximizeBox = False
        Me.Name = "OrderForm"
        Me.Text = "ようこそ、山田太郎さん"
        Me.ResumeLayout(False)

    End Sub

End Class
