Imports System.Security.Cryptography

Public Class frmMain

    Dim registered As Boolean
    Dim SourceKey = "YOUR_SOURCE_KEY"
    Dim Pin = "1234"

    '#######################################################################################
    '# Step 1: Import a web reference into your project to use the USAePAY SOAP WSDL API
    '#######################################################################################
    'Step 6: Create a new client instance
    Dim client As New stage.usaepayService()

    Dim RequestID As String

    '##############################################################################################################
    '# Step 13: Fill a running total
    '##############################################################################################################
    Dim total As Double

    '#########################################################################################################
    '#Step 7:  Create a checkout request object.  We will populate this request object with the necessary data
    '#########################################################################################################
    Dim request As stage.CheckOutRequest

    '###########################################################
    '# Some variables to track line items in POS transaction
    '###########################################################
    Dim linenum As Int32 = 0
    Dim lineItems As New List(Of stage.LineItem)

    ''' <summary>
    ''' The designer enables the timer before Load runs, but its Tick does nothing until a status
    ''' query sets registered or finds the pin "pending".
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        lblDeviceModel.Text = "No device connected"
        lblDeviceStatus.Text = ""

        ' Stays disabled until addItem sees a positive total.
        btnTakePayment.Enabled = False

        '###########################################################################
        '# Step 8: Set the software name and details for your transactions
        '###########################################################################
        request = New stage.CheckOutRequest()
        ' The request is built once at load and reused for every checkout, so Software and Invoice
        ' stay the same on each request.
        request.Software = "Example POS 1.0"

        '#########################################################################################################
        '# Step 9: Set the transaction detail data and the invoice # for the transaction
        '#########################################################################################################
        request.Details = New stage.TransactionDetail()
        request.Details.Invoice = "1001"

        '###############################################
        '# Step 10: Refresh POS Device status
        '###############################################
        refreshPOSDeviceStatus()
    End Sub

#Region "GUI Event Handlers"

#Region "Top GroupBox"
    Private Sub btnGetRegistrationPin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRegistrationPin.Click

        ' The same button connects or disconnects depending on registered, which is set only by
        ' refreshPOSDeviceStatus and by a successful delete below.
        If (registered) Then
            Try
                client.deletePosDeviceRegistration(getToken())
                lblDeviceModel.Text = "No device connected"
                lblDeviceStatus.Text = "Successfully removed device"
                btnGetRegistrationPin.Text = "Connect"
                ' These steps run only after deletePosDeviceRegistration returns; if it throws,
                ' the form stays in the connected state.
                registered = False
                timerDeviceStatus.Enabled = False
                statusBottom.Items(0).Text = "No device connected"
                statusBottom.Items(1).Text = "Serial #: - "
                statusBottom.Items(2).Text = "IP:    - "
            Catch ex As Exception
                MsgBox("Failed to disconnect device: " + ex.Message)
            End Try
        Else
            '##############################################################################################################
            '# Step 4: To setup a POS Device for use with your account, you will need to call the getRegistrationPin() method
            '# When succesful, this method will return a pin that you must submit to a POS Device to properly set it up
            '# Please ensure that the device is at the main screen and not in a previous session
            '##############################################################################################################
            Try
                Dim regPin As String
                ' getToken builds a new token with a new seed for each call.
                regPin = client.getRegistrationPin(getToken())
                MsgBox("Enter the following pin on the POS device you wish to connect: " & vbLf & vbLf & regPin & vbLf)

                lblDeviceStatus.Text = "Waiting for pin to be entered into device"
                timerDeviceStatus.Enabled = True


                ' Queries once right away; the state it returns decides whether the timer stays
                ' enabled.
                refreshPOSDeviceStatus()
            Catch ex As Exception
                MsgBox("Error retrieving registration pin: " + ex.Message)
            End Try
        End If
    End Sub

#End Region

#Region "By Left List of Items box"
    Private Sub btnAddItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem1.Click

        addItem("Coffee", 1.5)

    End Sub

    Private Sub btnAddItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem2.Click
        addItem("Eggs", 2.9)
    End Sub

    Private Sub btnAddItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem3.Click
        addItem("Toast", 1.25)
    End Sub

    Private Sub btnAddItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem4.Click
        addItem("Oatmeal", 2.0)
    End Sub

    Private Sub addItem(ByVal title As String, ByVal amount As Double)
        '##############################################################################################################
        '# Step 13: Process each item
        '##############################################################################################################
        total = total + amount
        ' The amount uses Double's default formatting, so 1.5 shows as "$1.5" and 2.0 as "$2".
        listItems.Items.Add("$" & amount & "  " & title)
        lblTotal.Text = "$" & total


        '#########################################################################################################
        '# Step 11: Set the line item detail data.  This is used in productivity reports.
        '#########################################################################################################
        Dim line As New stage.LineItem()
        ' Each click adds its own line with Qty 1, so two coffees become two lines rather than one
        ' line with Qty 2.
        line.Qty = 1
        line.UnitPrice = amount
        line.Description = title
        line.SKU = "9999"

        '#############################################################
        '# Step 12: Add to line item array and enable pay button
        '#############################################################
        lineItems.Add(line)
        ' The four buttons pass only positive amounts, so the first item added enables payment.
        If (total > 0) Then
            btnTakePayment.Enabled = True
        End If
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        refreshPOSDeviceStatus()
    End Sub

    Private Sub refreshPOSDeviceStatus()
        statusBottom.Items(0).Text = "Checking device status..."

        Try
            '##########################################################################################################
            '# Step 5: Call getPosDevice to query the USAePay Gateway for the status and name of the device
            '# On success, getPosDevice will return a posDevice structure, that includes the name of device and status
            '##########################################################################################################
            Dim pos As stage.PosDevice
            pos = client.getPosDevice(getToken())


            lblDeviceModel.Text = pos.Model
            lblDeviceStatus.Text = pos.State
            statusBottom.Items(0).Text = pos.State
            statusBottom.Items(1).Text = "Serial #: " & pos.SerialNum
            statusBottom.Items(2).Text = "IP: " & pos.DeviceIP
            ' Only "offline" and "online" count as a registered device. Any other state resets the
            ' form to the unconnected view; the timer keeps polling only while the pin is "pending",
            ' so for any other state the status is rechecked only through Refresh.
            If (pos.State = "offline" Or pos.State = "online") Then

                registered = True
                btnGetRegistrationPin.Text = "Disconnect"
                timerDeviceStatus.Enabled = True
            Else
                btnGetRegistrationPin.Text = "Connect"
                lblDeviceModel.Text = "No device connected"
                statusBottom.Items(1).Text = "Serial #: - "
                statusBottom.Items(2).Text = "IP:    - "
                registered = False
                timerDeviceStatus.Enabled = (pos.State = "pending")

            End If
            ' Repaints at once so the new labels show before the handler returns.
            Me.Update()
        Catch ex As Exception
            ' On a failed call only the status text changes; registered, the button caption and
            ' the timer keep their earlier values.
            statusBottom.Items(0).Text = "Offline: " & ex.Message
        End Try
    End Sub

#End Region

#Region "GroupBox Bottom Buttons click events"
    Private Sub btnTakePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTakePayment.Click
        Try
            '########################################################################
            '# Step 14:  When a user clicks the pay button, we add the total amount
            '# and line items to the transaction, then we submit a request to the
            '# gateway by invoking the "startCheckout" method.  When successful this
            '# will return a RequestID which can be used to check the status on 
            '# the customer POS device
            '########################################################################
            request.Details.Amount = total
            ' The XML serializer writes Amount only when AmountSpecified is True.
            request.Details.AmountSpecified = True

            '###############################################################
            '# Convert the line item list into stage.lineItem[] array
            '###############################################################
            request.LineItems = lineItems.ToArray

            RequestID = client.startCheckOut(getToken(), request)
            total = 0
            lineItems.Clear()
            listItems.Items.Clear()
            lblTotal.Text = "$" & total
            btnTakePayment.Enabled = False

            MsgBox("Requested payment: " & RequestID)
        Catch ex As Exception
            MsgBox("Failed to start checkout: " & ex.Message)
        End Try
    End Sub

    Private Function getToken() As stage.ueSecurityToken
        '################################################################################################################
        '# Step 3: How to include your sourceKey and generated hashes, and timestamp to the request
        '#
        '# The getToken function below is used to generate a ueSecurityToken with each API call.  This token is used
        '# to verify your identity.  The token is composed of the following parts:
        '# 1. SourceKey         - Your sourcekey is obtained from the user console of the gateway (www.usaepay.com)
        '# 2. ClientIP          - Client IP is used for iScreen transactions only
        '# 3. PinHash.Type      - This is the type of hash you will be using (md5 or sha1)
        '# 4. PinHash.Seed      - seed is generated by client and sent along with hash to make requests secure
        '# 5. PinHash.HashValue - This is the computed hash value of sourcekey + seed + pin
        '###############################################################################################################
        Dim token As New stage.ueSecurityToken()
        Dim prehash As String
        token.SourceKey = SourceKey
        token.ClientIP = "127.0.0.1"
        token.PinHash = New stage.ueHash()
        ' A fresh seed is drawn for every token, so each call to getToken yields a different
        ' HashValue even with the same key and pin.
        token.PinHash.Seed = GenerateSeed()
        token.PinHash.Type = "md5"
        prehash = token.SourceKey + token.PinHash.Seed & Pin
        token.PinHash.HashValue = GenerateHash(prehash)
        Return token
    End Function

    Private Function GenerateSeed() As String
        ' 16 random bytes become 32 lowercase hex characters; for example, byte 0x0A is written as
        ' "0a".
        Dim seedBytes(15) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(seedBytes)
        End Using
        Dim sb As New System.Text.StringBuilder()
        For Each b As Byte In seedBytes
            sb.AppendFormat("{0:x2}", b)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Returns the MD5 of SourceText as 32 lowercase hex characters. Encoding.Default is the
    ''' machine's ANSI code page, so a key or pin with non-ASCII characters hashes differently under
    ''' different code pages.
    ''' </summary>
    Private Function GenerateHash(ByVal SourceText As String) As String
        'Retrieve a byte array based on the source text
        Dim ByteSource As Byte() = System.Text.Encoding.Default.GetBytes(SourceText)
        'Instantiate an MD5 Provider object
        Dim ByteHash As Byte()
        Using Md5Provider As New System.Security.Cryptography.MD5CryptoServiceProvider()
            'Compute the hash value from the source
            ByteHash = Md5Provider.ComputeHash(ByteSource)
        End Using
        'And convert it to String format for return
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder()
        Dim i As Integer
        ' Each of the 16 hash bytes becomes two hex digits, giving 32 characters in all.
        For i = 0 To ByteHash.Length - 1
            sb.AppendFormat("{0:x2}", ByteHash(i))
        Next
        Return sb.ToString()
    End Function

    Private Sub btnClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearScreen.Click
        '################################################################################################################
        '# Step 3: How to use the client.clearPosDeviceScreen() to clear the device screen
        '################################################################################################################

        Try
            client.clearPosDeviceScreen(getToken())
        Catch ex As Exception
            MsgBox("Failed to clear device screen: " + ex.Message)
        End Try

    End Sub

    Private Sub btnDisplayMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayMessage.Click
        '################################################################################################################
        '# Step 20: How to use the client.displayPosDeviceScreen() method to display information on the device screen
        '################################################################################################################

        Try
            client.displayPosDeviceScreen(getToken(), "Idle", "This is a test")
        Catch ex As Exception
            MsgBox("Failed to display device screen: " + ex.Message)
        End Try
    End Sub

#End Region

#End Region

    Private Sub timerDeviceStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerDeviceStatus.Tick
        ' Skips the gateway call while no device is registered or waiting for its pin.
        If (registered Or lblDeviceStatus.Text = "pending") Then
            Console.WriteLine("updating device status")
            refreshPOSDeviceStatus()
        End If
    End Sub
End Class
