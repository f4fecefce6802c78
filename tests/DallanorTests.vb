Imports posExample.dallanor

Public Class DallanorTests
    Inherits FormTest

    ''' <summary>
    ''' Points the dallanor proxy at the second path that FormTest's gateway on port 8089 serves, so
    ''' these calls go through the same handler as the stage calls.
    ''' </summary>
    Private ReadOnly service As New usaepayService With {.Url = "http://127.0.0.1:8089/soap/gate/21A44C5E"}
    Private ReadOnly sale As New TransactionRequestObject With {.Command = "sale", .Details = New TransactionDetail With {.Amount = 4.4, .AmountSpecified = True}}

    Private Shared Function DallanorToken(pin As String) As ueSecurityToken
        ' The gateway rehashes its source key, the seed taken from this token and its own pin,
        ' 1234, and compares the result with HashValue.
        Return New ueSecurityToken With {.SourceKey = "YOUR_SOURCE_KEY", .PinHash = New ueHash With {.Seed = "7", .Type = "md5", .HashValue = PinHash("7", pin)}}
    End Function

    <Fact>
    Public Sub RunSale_ReturnsTheApprovedResponse_AndAWrongPinThrowsTheFault()
        Dim response = service.runSale(DallanorToken("1234"), sale)
        Assert.Equal("Approved", response.Result)
        Assert.Equal(4.4, response.AuthAmount)
        Assert.NotEmpty(response.RefNum)

        ' With pin 9999 the hashes differ. The gateway answers with a SOAP fault and status 500,
        ' and the proxy raises a SoapException whose Message is the faultstring.
        Dim fault = Assert.Throws(Of Web.Services.Protocols.SoapException)(Sub() service.runSale(DallanorToken("9999"), sale))
        Assert.Equal("Invalid pin hash", fault.Message)
    End Sub

    <Fact>
    Public Sub RunSaleAsync_RaisesRunSaleCompletedWithTheResponse()
        Dim completed As runSaleCompletedEventArgs = Nothing
        AddHandler service.runSaleCompleted, Sub(sender, e) completed = e
        service.runSaleAsync(DallanorToken("1234"), sale, "state")

        ' WaitFor pumps the message loop until the handler has stored the event arguments, for up
        ' to ten seconds.
        Assert.True(WaitFor(Function() completed IsNot Nothing))
        Assert.Null(completed.Error)
        Assert.Equal("state", completed.UserState)
        Assert.Equal("Approved", completed.Result.Result)
        Assert.Equal(4.4, completed.Result.AuthAmount)
    End Sub

End Class
