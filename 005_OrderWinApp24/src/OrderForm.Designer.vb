Option Strict On
Option Explicit On

Partial Class OrderForm
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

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
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents btnGarbage1 As System.Windows.Forms.Button
    Friend WithEvents btnGarbage2 As System.Windows.Forms.Button
    Friend WithEvents btnGarbage3 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtNo = New System.Windows.Forms.TextBox
        Me.btnGarbage1 = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblNo = New System.Windows.Forms.Label
        Me.btnGarbage2 = New System.Windows.Forms.Button
        Me.btnGarbage3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtNo
        '
        Me.txtNo.Location = New System.Drawing.Point(96, 64)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.TabIndex = 0
        Me.txtNo.Text = ""
        '
        'btnGarbage1
        '
        Me.btnGarbage1.Location = New System.Drawing.Point(72, 104)
        Me.btnGarbage1.Name = "btnGarbage1"
        Me.btnGarbage1.Size = New System.Drawing.Size(152, 23)
        Me.btnGarbage1.TabIndex = 1
        Me.btnGarbage1.Text = "実行（ガベージコレクション1）"
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(32, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(232, 24)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.Text = "注文番号を入力し、登録か取消のいずれかのボタンをクリックしてください。"
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(24, 68)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(72, 16)
        Me.lblNo.TabIndex = 4
        Me.lblNo.Text = "注文番号"
        '
        'btnGarbage2
        '
        Me.btnGarbage2.Location = New System.Drawing.Point(72, 136)
        Me.btnGarbage2.Name = "btnGarbage2"
        Me.btnGarbage2.Size = New System.Drawing.Size(152, 23)
        Me.btnGarbage2.TabIndex = 5
        Me.btnGarbage2.Text = "実行（ガベージコレクション2）"
        '
        'btnGarbage3
        '
        Me.btnGarbage3.Location = New System.Drawing.Point(72, 168)
        Me.btnGarbage3.Name = "btnGarbage3"
        Me.btnGarbage3.Size = New System.Drawing.Size(152, 23)
        Me.btnGarbage3.TabIndex = 6
        Me.btnGarbage3.Text = "実行（ガベージコレクション3）"
        '
        'OrderForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 197)
        Me.Controls.Add(Me.btnGarbage3)
        Me.Controls.Add(Me.btnGarbage2)
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnGarbage1)
        Me.Controls.Add(Me.txtNo)
        Me.MaximizeBox = False
        Me.Name = "OrderForm"
        Me.Text = "ようこそ、田中一郎さん"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
