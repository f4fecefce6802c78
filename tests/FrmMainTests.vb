Imports Microsoft.Win32

Public Class FrmMainTests
    Inherits FormTest

    <Fact>
    Public Sub Start_CreatesTheKey_LoadsKeyAndPinFromTheRegistry_AndRefreshRereadsTheStatus()
        ' The first opening must create the key under HKEY_CURRENT_USER. FormTest's Dispose
        ' deletes the key again after each test.
        OpenMain().Dispose()
        Assert.NotNull(Registry.CurrentUser.OpenSubKey("PosDeviceServer"))
        Registry.SetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourcePin", "9999")
        Dim form = OpenMain()
        Assert.Equal("YOUR_SOURCE_KEY", form.txtSourceKey.Text)
        Assert.Equal("9999", form.txtPin.Text)
        ' The stored pin 9999 gives a hash the gateway rejects, so the form shows the gateway's
        ' fault text after "Offline:".
        Assert.Equal("Offline: Invalid pin hash", form.statusBottom.Items(0).Text)

        form.txtPin.Text = "1234"
        form.btnRefresh.PerformClick()
        ' With the right pin the status query succeeds. No device has registered yet, so the
        ' gateway returns the state "not registered" with no model.
        Assert.Equal("not registered", form.statusBottom.Items(0).Text)
        Assert.Equal("No device connected", form.lblDeviceModel.Text)
    End Sub

    <Fact>
    Public Sub SetKey_SavesKeyAndPin_AndShowsTheGatewayFaultForAWrongPin()
        Dim form = OpenMain()
        form.txtPin.Text = "0000"
        form.btnSetKey.PerformClick()
        Assert.Equal("0000", Registry.GetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourcePin", Nothing))
        Assert.Equal("YOUR_SOURCE_KEY", Registry.GetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourceKey", Nothing))
        Assert.Equal("Offline: Invalid pin hash", form.statusBottom.Items(0).Text)

        form.txtPin.Text = "1234"
        form.btnSetKey.PerformClick()
        Assert.Equal("not registered", form.statusBottom.Items(0).Text)
    End Sub

    <Fact>
    Public Sub Connect_ShowsThePinAndRegistersTheDevice_DisconnectRemovesIt()
        Dim form = OpenMain()
        Assert.Equal(195, form.Height)
        form.btnGetRegistrationPin.PerformClick()
        ' FormTest closes the message box and keeps its text. The pin is the next value of the
        ' gateway's id counter, which is why it is only digits.
        Assert.Matches("Enter the following pin on the POS device you wish to connect: \n\n\d+\n", MessageBoxes.Single())
        ' The gateway registers the device as soon as it hands out the pin, so the status read
        ' after Connect finds it online with the simulated model, serial and IP.
        Assert.Equal("Simulated POS", form.lblDeviceModel.Text)
        Assert.Equal("online", form.lblDeviceStatus.Text)
        Assert.Equal("Serial #: SIM-0001", form.statusBottom.Items(1).Text)
        Assert.Equal("IP: 127.0.0.1", form.statusBottom.Items(2).Text)
        Assert.Equal(681, form.Height)
        Assert.Equal("Disconnect", form.btnGetRegistrationPin.Text)

        form.btnGetRegistrationPin.PerformClick()
        Assert.Equal("Successfully removed device", form.lblDeviceStatus.Text)
        Assert.Equal("Connect", form.btnGetRegistrationPin.Text)
        form.btnRefresh.PerformClick()
        Assert.Equal("not registered", form.lblDeviceStatus.Text)

        ' From here the device registers late. The first status query finds "pending", and only
        ' that query marks it registered, which the form's timer then picks up as online.
        Gateway.PinEnteredLate = True
        form.btnGetRegistrationPin.PerformClick()
        Assert.Equal("pending", form.lblDeviceStatus.Text)
        Assert.True(WaitFor(Function() form.btnGetRegistrationPin.Text = "Disconnect"))
        Assert.Equal("online", form.lblDeviceStatus.Text)
    End Sub

    <Fact>
    Public Sub ItemButtonsAddLinesAndTotal_ClearOrderEmptiesThem()
        Dim form = OpenMain()
        Assert.False(form.btnTakePayment.Enabled)

        form.btnAddItem1.PerformClick()
        form.btnAddItem2.PerformClick()
        form.btnAddItem3.PerformClick()
        form.btnAddItem4.PerformClick()
        ' Each line is the price as the form formats it, then two spaces and the name. The total
        ' is 1.5 + 2.9 + 1.25 + 2 = 7.65.
        Assert.Equal(New String() {"$1.5  Coffee", "$2.9  Eggs", "$1.25  Toast", "$2  Oatmeal"}, form.listItems.Items.Cast(Of String)().ToArray())
        Assert.Equal("$7.65", form.lblTotal.Text)
        Assert.True(form.btnTakePayment.Enabled)

        form.btnClearOrder.PerformClick()
        Assert.Empty(form.listItems.Items)
        Assert.Equal("$0.00", form.lblTotal.Text)
        Assert.False(form.btnTakePayment.Enabled)
    End Sub

    <Fact>
    Public Sub DisplayMessageAndClearScreen_ReachTheDevice()
        ' The client registers the device before the form opens, so the form starts connected. The
        ' gateway throws on any screen call when no device is registered.
        Client.getRegistrationPin(Token())
        Dim form = OpenMain()
        form.btnDisplayMessage.PerformClick()
        Assert.Equal("Idle: This is a test", Client.getPosDeviceScreen(Token()))
        form.btnClearScreen.PerformClick()
        Assert.Equal("", Client.getPosDeviceScreen(Token()))
        Assert.Empty(MessageBoxes)
    End Sub

    <Fact>
    Public Sub StatusTimer_ResetsTheFormWhenTheDeviceIsNeitherOnlineNorOffline()
        Client.getRegistrationPin(Token())
        Dim form = OpenMain()
        Assert.Equal("Disconnect", form.btnGetRegistrationPin.Text)
        ' Removing the registration from outside leaves the state "not registered", and the form's
        ' status timer has to notice this by itself.
        Client.deletePosDeviceRegistration(Token())

        Assert.True(WaitFor(Function() form.btnGetRegistrationPin.Text = "Connect"))
        Assert.Equal(195, form.Height)
        Assert.Equal("No device connected", form.lblDeviceModel.Text)
        Assert.Equal("not registered", form.lblDeviceStatus.Text)
        Assert.False(form.timerDeviceStatus.Enabled)
    End Sub

End Class
