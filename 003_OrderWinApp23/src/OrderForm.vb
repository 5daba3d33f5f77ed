''' <summary>
''' Form that starts the app and, on a button click, shows the numbers set by both Order
''' constructors.
''' </summary>
Public Class OrderForm

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、windows フォームデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
    End Sub

    ''' <summary>
    ''' アプリケーションのメイン エントリ ポイント
    ''' </summary>
    Shared Sub Main()
        System.Windows.Forms.Application.Run(New OrderForm())
    End Sub

    Private Sub btnOverload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverload.Click
        Dim ob1 As New Order
        Dim ob2 As New Order("001")
        ' Shows "000 001": the default "000", then the passed value.
        MsgBox(ob1.No + " " + ob2.No)
    End Sub
End Class
