' Runs one sale through the dallanor library: first with the blocking runSale, then with
' runSaleAsync and its runSaleCompleted event.
' Usage: SaleExample.exe [service url [pin]]
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports posExample.dallanor

''' <summary>
''' Main runs the same request twice, once blocking and once through the completed event, so that
''' both outcomes print before the program exits.
''' </summary>
Module Sale

    Sub Main(args As String())
        Dim service As New usaepayService()
        ' Only args(0) and args(1) are read and any further arguments are ignored; with no
        ' arguments the built-in local address is used.
        service.Url = If(args.Length > 0, args(0), "http://127.0.0.1:8088/soap/gate/21A44C5E")
        Dim token = GetToken("YOUR_SOURCE_KEY", If(args.Length > 1, args(1), "1234"))

        Dim request As New TransactionRequestObject()
        request.Command = "sale"
        ' AmountSpecified must be True or the XML serializer leaves Amount out of the request.
        request.Details = New TransactionDetail With {.Amount = 4.4, .AmountSpecified = True, .Invoice = "1001"}
        request.CreditCardData = New CreditCardData With {.CardNumber = "4000100011112224", .CardExpiration = "0929"}

        ' Any exception is caught here so that the asynchronous run below still takes place.
        Try
            Dim response = service.runSale(token, request)
            Console.WriteLine("runSale: " & response.Result & ", RefNum " & response.RefNum)
        Catch ex As Exception
            Console.WriteLine("runSale failed: " & ex.Message)
        End Try

        ' Without this wait, Main could return before the completion handler has run.
        Dim completed As New ManualResetEvent(False)
        AddHandler service.runSaleCompleted,
            Sub(sender, e)
                If e.Error IsNot Nothing Then
                    Console.WriteLine("runSaleAsync failed: " & e.Error.Message)
                Else
                    Console.WriteLine("runSaleAsync: " & e.Result.Result & ", RefNum " & e.Result.RefNum)
                End If
                ' Set on both branches, so WaitOne returns on a failure too.
                completed.Set()
            End Sub
        ' The handler is attached before this call so that the completion cannot be missed, and
        ' the same token and seed are sent again.
        service.runSaleAsync(token, request)
        completed.WaitOne()
    End Sub

    ' The token the program builds: PinHash.HashValue is the MD5 of SourceKey & Seed & Pin.
    Function GetToken(sourceKey As String, pin As String) As ueSecurityToken
        Dim token As New ueSecurityToken With {.SourceKey = sourceKey, .ClientIP = "127.0.0.1"}
        ' Seeding from the tick count gives each token its own seed, so the same pin yields a
        ' different hash for each token.
        token.PinHash = New ueHash With {.Type = "md5", .Seed = DateTime.Now.Ticks.ToString()}
        Dim hash As Byte()
        Using hasher = MD5.Create()
            ' Encoding.Default follows the machine's code page, so non-ASCII text in the key or
            ' pin could hash differently on another machine.
            hash = hasher.ComputeHash(Encoding.Default.GetBytes(sourceKey & token.PinHash.Seed & pin))
        End Using
        ' Each byte becomes two lowercase hex digits, so the 16-byte MD5 gives a 32-character
        ' string.
        token.PinHash.HashValue = String.Concat(hash.Select(Function(b) b.ToString("x2")))
        Return token
    End Function

End Module
