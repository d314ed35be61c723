' Stand-in browser, not a browser: under Mono, Process.Start(url) runs the program found at the
' URL's own path read from the working directory ("http://www.softhouse.example" runs the file
' www.softhouse.example in the folder "http:"). The start command lays this program there. It opens
' nothing: it adds the URL that its path spells to navegador.log in the working directory and
' exits 0.
Module Navegador
    Sub Main()
        Dim caminho As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim url As String = caminho.Substring(Environment.CurrentDirectory.TrimEnd("/"c).Length + 1).Replace(":/", "://")
        File.AppendAllText("navegador.log", url & vbLf)
    End Sub
End Module
