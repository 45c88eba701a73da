' Stand-in for the torreNix account service, which can't be had here.  The real service decides
' a registration on the account and its licence; this one knows no account and refuses every
' register call.  It listens where My.Settings.torreNixRegisterUrl points by default, and prints
' the user name and unit name it was asked to register (never the password).
Module Program

    Sub Main()
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:8750/")
        listener.Start()
        Console.WriteLine("torreNix account service stand-in on http://127.0.0.1:8750/register: refuses every registration")
        Do
            Dim context As Net.HttpListenerContext = listener.GetContext()
            Using reader As New IO.StreamReader(context.Request.InputStream)
                Dim fields = Web.HttpUtility.ParseQueryString(reader.ReadToEnd())
                Console.WriteLine("register refused: user name '{0}', unit name '{1}'", fields("username"), fields("unitname"))
            End Using
            context.Response.StatusCode = 403
            context.Response.Close()
        Loop
    End Sub
End Module
