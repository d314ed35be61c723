' Stand-in browser, not a browser: under Mono, Process.Start(url) runs the program found at the
' URL's own path read from the working directory ("http://www.softhouse.example" runs the file
' www.softhouse.example in the folder "http:"), else at the URL's path from a folder on PATH. The
' start command lays this program, made native with Mono's runtime, in both places. It is handed no
' argument and opens nothing: it adds the URL that its own path spells, from "http:" on, to
' navegador.log in the working directory and exits 0.
Module Navegador
    Sub Main()
        Dim caminho As String = Process.GetCurrentProcess().MainModule.FileName
        Dim url As String = caminho.Substring(caminho.IndexOf("http:")).Replace(":/", "://")
        File.AppendAllText("navegador.log", url & vbLf)
    End Sub
End Module
