Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests that drive the program: each test gets the gateway stand-in on the tests'
''' own port, with the program's stage service setting pointed at it, the console captured, every
''' message box answered at once and its text kept, and the forms and the registry key cleaned up.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Gateway As New gateway.Gateway(8089, "YOUR_SOURCE_KEY", "1234")
    Protected ReadOnly Output As New StringWriter()
    Protected ReadOnly MessageBoxes As New List(Of String)
    Private ReadOnly closer As New System.Windows.Forms.Timer With {.Interval = 100}
    Private ReadOnly console0 As TextWriter = Console.Out

    Shared Sub New()
        posExample.My.MySettings.Default("POS_Example_stage_usaepayService") = "http://127.0.0.1:8089/soap/gate/3EEFC704"
        Client = New posExample.stage.usaepayService()
    End Sub

    Protected Sub New()
        Gateway.Start()
        Console.SetOut(TextWriter.Synchronized(Output))
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            MessageBoxes.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        Gateway.Stop()
        Console.SetOut(console0)
        Registry.CurrentUser.DeleteSubKeyTree("PosDeviceServer", False)
    End Sub

    Protected Shared Function OpenMain() As posExample.frmMain
        Dim form As New posExample.frmMain()
        form.Show()
        Return form
    End Function

    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>Runs the message loop until the condition holds or ten seconds pass.</summary>
    Protected Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>The RequestIDs that the dialogs wrote to the console, in order.</summary>
    Protected Function RequestIds() As String()
        Return RegularExpressions.Regex.Matches(Output.ToString(), "Requested (?:payment|signature): (\d+)").Cast(Of RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>A client of the stage service beside the program, acting as the device or another till.</summary>
    Protected Shared ReadOnly Client As posExample.stage.usaepayService

    Protected Shared Function Token() As posExample.stage.ueSecurityToken
        Return New posExample.stage.ueSecurityToken With {.SourceKey = "YOUR_SOURCE_KEY", .PinHash = New posExample.stage.ueHash With {
            .Seed = "42", .Type = "md5", .HashValue = PinHash("42", "1234")}}
    End Function

    ''' <summary>The lowercase hex MD5 of the source key, the seed and the pin.</summary>
    Protected Shared Function PinHash(seed As String, pin As String) As String
        Dim hash As Byte()
        Using hasher = MD5.Create()
            hash = hasher.ComputeHash(Encoding.UTF8.GetBytes("YOUR_SOURCE_KEY" & seed & pin))
        End Using
        Return String.Concat(hash.Select(Function(b) b.ToString("x2")))
    End Function

End Class
