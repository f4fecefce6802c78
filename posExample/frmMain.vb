Imports System.Security.Cryptography
''' <summary>
''' Main counter form. It holds one shared checkout request, the running order and the device state,
''' and it signs every web service call with a fresh token from getToken.
''' </summary>
Public Class frmMain

    Dim registered As Boolean
    Dim SourceKey = "YOUR_SOURCE_KEY"
    Dim Pin = "1234"

    ' setup webservice 
    Dim client As New stage.usaepayService
    Dim RequestID As String

    ' Variables to maintain current order amount 
    Dim total As Double
    Dim request As stage.CheckOutRequest
    Dim linenum As Integer = 0
    Dim lineItems As New List(Of stage.LineItem)


    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Update the form UI to reflect current device status

        lblDeviceModel.Text = "No device connected"
        lblDeviceStatus.Text = ""
        btnTakePayment.Enabled = False

        ' This request object is built once and reused by every payment. Each payment handler
        ' overwrites Amount, LineItems and ManuallyKey; the other fields are not reset.
        request = New stage.CheckOutRequest
        request.Software = "Example POS 1.0"
        request.Details = New stage.TransactionDetail
        request.Details.Invoice = "1001"
        request.Details.Clerk = "John"
        request.ManuallyKey = False
        ' The serializer sends a bool field only when its matching Specified flag is True, so each
        ' handler that sets ManuallyKey also sets this flag.
        request.ManuallyKeySpecified = True

        ' The PosDeviceServer key is created first, so a value missing under it falls back to the
        ' default passed in.
        My.Computer.Registry.CurrentUser.CreateSubKey("PosDeviceServer")
        txtSourceKey.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourceKey", SourceKey)
        ' The fields are copied from the boxes so the dialogs get the stored values, while
        ' getToken reads the boxes directly.
        SourceKey = txtSourceKey.Text

        txtPin.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourcePin", Pin)
        Pin = txtPin.Text

        refreshPOSDeviceStatus()

    End Sub

    Private Sub btnGetRegistrationPin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRegistrationPin.Click

        ' This button has different functions based on if the device is registered or not. 
        ' if the device is NOT registered, get a registration pin to register it with.
        ' once it is registered, you can see the model and status.
        ' if the device is registed, you can DELETE the registration so it is no longer valid 

        If registered Then

            ' If the delete call throws, nothing below runs and the form stays in the registered
            ' state.
            Try
                ' deleting the stored registation of the device 
                client.deletePosDeviceRegistration(getToken())
                lblDeviceModel.Text = "No device connected"
                lblDeviceStatus.Text = "Successfully removed device"

                ' update the form UI to reflect that we have no device registered
                btnGetRegistrationPin.Text = "Connect"
                registered = False
                timerDeviceStatus.Enabled = False
                statusBottom.Items(0).Text = "No device connected"
                statusBottom.Items(1).Text = "Serial #: - "
                statusBottom.Items(2).Text = "IP:    - "

            Catch ex As Exception
                MsgBox("Failed to disconnect device: " & ex.Message)
            End Try
        Else
            Try
                ' get the pin from the server, this is generated each time to
                ' ensure uniqueness.
                Dim pin As String = client.getRegistrationPin(getToken())

                ' display this pin to the user so they can enter it on the device 
                MsgBox("Enter the following pin on the POS device you wish to connect: " & vbLf & vbLf & pin & vbLf)
                lblDeviceStatus.Text = "Waiting for pin to be entered into device"

                ' start a timer to wait for device regisration to complete 
                timerDeviceStatus.Enabled = True

                refreshPOSDeviceStatus()
            Catch ex As Exception
                MsgBox("Error retrieving registration pin: " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnAddItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem1.Click
        ' add item #1 to the current order 
        addItem("Coffee", 1.5)
    End Sub

    Private Sub btnAddItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem2.Click
        ' add item #2 to the current order 
        addItem("Eggs", 2.9)
    End Sub

    Private Sub btnAddItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem3.Click
        ' add item #3 to the current order 
        addItem("Toast", 1.25)
    End Sub

    Private Sub btnAddItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem4.Click
        ' add item #4 to the current order 
        addItem("Oatmeal", 2.0)
    End Sub

    ''' <summary>
    ''' Each call appends a separate line with Qty 1 and a fixed SKU, so adding Coffee twice gives
    ''' two lines, not Qty 2.
    ''' </summary>
    Private Sub addItem(ByVal title As String, ByVal amount As Double)

        ' Add an item to the current order.
        ' this adds a line to the list and updates the order totals 
        ' also accumulate line items in object list to pass to checkout object. 

        total = total + amount
        listItems.Items.Add("$" & amount & "  " & title)
        ' The total uses the default Double text, so 1.5 + 2.9 shows as "$4.4", not "$4.40".
        lblTotal.Text = "$" & total

        Dim lineitem As New stage.LineItem
        lineitem.Qty = 1
        lineitem.UnitPrice = amount
        lineitem.Description = title
        lineitem.SKU = "9999"
        lineItems.Add(lineitem)

        If total > 0 Then
            btnTakePayment.Enabled = True
        End If

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' call refresh function
        refreshPOSDeviceStatus()
    End Sub

    Private Sub refreshPOSDeviceStatus()

        statusBottom.Items(0).Text = "Checking device status..."
        ' First get the pos device object... 
        Try
            ' Any exception from here on, network or data, drops the form into the same
            ' not-connected state as an unregistered device.
            Dim posdevice As stage.PosDevice = client.getPosDevice(getToken())
            ' Update the form status to reflect data from the posdevice object 
            lblDeviceModel.Text = posdevice.Model
            lblDeviceStatus.Text = posdevice.State
            statusBottom.Items(0).Text = posdevice.State
            statusBottom.Items(1).Text = "Serial #: " & posdevice.SerialNum
            statusBottom.Items(2).Text = "IP: " & posdevice.DeviceIP

            ' these statues show that the device has been registered 
            If posdevice.State = "offline" Or posdevice.State = "online" Then
                Me.Height = 681
                registered = True
                btnGetRegistrationPin.Text = "Disconnect"
                timerDeviceStatus.Enabled = True
            Else
                Me.Height = 195
                btnGetRegistrationPin.Text = "Connect"

                lblDeviceModel.Text = "No device connected"
                statusBottom.Items(1).Text = "Serial #: - "
                statusBottom.Items(2).Text = "IP:    - "
                registered = False
                ' keep polling while the pin is being entered on the device
                timerDeviceStatus.Enabled = (posdevice.State = "pending")
            End If
            Me.Update()
        Catch ex As Exception
            Me.Height = 195
            statusBottom.Items(0).Text = "Offline: " & ex.Message
            btnGetRegistrationPin.Text = "Connect"
            lblDeviceModel.Text = "No device connected"
            lblDeviceStatus.Text = ""
            statusBottom.Items(1).Text = "Serial #: - "
            statusBottom.Items(2).Text = "IP:    - "
            registered = False
            timerDeviceStatus.Enabled = False
        End Try
    End Sub

    Private Sub btnTakePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTakePayment.Click

        ' Before calling the querydevicestate WS method, 
        ' first call the ProcessPayment WS Method to enter payment detail 

        Dim dlgprocessing As New dialogProcessing
        request.Details.Amount = total
        request.Details.AmountSpecified = True
        ' ToArray copies the list into a new array, so items added after this click do not change
        ' the request that was sent.
        request.LineItems = lineItems.ToArray
        request.CompletionMessage = "This is a custom thank you message!"
        request.ScreenHeader = "Order #1234                        John Doe"
        request.ManuallyKey = False
        request.ManuallyKeySpecified = True
        dlgprocessing.checkoutrequest = request
        dlgprocessing.SourceKey = SourceKey
        dlgprocessing.Pin = Pin

        ' The dialog is shown before processing starts so it is on screen while the payment is in
        ' progress.
        dlgprocessing.Show()
        dlgprocessing.processPayment()


    End Sub

    Private Function getToken() As stage.ueSecurityToken

        ' we are using the UMHashPin authentication method which is calculated as follows:
        ' 1. Generate a SourceKey in the merchant console
        ' 2. Generate a random number (SEED)
        ' 3. Create a PIN number that is at least 4 digits (PIN)
        ' 4. Concatinate: SourceKey + Seed + Pin and call it Prehash
        ' 5. Apply the Hash Algorithm on Prehash (usually with MD5 but SHA-1 and SHA-256 are supported)
        ' 6. your PIN is now HashValue 
        Dim token As stage.ueSecurityToken = New stage.ueSecurityToken
        token.SourceKey = txtSourceKey.Text
        token.ClientIP = "127.0.0.1"
        token.PinHash = New stage.ueHash
        token.PinHash.Seed = GenerateSeed()
        token.PinHash.Type = "md5"

        ' The prehash is SourceKey, then Seed, then Pin, with no separators. For example, key "K",
        ' seed "42" and pin "1234" give "K421234". The Type "md5" must match the algorithm used in
        ' GenerateHash.
        Dim Prehash = token.SourceKey & token.PinHash.Seed & txtPin.Text
        token.PinHash.HashValue = GenerateHash(Prehash)
        Return token

    End Function

    Private Function GenerateSeed() As String

        ' Draw a fresh random number for each token from the system's cryptographic source.
        Dim bytes(7) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        ' Eight random bytes read as an unsigned 64-bit integer give a decimal seed of 1 to 20
        ' digits. Each token draws a new one, so its hash differs every time.
        Return BitConverter.ToUInt64(bytes, 0).ToString()

    End Function

    Private Function GenerateHash(ByVal SourceText As String) As String

        Dim ByteHash As Byte()
        ' Create an MD5 Provider object instance.
        Using Md5 As New MD5CryptoServiceProvider()
            ' Compute the hash value from the source text in the system default encoding.
            ByteHash = Md5.ComputeHash(System.Text.Encoding.Default.GetBytes(SourceText))
        End Using
        ' And convert it to String format for return.
        Dim sb As New System.Text.StringBuilder
        For counter As Integer = 0 To ByteHash.Length - 1
            ' "x2" writes each byte as two lowercase hex digits, so an MD5 hash is always 32
            ' characters long.
            sb.AppendFormat("{0:x2}", ByteHash(counter))
        Next
        Return sb.ToString()

    End Function


    Private Sub btnClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearScreen.Click
        ' send the clearPosDeviceScreen service request 
        Try
            client.clearPosDeviceScreen(getToken())
        Catch ex As Exception
            MsgBox("Failed to clear device screen: " & ex.Message)
        End Try

    End Sub

    Private Sub btnDisplayMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayMessage.Click
        ' send the displayPosDeviceScreen service request
        Try
            client.displayPosDeviceScreen(getToken(), "Idle", "This is a test")
        Catch ex As Exception
            MsgBox("Failed to display device screen: " & ex.Message)
        End Try

    End Sub

    Private Sub timerDeviceStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerDeviceStatus.Tick
        ' this timer is used to wait for the device to respond to our requests. 
        ' Usually this is needed to wait for the device to be registered.
        If registered Or lblDeviceStatus.Text = "pending" Then
            Console.WriteLine("updating device status")
            refreshPOSDeviceStatus()
            If registered Then timerDeviceStatus.Enabled = False
        End If
    End Sub

    Private Sub btnSetKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetKey.Click

        ' The values are saved first and then used for the refresh, so the status shown reflects
        ' the new credentials.
        SourceKey = txtSourceKey.Text
        Pin = txtPin.Text
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourceKey", SourceKey)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\PosDeviceServer", "SourcePin", Pin)
        refreshPOSDeviceStatus()

    End Sub

    Private Sub btnClearOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearOrder.Click
        total = 0
        lblTotal.Text = "$0.00"
        listItems.Items.Clear()
        lineItems.Clear()
        btnTakePayment.Enabled = False
    End Sub

    Private Sub btnManuallyKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManuallyKey.Click

        ' Attempt to initiate a manuallykey request with the POS device.
        ' Note: the process must originate from the POS device, not the host computer.
        Dim dlgprocessing As New dialogProcessing
        request.Details.Amount = total
        request.Details.AmountSpecified = True
        request.LineItems = lineItems.ToArray
        request.ManuallyKey = True
        request.ManuallyKeySpecified = True
        dlgprocessing.checkoutrequest = request
        dlgprocessing.SourceKey = SourceKey
        dlgprocessing.Pin = Pin

        dlgprocessing.Show()
        dlgprocessing.processPayment()
    End Sub

    Private Sub btnSigCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSigCapture.Click
        ' Initiate a pumDisplaySignatureBox request
        Dim dlgsignature As dialogSignature = New dialogSignature()
        dlgsignature.SourceKey = SourceKey
        dlgsignature.Pin = Pin
        dlgsignature.Show()
        dlgsignature.requestSignature()
    End Sub

End Class
