Imports System.Collections.Generic
Imports System.Reflection
Imports Xunit

' Drives each program's real form as its Sub Main opens it, one test at a time: Mono's
' Windows Forms wants one UI thread.
Public Class OrderFormTests

    ' Clicks the named button and returns the text of each message box it shows, in order.
    ' MsgBox is modal; a timer started before the click reads Mono's message box form and closes it.
    Private Shared Function Click(ByVal form As Form, ByVal name As String) As List(Of String)
        ' Message texts are added in the order the boxes are closed, which is the order the click
        ' showed them.
        Dim texts As New List(Of String)
        ' The modal loop of each MsgBox keeps pumping messages, so this timer still ticks while
        ' PerformClick is blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' The first open form that is not the test's form is taken as the box, and only
                ' one is closed per tick, so a click that shows two boxes is read over two ticks.
                For Each box As Form In Application.OpenForms
                    If box IsNot form Then
                        ' The null-conditional below keeps a form without this private field from
                        ' throwing; a Nothing value is added instead.
                        Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        texts.Add(CStr(field?.GetValue(box)))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        ' PerformClick returns only after the handler and all its boxes finish, so the list is
        ' complete here; if no box shows, it stays empty.
        CType(Find(form, name), Button).PerformClick()
        ' Disposing stops the timer, so it cannot close forms opened later in the test.
        timer.Dispose()
        Return texts
    End Function

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' The search includes nested containers; indexing (0) throws when no control has the name,
        ' which fails the test.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Open(ByVal form As Form) As Form
        ' Showing lists the form in Application.OpenForms, where the tick skips it by reference.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub App22ConstructorShowsDefaultNumber()
        Using form As Form = Open(New OrderWinApp2_2.OrderForm())
            Assert.Equal({"000"}, Click(form, "btnConst"))
        End Using
    End Sub

    <Fact>
    Public Sub App23OverloadShowsDefaultAndGivenNumber()
        Using form As Form = Open(New OrderWinApp2_3.OrderForm())
            Assert.Equal({"000 001"}, Click(form, "btnOverload"))
        End Using
    End Sub

    <Fact>
    Public Sub App25UseShowsCompanyThenPriceWithTax()
        Using form As Form = Open(New OrderWinApp2_5.UseUtilityForm())
            ' Two boxes are expected in order, each closed by its own tick.
            Assert.Equal({"株式会社 サンプル商事", "105.00"}, Click(form, "btnUse"))
        End Using
    End Sub

    <Theory>
    <InlineData("btnObj1", "100")>
    <InlineData("btnObj2", "100 200")>
    <InlineData("btnObj3", "100 100")>
    Public Sub App21ObjectButtonsShowOrderNumbers(ByVal button As String, ByVal expected As String)
        Using form As Form = Open(New OrderWinApp2_1.OrderForm())
            Assert.Equal({expected}, Click(form, button))
        End Using
    End Sub

    <Theory>
    <InlineData("btnGarbage1")>
    <InlineData("btnGarbage2")>
    <InlineData("btnGarbage3")>
    Public Sub App24GarbageButtonsExecuteOrder(ByVal button As String)
        Using form As Form = Open(New OrderWinApp2_4.OrderForm())
            ' The text 123 is expected back padded to five digits, as 00123.
            Find(form, "txtNo").Text = "123"
            Assert.Equal({"00123の注文を実行しました。"}, Click(form, button))
        End Using
    End Sub

    <Theory>
    <InlineData("btnExecute", "00123の注文を実行しました。", "00123田中様の、VIP注文を実行しました。")>
    <InlineData("btnCancel", "00123の注文を取消しました。", "00123の注文を取消しました。")>
    Public Sub App27ButtonsShowPlainThenVipMessage(ByVal button As String, ByVal plain As String, ByVal vip As String)
        Using form As Form = Open(New OrderWinApp2_7.OrderForm())
            Find(form, "txtNo").Text = "123"
            Assert.Equal({plain}, Click(form, button))
            ' With the VIP box checked and a name entered, only Execute changes its message;
            ' Cancel repeats the plain text.
            CType(Find(form, "chkVip"), CheckBox).Checked = True
            Find(form, "txtVipName").Text = "田中"
            Assert.Equal({vip}, Click(form, button))
        End Using
    End Sub

    <Fact>
    Public Sub App27VipCheckBoxSwitchesNameReadOnly()
        Using form As Form = Open(New OrderWinApp2_7.OrderForm())
            Dim vip As CheckBox = CType(Find(form, "chkVip"), CheckBox)
            Dim name As TextBox = CType(Find(form, "txtVipName"), TextBox)
            Assert.True(name.ReadOnly)
            ' Setting Checked raises the change handler at once, so ReadOnly can be asserted
            ' straight after.
            vip.Checked = True
            Assert.False(name.ReadOnly)
            vip.Checked = False
            Assert.True(name.ReadOnly)
        End Using
    End Sub
End Class
