' Stand-in for the registration server that Register asks to confirm a key. It confirms none:
' every request is answered with a refusal. It listens at the address given as its argument,
' by default the one the program's RegistrationServer setting names, until it is stopped.
Imports System.Net
Imports System.Text

Module RegServer
    Sub Main(ByVal args() As String)
        Dim listener As New HttpListener
        listener.Prefixes.Add(If(args.Length > 0, args(0), "http://127.0.0.1:8085/register/"))
        listener.Start()
        Console.WriteLine("Registration server stand-in listening; it refuses every key.")
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer() As Byte = Encoding.UTF8.GetBytes("REFUSED Invalid registration key")
            context.Response.ContentType = "text/plain"
            context.Response.OutputStream.Write(answer, 0, answer.Length)
            context.Response.Close()
        End While
    End Sub
End Module
