Partial Public Class OrderForm

    'フォームは dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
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

    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnExecute As System.Windows.Forms.Button
    Friend WithEvents chkVip As System.Windows.Forms.CheckBox
    Friend WithEvents lblVipName As System.Windows.Forms.Label
    Friend WithEvents txtVipName As System.Windows.Forms.TextBox
    Friend WithEvents grpVip As System.Windows.Forms.GroupBox
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtNo = New System.Windows.Forms.TextBox()
        Me.btnExecute = New System.Windows.Forms.Button()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.chkVip = New System.Windows.Forms.CheckBox()
        Me.lblVipName = New System.Windows.Forms.Label()
        Me.txtVipName = New System.Windows.Forms.TextBox()
        Me.grpVip = New System.Windows.Forms.GroupBox()
        Me.grpVip.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtNo
        '
        Me.txtNo.Location = New System.Drawing.Point(96, 64)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.TabIndex = 0
        Me.txtNo.Text = ""
        '
        'btnExecute
        '
        Me.btnExecute.Location = New System.Drawing.Point(45, 200)
        Me.btnExecute.Name = "btnExecute"
        Me.btnExecute.TabIndex = 2
        Me.btnExecute.Text = "実行"
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(32, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(232, 24)
        Me.lblInfo.TabIndex = 5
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
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(173, 200)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "取消"
        '
        'chkVip
        '
        Me.chkVip.Location = New System.Drawing.Point(48, 16)
        Me.chkVip.Name = "chkVip"
        Me.chkVip.Size = New System.Drawing.Size(136, 24)
        Me.chkVip.TabIndex = 0
        Me.chkVip.Text = "VIP専用注文をする"
        '
        'lblVipName
        '
        Me.lblVipName.Location = New System.Drawing.Point(48, 48)
        Me.lblVipName.Name = "lblVipName"
        Me.lblVipName.Size = New System.Drawing.Size(40, 16)
        Me.lblVipName.TabIndex = 2
        Me.lblVipName.Text = "VIP名"
        '
        'txtVipName
        '
        Me.txtVipName.Location = New System.Drawing.Point(104, 48)
        Me.txtVipName.Name = "txtVipName"
        Me.txtVipName.ReadOnly = True
        Me.txtVipName.TabIndex = 1
        Me.txtVipName.Text = ""
        '
        'grpVip
        '
        Me.grpVip.Controls.Add(Me.txtVipName)
        Me.grpVip.Controls.Add(Me.chkVip)
        Me.grpVip.Controls.Add(Me.lblVipName)
        Me.grpVip.Location = New System.Drawing.Point(24, 96)
        Me.grpVip.Name = "grpVip"
        Me.grpVip.Size = New System.Drawing.Size(248, 88)
        Me.grpVip.TabIndex = 1
        Me.grpVip.TabStop = False
        Me.grpVip.Text = "VIP注文"
        '
        'OrderForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 237)
        Me.Controls.Add(Me.grpVip)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnExecute)
        Me.Controls.Add(Me.txtNo)
        Me.MaximizeBox = False
        Me.Name = "OrderForm"
        Me.Text = "ようこそ、前田佳宏さん"
        Me.grpVip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
