' Builds an Order or a VipOrder from the text boxes on each button click and runs Execute or
' Cancel on it. The VIP checkbox picks which class is used and also switches whether the VIP name
' box can be edited. Each click makes a new order object, so nothing carries over between clicks.
' Main starts the form on an STA thread.
Partial Public Class OrderForm
    Inherits System.Windows.Forms.Form

    <STAThread()> Public Shared Sub Main()
        Application.Run(New OrderForm())
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    '実行時
    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click

        If chkVip.Checked = False Then
            Dim order As New Order
            ' Input "15" gives No "0015"; an empty box gives "00".
            order.No = "00" & Me.txtNo.Text
            order.Execute()
        Else
            Dim vipOrder As New VipOrder
            vipOrder.No = "00" & Me.txtNo.Text
            vipOrder.VipName = Me.txtVipName.Text
            ' Calls the VipOrder override, so the message includes VipName.
            vipOrder.Execute()
        End If

    End Sub

    '取消時
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If chkVip.Checked = False Then
            Dim order As New Order
            order.No = "00" & Me.txtNo.Text
            order.Cancel()
        Else
            Dim vipOrder As New VipOrder
            vipOrder.No = "00" & Me.txtNo.Text
            vipOrder.VipName = Me.txtVipName.Text
            ' Cancel is not overridden, so VipName is set but the message shows only No.
            vipOrder.Cancel()
        End If

    End Sub

    'chkVipのチェック状態に応じて、txtVipNameのReadOnlyプロパティを変化させる
    Private Sub chkVip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVip.CheckedChanged

        ' Runs only when the check state changes, so editability before the first toggle is
        ' whatever the box already had.
        If chkVip.Checked = False Then
            Me.txtVipName.ReadOnly = True
        Else
            Me.txtVipName.ReadOnly = False
        End If

    End Sub

End Class
