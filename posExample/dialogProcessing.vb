' A modal form that starts a checkout on the gateway, polls its status on a timer and lets the
' user accept, cancel or retry. SourceKey, Pin and checkoutrequest must be set before
' processPayment is called. processPayment stores the RequestID that the timer tick and the cancel
' handler reuse. Every gateway call builds a fresh security token whose pin hash uses a new random
' seed.
Imports System.Security.Cryptography
Public Class dialogProcessing

    Public SourceKey As String
    Public Pin As String
    Public checkoutrequest As stage.CheckOutRequest

    Dim client As New stage.usaepayService
    ''' <summary>
    ''' Stays empty until startCheckOut returns, and timer ticks are ignored while it is empty.
    ''' </summary>
    Dim RequestID As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        timerCheckStatus.Enabled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Try
            lblStatus.Text = "Canceling checkout process..."
            ' Repaints the label before the blocking gateway call.
            Me.Update()
            ' A failed cancel is only logged, and the dialog still closes with Cancel.
            client.cancelCheckOut(getToken, RequestID)
        Catch ex As Exception
            Console.WriteLine("failed to cancel request: " & ex.Message)

        End Try
        timerCheckStatus.Enabled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        OK_Button.Visible = False

    End Sub

    Public Sub processPayment()
        Try

            btnRetry.Visible = False
            lblStatus.Text = "Sending payment request to gateway"
            Me.Update()
            ' If this throws, the timer stays disabled, so no polling starts.
            RequestID = client.startCheckOut(getToken, checkoutrequest)
            Console.WriteLine("Requested payment: " & RequestID)
            timerCheckStatus.Enabled = True

        Catch ex As Exception
            MsgBox("Failed to start checkout: " & ex.Message)
        End Try
    End Sub

    Private Function getToken() As stage.ueSecurityToken
        Dim hash As String
        Console.WriteLine("Building security token")
        getToken = New stage.ueSecurityToken
        getToken.SourceKey = SourceKey
        getToken.ClientIP = "127.0.0.1"
        getToken.PinHash = New stage.ueHash
        ' The "N" format gives 32 hex digits without dashes, so each token hashes differently.
        getToken.PinHash.Seed = Guid.NewGuid().ToString("N")
        getToken.PinHash.Type = "md5"

        ' The hash input is the source key, then the seed, then the pin.
        hash = getToken.SourceKey & getToken.PinHash.Seed & Pin
        getToken.PinHash.HashValue = GenerateHash(hash)


    End Function

    Private Function GenerateHash(ByVal SourceText As String) As String
        Dim ByteHash() As Byte
        'Instantiate an MD5 Provider object
        Using Md5 As New MD5CryptoServiceProvider
            'Compute the hash value from the source
            ByteHash = Md5.ComputeHash(System.Text.Encoding.Default.GetBytes(SourceText))
        End Using

        'And convert it to String format for return
        Dim stringBuilder As New System.Text.StringBuilder
        'Loop through each byte of the hashed data 
        '  and format each one as a hexadecimal string.
        Dim i As Integer
        For i = 0 To ByteHash.Length - 1
            ' Each byte becomes two lowercase hex digits, so 10 gives "0a" and the 16-byte MD5
            ' result gives 32 characters.
            stringBuilder.AppendFormat("{0:x2}", ByteHash(i))
        Next i


        Return stringBuilder.ToString()

    End Function

    Private Sub timerCheckStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerCheckStatus.Tick
        If RequestID = "" Then
            Console.WriteLine("ignoring update on empty requestid")
            Return
        End If

        Try
            Dim status As stage.CheckOutStatus = client.getCheckOutStatus(getToken, RequestID)
            lblStatus.Text = status.Detail
            Console.WriteLine("Status: " & status.Status)
            Me.Update()
            ' Any status other than "working" stops polling, but only "done" and "cancelled"
            ' change the buttons.
            If status.Status <> "working" Then
                'no longer working
                timerCheckStatus.Enabled = False
                If status.Status = "done" Then
                    OK_Button.Visible = True
                    Cancel_Button.Visible = False
                End If
                If status.Status = "cancelled" Then
                    OK_Button.Visible = False
                    Cancel_Button.Visible = True
                    btnRetry.Visible = True
                End If

            End If

        Catch ex As Exception
            ' The timer is left running, so the next tick tries again.
            Console.WriteLine("failed to get status: " & ex.Message)
            lblStatus.Text = "Failed to get status from gateway: " & ex.Message
            Me.Update()
        End Try
    End Sub

    Private Sub btnRetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetry.Click
        ' reset for a new transaction
        RequestID = ""
        processPayment()
    End Sub
End Class
