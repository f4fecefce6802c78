' Captures a customer signature through the gateway client: requestSignature sends the request,
' keeps the returned RequestID and starts timerCheckStatus. Each timer tick then polls the gateway
' with that ID and updates the label and buttons. Every gateway call builds a new token from
' SourceKey and Pin, so callers must set both before calling requestSignature. OK is hidden at
' construction and shown only once polling reports "done". Cancel asks the gateway to cancel the
' current RequestID, and Retry clears it and sends a new request.
Imports posExample.stage.usaepayService
Imports System


Public Class dialogSignature

    Public SourceKey As String
    Public Pin As String
    Dim client As New stage.usaepayService

    ''' <summary>
    ''' Stays empty until requestSignature gets an ID back, and timer ticks skip polling while it is
    ''' empty.
    ''' </summary>
    Dim RequestID As String


    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        timerCheckStatus.Enabled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click

        Try

            lblStatus.Text = "Canceling checkout process..."
            ' Repaints the status label before the gateway call blocks the UI thread.
            Me.Update()
            ' A failed cancel is only logged, and the dialog still closes with a Cancel result.
            client.cancelCheckOut(getToken(), RequestID)
        Catch ex As Exception
            Console.WriteLine("failed to cancel request: " & ex.Message)
        End Try


        timerCheckStatus.Enabled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Sub requestSignature()

        Try

            btnRetry.Visible = False

            lblStatus.Text = "Sending signature request to gateway"
            Me.Update()

            ' If this call throws, the timer is not enabled, so no polling starts.
            RequestID = client.requestSignature(getToken(), "By signing below you agree to the terms of the agreement", "Example completion message")
            Console.WriteLine("Requested signature: " & RequestID)

            timerCheckStatus.Enabled = True

        Catch ex As Exception
            MsgBox("Failed to start checkout: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each call uses a fresh random seed (a Guid in "N" format, 32 hex digits), and the hash input
    ''' is SourceKey, then Seed, then Pin joined in that order.
    ''' </summary>
    Private Function getToken() As stage.ueSecurityToken
        Console.WriteLine("SourceKey: **** Pin: ****")
        Dim UserToken As New stage.ueSecurityToken
        UserToken.SourceKey = SourceKey
        UserToken.ClientIP = "127.0.0.1"
        UserToken.PinHash = New stage.ueHash
        UserToken.PinHash.Seed = Guid.NewGuid().ToString("N")
        UserToken.PinHash.Type = "md5"
        Dim HashString As String = UserToken.SourceKey & UserToken.PinHash.Seed & Pin
        UserToken.PinHash.HashValue = GenerateHash(HashString)
        Return UserToken
    End Function

    Private Function GenerateHash(ByVal SourceText As String) As String
        Dim ByteHash As Byte()
        Using Md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
            ByteHash = Md5.ComputeHash(System.Text.Encoding.Default.GetBytes(SourceText))
        End Using

        Dim sb As New System.Text.StringBuilder()

        ' Each byte becomes two lowercase hex digits, for example 10 becomes "0a", so the 16-byte
        ' MD5 result turns into 32 characters.
        For i As Integer = 0 To ByteHash.Length - 1
            sb.AppendFormat("{0:x2}", ByteHash(i))
        Next

        Return sb.ToString()
    End Function

    Private Sub timerCheckStatus_Tick(sender As System.Object, e As System.EventArgs) Handles timerCheckStatus.Tick
        If RequestID = "" Then
            Console.WriteLine("ignoring update on empty requestid")
            Return
        End If

        Try
            Dim status As stage.SignatureStatus = client.getSignatureStatus(getToken(), RequestID)
            lblStatus.Text = status.Detail
            Console.WriteLine("Status: " & status.Status)
            Me.Update()
            ' Any status other than "working" stops polling. Statuses other than "done" or
            ' "cancelled" leave the buttons as they were.
            If status.Status <> "working" Then
                timerCheckStatus.Enabled = False

                If status.Status = "done" Then
                    OK_Button.Visible = True
                    Cancel_Button.Visible = False
                    Console.WriteLine("signature: " & status.Signature)
                End If

                If status.Status = "cancelled" Then
                    OK_Button.Visible = False
                    Cancel_Button.Visible = True
                    btnRetry.Visible = True
                End If

            End If

        Catch ex As Exception
            ' The timer stays enabled here, so the next tick polls again.
            lblStatus.Text = "Failed to get signature status: " & ex.Message
            Console.WriteLine("failed to get status: " & ex.Message)
            Me.Update()
        End Try
    End Sub

    Private Sub btnRetry_Click(sender As System.Object, e As System.EventArgs) Handles btnRetry.Click
        RequestID = ""
        requestSignature()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        OK_Button.Visible = False
    End Sub
End Class
