''' <summary>
''' The query and the F2 to F8 details, against the stand-in SPC server that the test command
''' starts (SPC_URL) and its registry, stubs/ServidorSPC/Cadastro.xml.
''' </summary>
Module TestesConsulta
    ''' <summary>
    ''' Maria and Joao have 11 digits, so Consultar stores TIPO_DOCUMENTO 1 for them. Empresa has 14
    ''' and gets 2, through the Length &gt; 11 test.
    ''' </summary>
    Const Maria As String = "12345678909"
    Const Joao As String = "98765432100"
    Const Empresa As String = "11222333000181"

    ''' <summary>Stores the settings as Configurar does (1 is Sim, 2 is Não), opens the main window,
    ''' types the document and phone and presses Enter in the document box.</summary>
    Function Consultar(ByVal documento As String, Optional ByVal ocorrencia As Integer = 6, Optional ByVal creditoNacional As Integer = 1,
                       Optional ByVal senha As String = "SAVANA", Optional ByVal telefone As String = "33334444",
                       Optional ByVal url As String = Nothing, Optional ByVal resposta As Action(Of Form) = Nothing) As FormSPC
        ' The UPDATE has no WHERE, so it sets every row of configure. Values bind by position to
        ' @p0 to @p11. OPERACAO is always 1, CONS_CHEQUE_NACIONAL always 1 and CONS_BANRISUL
        ' always 2. When url is Nothing, If(url, ...) falls back to the SPC_URL variable.
        Banco("UPDATE configure SET CODIGO_LORMETO = @p0, CODIGO_ASSOCIADO = @p1, CODIGO_FILIAL = @p2, USUARIO = @p3, SENHA = @p4, OCORRENCIA = @p5, OPERACAO = @p6, TIPO_DOCUMENTO = @p7, CONS_CREDITO_NACIONAL = @p8, CONS_CHEQUE_NACIONAL = @p9, CONS_BANRISUL = @p10, URL_WEBSERVICE = @p11",
              "1", "2", "3", "TESTE", senha, ocorrencia, 1, If(documento.Length > 11, 2, 1), creditoNacional, 1, 2, If(url, Environment.GetEnvironmentVariable("SPC_URL")))
        Dim frm As FormSPC = AbrirPrincipal()
        frm.TB_Cpf.Text = documento
        frm.TB_DDD.Text = "51"
        frm.TB_Telefone.Text = telefone
        ' Queue the answer before pressing Enter. A window the query opens is modal inside the
        ' KeyDown handler, and Relogio_Tick only answers from what is already queued; without
        ' this, it gets the "janela inesperada" action.
        If resposta IsNot Nothing Then Responder(resposta)
        ' Callers read the ListView as soon as this returns. That relies on the query having
        ' finished inside the KeyDown handler.
        Tecla(frm.TB_Cpf, Keys.Enter)
        Return frm
    End Function

    ''' <summary>The rows of a ListView as "label=value" (the last column), one a line.</summary>
    Function Linhas(ByVal lista As ListView) As String
        ' Taking the last subitem lets two- and three-column rows both yield their value. For
        ' example, the document row gives "CPF:=123.456.789-09".
        Return String.Join(vbLf, lista.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "=" & i.SubItems(i.SubItems.Count - 1).Text))
    End Function

    Function Estados(ByVal frm As FormSPC) As String
        ' Only rows with exactly three columns and a non-empty middle column count as status rows.
        ' Their third column is joined with "|", in list order.
        Return String.Join("|", frm.ListView1.Items.Cast(Of ListViewItem).Where(Function(i) i.SubItems.Count = 3 AndAlso i.SubItems(1).Text <> "").Select(Function(i) i.SubItems(2).Text))
    End Function

    ''' <summary>Presses a function key in the main window; the details window that opens must show
    ''' the header and rows given and close on Escape.</summary>
    Sub Detalhes(ByVal frm As FormSPC, ByVal funcao As Keys, ByVal cabecalho As String, ByVal ParamArray linhasEsperadas() As String)
        ' Queued before the key press because the details window opens modally during Tecla(frm,
        ' funcao) and is answered from the timer.
        Responder(Sub(f As Form)
                      Dim consulta As FormConsulta = CType(f, FormConsulta)
                      Igual(cabecalho, consulta.ListViewGroup1.Header, "cabeçalho")
                      Dim texto As String = Linhas(consulta.ListView1)
                      For Each linha In linhasEsperadas
                          Igual(True, texto.Contains(linha), "linha """ & linha & """ em" & vbLf & texto)
                      Next
                      Tecla(consulta, Keys.Escape)
                      ' Checked right after Escape, so the details window must hide synchronously
                      ' inside its own KeyDown handling.
                      Igual(False, consulta.Visible, "Escape fecha")
                  End Sub)
        ' The key goes to the form itself, not to a control, so the main window has to handle
        ' function keys at form level.
        Tecla(frm, funcao)
    End Sub

    Sub ConsultaCompleta()
        Dim frm As FormSPC = Consultar(Maria)
        Dim texto As String = Linhas(frm.ListView1)
        For Each linha In {"CPF:=123.456.789-09", "NOME:=Maria da Silva", "DATA NASCIMENTO:=15/03/1980", "SEXO:=Feminino", "NOME DA MÃE:=Ana da Silva"}
            Igual(True, texto.Contains(linha), "linha """ & linha & """")
        Next
        ' Consultar always stores OPERACAO 1. Under Operacao 1 the server cuts a section with more
        ' than three records to three and answers ConstaTemMaisRegistros, so the first state shows
        ' that Maria's first section was cut.
        Igual("Consta e Tem mais Registros|Consta|Consta|Consta|Disponível|Disponível|Disponível", Estados(frm), "estados")
        Igual(".: Dados Gerais", frm.ListView1.Items(0).Group.Header, "grupo do documento")
        Igual(".: Consulta SPC", frm.ListView1.Items(frm.ListView1.Items.Count - 1).Group.Header, "grupo dos estados")
        ' The database from preparar starts the counter at 0 (ConsultaSemDocumento asserts 0), so
        ' one query leaves exactly 1.
        Igual(1, CInt(Banco("SELECT NCONSULTAS FROM configure")(0)), "consultas contadas")
    End Sub

    Sub ConsultaNadaConstaIndisponivel()
        ' Ocorrencia 1 asks only for local credit, and creditoNacional 2 is Não. The expected
        ' string therefore mixes Nada Consta for what was asked with Indisponível for what was
        ' not.
        Dim frm As FormSPC = Consultar(Joao, ocorrencia:=1, creditoNacional:=2, telefone:="")
        Igual(True, Linhas(frm.ListView1).Contains("SEXO:=Masculino"), "sexo")
        Igual("Nada Consta|Indisponível|Indisponível|Nada Consta|Indisponível|Indisponível|Disponível", Estados(frm), "estados")
        ' Contains matches the message letter for letter, so the text must stay exactly as the
        ' program shows it.
        Responder(Mensagem("Nenhuma informção para consultar."))
        ' F2 on a section that holds no records must show this message instead of opening the
        ' details window.
        Tecla(frm, Keys.F2)
    End Sub

    Sub ConsultaCnpj()
        ' 14 digits make Consultar store TIPO_DOCUMENTO 2, so the main window uses its CNPJ label
        ' and mask.
        Dim frm As FormSPC = Consultar(Empresa, ocorrencia:=1)
        Dim texto As String = Linhas(frm.ListView1)
        Igual(True, texto.StartsWith("CNPJ:=112.223.33.0001/81"), "documento em" & vbLf & texto)
        Igual(False, texto.Contains("NOME:"), "sem dados pessoais")
        Igual("Consta", Estados(frm).Split("|"c)(0), "crédito local")
    End Sub

    Sub ConsultaFalha()
        ' Nothing is expected to answer on port 9 at 127.0.0.1. The only queued answer is the
        ' failure message, so any other window would fail the test.
        Consultar(Maria, url:="http://127.0.0.1:9/", resposta:=Mensagem("Falha ao realizar a consulta SPC."))
        ' The counter still reads 1, so it is raised before the call even when the call fails.
        Igual(1, CInt(Banco("SELECT NCONSULTAS FROM configure")(0)), "consultas contadas")
        Igual(0, CursoresAbertos(), "cursores abertos")
    End Sub

    Sub F2CreditoLocal()
        ' Labels in the details window start with a space, hence " Associado:=" in the expected
        ' rows.
        Detalhes(Consultar(Maria), Keys.F2, ".: Consulta Crédito - SPC Local", " Associado:=101 - Lojas Centro", " Associado:=103 - Eletro Porto", " Valor da Dívida:=R$ 150,50")
    End Sub

    Sub F3ChequeLocal()
        Detalhes(Consultar(Maria), Keys.F3, ".: Consulta Cheque - SPC Local", " Associado:=201 - Supermercado Bom Preço", "=41 - Banrisul", "=11 - Cheque sem fundos")
    End Sub

    Sub F4CreditoNacional()
        Detalhes(Consultar(Maria), Keys.F4, ".: Consulta Crédito - SPC Nacional", "=Financeira Paulista", "=São Paulo/SP", "=FP-7781")
    End Sub

    Sub F5ChequeNacional()
        Detalhes(Consultar(Maria), Keys.F5, ".: Consulta Cheque - SPC Nacional", "=Maria da Silva", "=Talão comunicado como extraviado", "=21 - Sustado")
    End Sub

    Sub F6PerdaDocumentos()
        Detalhes(Consultar(Maria), Keys.F6, ".: Consulta Perda Documentos - SPC Local", " Documento:=1 - RG", "=51 - SPC Porto Alegre", "=(51) 33334444")
    End Sub

    Sub F7Telefone()
        Detalhes(Consultar(Maria), Keys.F7, ".: Consulta Telefone", " Telefone:=51 33334444", " Cidade:=Porto Alegre/RS")
    End Sub

    Sub F8Mensagens()
        Dim frm As FormSPC = Consultar(Maria, senha:="ERRADA")
        ' For a wrong password the server returns only Mensagens code 1, with no SPCLocal or
        ' SPCNacional. Every service state then reads Indisponível, while the last row still reads
        ' Disponível.
        Igual("Indisponível|Indisponível|Indisponível|Indisponível|Indisponível|Indisponível|Disponível", Estados(frm), "estados")
        ' F8 lists each server message as "code - description".
        Detalhes(frm, Keys.F8, ".: Mensagens Gerais", "=1 - Usuário ou senha não conferem com as contas do servidor.")
    End Sub
End Module
