''' <summary>
''' Drives the payment and signature dialogs opened from frmMain against the gateway that FormTest
''' starts on port 8089, and checks both what the dialogs show and what reached the gateway. Each
''' test starts from the main form, usually with a two-item order at $1.50 and $2.90. It clicks a
''' button, then finds the dialog among the open forms and waits for its polling to change the
''' status label. The gateway reports a request as working for two polls and done on the third, so
''' the waiting text comes first and the OK button later. The shared Client acts as the device,
''' reading or cancelling the request whose id the dialog wrote to the console.
''' </summary>
Public Class DialogTests
    Inherits FormTest

    Private Shared Function OrderOfTwo() As posExample.frmMain
        Dim form = OpenMain()
        form.btnAddItem1.PerformClick()
        form.btnAddItem2.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub TakePayment_SendsTheOrder_AndOffersOkWhenDone()
        OrderOfTwo().btnTakePayment.PerformClick()
        Dim dialog = OpenForm(Of posExample.dialogProcessing)()
        ' The gateway builds this text from the order: 1.50 + 2.90 = $4.40, two line items, and
        ' card swiped because the checkout was not manually keyed.
        Assert.True(WaitFor(Function() dialog.lblStatus.Text = "Waiting for customer: $4.40, 2 line items, card swiped"))
        Assert.False(dialog.OK_Button.Visible)

        Assert.True(WaitFor(Function() dialog.OK_Button.Visible))
        Assert.Equal("Approved: $4.40, 2 line items, card swiped", dialog.lblStatus.Text)
        Assert.False(dialog.Cancel_Button.Visible)
        dialog.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, dialog.DialogResult)
        Assert.Null(OpenForm(Of posExample.dialogProcessing)())
    End Sub

    <Fact>
    Public Sub TakePayment_CancelCancelsTheCheckoutAndCloses()
        OrderOfTwo().btnTakePayment.PerformClick()
        Dim dialog = OpenForm(Of posExample.dialogProcessing)()
        dialog.Cancel_Button.PerformClick()
        Assert.Null(OpenForm(Of posExample.dialogProcessing)())
        ' Cancel must have sent cancelCheckOut for the only requested id. The gateway turns a
        ' working request into cancelled, and that is what the later status query returns.
        Assert.Equal("cancelled", Client.getCheckOutStatus(Token(), RequestIds().Single()).Status)
    End Sub

    <Fact>
    Public Sub ManuallyKey_SendsTheCheckoutManuallyKeyed_AndTakePaymentAfterItIsSwiped()
        Dim form = OrderOfTwo()
        form.btnManuallyKey.PerformClick()
        Dim dialog = OpenForm(Of posExample.dialogProcessing)()
        Assert.True(WaitFor(Function() dialog.OK_Button.Visible))
        Assert.Equal("Approved: $4.40, 2 line items, manually keyed", dialog.lblStatus.Text)
        dialog.OK_Button.PerformClick()

        form.btnTakePayment.PerformClick()
        dialog = OpenForm(Of posExample.dialogProcessing)()
        Assert.True(WaitFor(Function() dialog.lblStatus.Text = "Waiting for customer: $4.40, 2 line items, card swiped"))
    End Sub

    <Fact>
    Public Sub CaptureSignature_OffersOkWhenDone_AndWritesTheSignature()
        OpenMain().btnSigCapture.PerformClick()
        Dim dialog = OpenForm(Of posExample.dialogSignature)()
        Assert.True(WaitFor(Function() dialog.OK_Button.Visible))
        Assert.Equal("Signed: Example completion message", dialog.lblStatus.Text)
        Dim signature = Client.getSignatureStatus(Token(), RequestIds().Single()).Signature
        Assert.Contains("signature: " & signature, Output.ToString())
    End Sub

    <Fact>
    Public Sub CancelledCheckout_ShowsRetry_WhichStartsANewOne()
        OrderOfTwo().btnTakePayment.PerformClick()
        Dim dialog = OpenForm(Of posExample.dialogProcessing)()
        ' The customer cancels at the device.
        Client.cancelCheckOut(Token(), RequestIds().Single())
        Assert.True(WaitFor(Function() dialog.btnRetry.Visible))
        Assert.Equal("Cancelled", dialog.lblStatus.Text)
        Assert.True(dialog.Cancel_Button.Visible)
        Assert.False(dialog.OK_Button.Visible)

        dialog.btnRetry.PerformClick()
        Assert.False(dialog.btnRetry.Visible)
        ' Retry starts a fresh checkout, so a second, distinct RequestID shows up in the console.
        Assert.Equal(2, RequestIds().Distinct().Count())
        Assert.True(WaitFor(Function() dialog.OK_Button.Visible))
    End Sub

    <Fact>
    Public Sub FailedStatusPoll_ShowsTheErrorInBothDialogs()
        Dim form = OrderOfTwo()
        form.btnTakePayment.PerformClick()
        form.btnSigCapture.PerformClick()
        ' The gateway goes away while both dialogs poll.
        Gateway.Stop()
        Assert.True(WaitFor(Function() OpenForm(Of posExample.dialogProcessing)().lblStatus.Text.StartsWith("Failed to get status from gateway: ")))
        Assert.True(WaitFor(Function() OpenForm(Of posExample.dialogSignature)().lblStatus.Text.StartsWith("Failed to get signature status: ")))
    End Sub

    <Fact>
    Public Sub EmptyRequestId_SkipsThePoll()
        Dim dialog As New posExample.dialogProcessing With {.SourceKey = "YOUR_SOURCE_KEY", .Pin = "1234"}
        dialog.Show()
        dialog.timerCheckStatus.Enabled = True
        Assert.True(WaitFor(Function() Output.ToString().Contains("ignoring update on empty requestid")))
        ' With no RequestID the dialog must not call the gateway at all, and its timer must stay
        ' on.
        Assert.DoesNotContain("getCheckOutStatus", Output.ToString())
        Assert.True(dialog.timerCheckStatus.Enabled)
    End Sub

End Class
