Imports FirebirdSql.Data.FirebirdClient

''' <summary>
''' Runs the tests on this STA thread and closes with "N passed, N failed". Each test gets a folder
''' of its own, laid out by the start command's own "preparar" (a fresh SPC.FDB made from SPC.sql
''' and the stand-in browser), and runs there with its folder navegador first on PATH. A modal window that a path opens, a MessageBox among
''' them, is answered by the next action queued with Responder.
''' </summary>
Module Testes
    Private aprovados, reprovados As Integer
    Private ReadOnly respostas As New Queue(Of Action(Of Form))
    Private ReadOnly vistos As New List(Of Form)
    Private ReadOnly erros As New List(Of String)
    Private WithEvents Relogio As New Timer With {.Interval = 100}
    Private ReadOnly origem As String = Environment.CurrentDirectory
    Private ReadOnly caminhos As String = Environment.GetEnvironmentVariable("PATH")
    Friend Pasta As String

    <STAThread()> Sub Main()
        Relogio.Start()
        Executar("início: CPF, sem chave, modo demonstração e página do fornecedor", AddressOf TestesPrograma.InicioSemChave)
        Executar("início: CNPJ, chave errada mantém a demonstração", AddressOf TestesPrograma.InicioChaveErrada)
        Executar("configurar: mostra, grava e o rótulo acompanha", AddressOf TestesPrograma.Configurar)
        Executar("configurar: código gravado em branco avisa e não deixa o cursor aberto", AddressOf TestesPrograma.ConfigurarCodigoEmBranco)
        Executar("configurar: conta de teste TESTE/SAVANA", AddressOf TestesPrograma.ConfigurarContaTeste)
        Executar("registrar: a chave digitada fica na tabela serial", AddressOf TestesPrograma.Registrar)
        Executar("sobre: título e versão do assembly", AddressOf TestesPrograma.Sobre)
        Executar("banner: a página do banner abre e o programa segue", AddressOf TestesPrograma.Banner)
        Executar("consulta: documento vazio não consulta", AddressOf TestesPrograma.ConsultaSemDocumento)
        Executar("fechar: fecha a conexão e a janela", AddressOf TestesPrograma.Fechar)
        Executar("consulta: documento, nome e os sete estados", AddressOf TestesConsulta.ConsultaCompleta)
        Executar("consulta: Nada Consta, e Indisponível no que não se pediu", AddressOf TestesConsulta.ConsultaNadaConstaIndisponivel)
        Executar("consulta: CNPJ sem os dados pessoais", AddressOf TestesConsulta.ConsultaCnpj)
        Executar("consulta: falha na chamada", AddressOf TestesConsulta.ConsultaFalha)
        Executar("F2: crédito local", AddressOf TestesConsulta.F2CreditoLocal)
        Executar("F3: cheque local", AddressOf TestesConsulta.F3ChequeLocal)
        Executar("F4: crédito nacional", AddressOf TestesConsulta.F4CreditoNacional)
        Executar("F5: cheque nacional", AddressOf TestesConsulta.F5ChequeNacional)
        Executar("F6: perda de documentos", AddressOf TestesConsulta.F6PerdaDocumentos)
        Executar("F7: telefone", AddressOf TestesConsulta.F7Telefone)
        Executar("F8: mensagens do servidor para uma senha errada", AddressOf TestesConsulta.F8Mensagens)
        Console.WriteLine(aprovados & " passed, " & reprovados & " failed")
        Environment.Exit(If(reprovados = 0, 0, 1))
    End Sub

    Private Sub Executar(ByVal nome As String, ByVal teste As Action)
        respostas.Clear()
        erros.Clear()
        Try
            Pasta = Path.Combine(Path.GetTempPath(), "consultaspc-testes", CStr(Process.GetCurrentProcess.Id), CStr(aprovados + reprovados))
            Dim preparar As Process = Process.Start(New ProcessStartInfo("bash", """" & Environment.GetEnvironmentVariable("PREPARAR") & """ preparar """ & Pasta & """ """ & origem & """") With {.UseShellExecute = False})
            preparar.WaitForExit()
            Environment.CurrentDirectory = Pasta
            Environment.SetEnvironmentVariable("PATH", Path.Combine(Pasta, "navegador") & ":" & caminhos)
            teste()
            If respostas.Count > 0 Then erros.Add(respostas.Count & " janela(s) esperada(s) não apareceram")
        Catch ex As Exception
            erros.Add(ex.GetType.Name & ": " & ex.Message)
        End Try
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse.ToList
            f.Close()
        Next
        ' The program leaves the dialogs it shows undisposed; Mono's finalizer fails on them.
        For Each f As Form In vistos
            f.Dispose()
        Next
        vistos.Clear()
        Application.DoEvents()
        If erros.Count = 0 Then
            aprovados += 1
            Console.WriteLine("ok    " & nome)
        Else
            reprovados += 1
            Console.WriteLine("FALHA " & nome & ": " & String.Join("; ", erros))
        End If
    End Sub

    ''' <summary>Queues the answers to the next modal windows, in the order they open.</summary>
    Sub Responder(ByVal ParamArray acoes() As Action(Of Form))
        For Each acao In acoes
            respostas.Enqueue(acao)
        Next
    End Sub

    Private Sub Relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relogio.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse.ToList
            If f.Modal AndAlso f.Visible AndAlso Not vistos.Contains(f) Then
                vistos.Add(f)
                Dim acao As Action(Of Form) = Sub(janela As Form) Throw New Exception("janela inesperada: " & TextoDaMensagem(janela))
                If respostas.Count > 0 Then acao = respostas.Dequeue()
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 acao(f)
                                             Catch ex As Exception
                                                 erros.Add(f.Text & ": " & ex.Message)
                                                 f.Close()
                                             End Try
                                         End Sub))
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>An answer to a MessageBox: its text must hold the words given; OK closes it.</summary>
    Function Mensagem(ByVal trecho As String) As Action(Of Form)
        Return Sub(f As Form)
                   Igual(True, TextoDaMensagem(f).Contains(trecho), "mensagem """ & TextoDaMensagem(f) & """ contém """ & trecho & """")
                   f.Close()
               End Sub
    End Function

    ''' <summary>The text of Mono's MessageBox window, kept in its field msgbox_text.</summary>
    Function TextoDaMensagem(ByVal f As Form) As String
        Dim campo = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If campo Is Nothing Then Return "(" & f.Text & " não é uma mensagem)"
        Return CStr(campo.GetValue(f))
    End Function

    ''' <summary>Lets the program run until the condition holds; fails after 20 seconds.</summary>
    Sub Esperar(ByVal condicao As Func(Of Boolean), ByVal oQue As String)
        Dim limite As Date = Now.AddSeconds(20)
        Do Until condicao()
            If Now > limite Then Throw New TimeoutException("esperou em vão: " & oQue)
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Opens the main window as My.Application does; every test starts in demo mode, so
    ''' Shown's demo message is answered, and the answers queued before are awaited.</summary>
    Function AbrirPrincipal() As FormSPC
        Responder(Mensagem("DEFINA AS CONFIGURAÇÕES DO SISTEMA"))
        Dim frm As FormSPC = My.Forms.FormSPC
        frm.Show()
        Esperar(Function() respostas.Count = 0, "as janelas do início")
        Return frm
    End Function

    ''' <summary>Raises a control's event through its protected On method (OnClick, OnKeyDown...), as
    ''' the mouse or keyboard does.</summary>
    Sub Evento(ByVal controle As Control, ByVal metodo As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(metodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(controle, New Object() {e})
    End Sub

    ''' <summary>Presses a key on a control, as the keyboard does through its KeyDown event.</summary>
    Sub Tecla(ByVal controle As Control, ByVal tecla As Keys)
        Evento(controle, "OnKeyDown", New KeyEventArgs(tecla))
    End Sub

    Sub Igual(ByVal esperado As Object, ByVal obtido As Object, ByVal oQue As String)
        If Not Object.Equals(esperado, obtido) Then
            Throw New Exception(oQue & ": esperado <" & CStr(esperado) & ">, obtido <" & CStr(obtido) & ">")
        End If
    End Sub

    ''' <summary>Runs SQL on this test's SPC.FDB with values as parameters @p0, @p1...; returns the
    ''' first row of a query.</summary>
    Function Banco(ByVal sql As String, ByVal ParamArray valores() As Object) As Object()
        Using conexao As New FbConnection("ServerType=1;User=SYSDBA;Password=masterkey;Pooling=false;DataBase=" & Path.Combine(Pasta, "SPC.FDB"))
            conexao.Open()
            Using comando As New FbCommand(sql, conexao)
                For i As Integer = 0 To valores.Length - 1
                    comando.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                Using leitor = comando.ExecuteReader()
                    If Not leitor.Read() Then Return Nothing
                    Dim linha(leitor.FieldCount - 1) As Object
                    leitor.GetValues(linha)
                    Return linha
                End Using
            End Using
        End Using
    End Function

    ''' <summary>The program's statements still open on this test's SPC.FDB: readers not closed.</summary>
    Function CursoresAbertos() As Integer
        Return CInt(Banco("SELECT COUNT(*) FROM MON$STATEMENTS WHERE MON$ATTACHMENT_ID <> CURRENT_CONNECTION AND MON$STATE <> 0")(0))
    End Function

    Function Navegador() As String
        Dim registro As String = Path.Combine(Pasta, "navegador.log")
        Return If(File.Exists(registro), File.ReadAllText(registro), "")
    End Function
End Module
