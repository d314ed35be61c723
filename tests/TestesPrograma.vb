''' <summary>
''' The start, banner, Configurar, Registrar, Sobre and Fechar, through FormSPC's default instance as
''' My.Application makes it.
''' </summary>
Module TestesPrograma
    Sub InicioSemChave()
        Dim frm As FormSPC = AbrirPrincipal()
        Igual("CPF:", frm.LB_TipoDoc.Text, "rótulo")
        ' The mask is compared as a string, separators included.
        Igual("000,000,000-00", frm.TB_Cpf.Mask, "máscara")
        Igual(True, frm.demo, "demonstração")
        Esperar(Function() Navegador() = "http://www.softhouse.example" & vbLf, "a página do fornecedor")
    End Sub

    Sub InicioChaveErrada()
        ' TIPO_DOCUMENTO 2 must switch the label and mask to CNPJ at start.
        Banco("UPDATE configure SET TIPO_DOCUMENTO = @p0, NCONSULTAS = @p1", 2, 5)
        ' The only serial row holds a key that the startup check rejects, so demo mode must stay
        ' on.
        Banco("INSERT INTO serial (chave) VALUES (@p0)", "CHAVE-ERRADA")
        Dim frm As FormSPC = AbrirPrincipal()
        Igual("CNPJ:", frm.LB_TipoDoc.Text, "rótulo")
        Igual("000,000,00,0000/00", frm.TB_Cpf.Mask, "máscara")
        Igual(True, frm.demo, "demonstração")
        ' With a wrong key the page opens whatever the counter says.
        Esperar(Function() Navegador() <> "", "a página do fornecedor")
    End Sub

    Sub Configurar()
        ' OCORRENCIA 3 and OPERACAO 2 must reappear in FormConfig as "03 - Crédito/Cheque" and "2
        ' - Completa". The URL is only displayed, never called.
        Banco("UPDATE configure SET CODIGO_LORMETO = @p0, CODIGO_ASSOCIADO = @p1, CODIGO_FILIAL = @p2, USUARIO = @p3, SENHA = @p4, OCORRENCIA = @p5, OPERACAO = @p6, URL_WEBSERVICE = @p7",
              "10", "20", "30", "maria", "segredo", 3, 2, "http://127.0.0.1:1/spc")
        Dim frm As FormSPC = AbrirPrincipal()
        Responder(Sub(f As Form)
                      Dim config As FormConfig = CType(f, FormConfig)
                      Igual("10|20|30|maria|segredo|http://127.0.0.1:1/spc", String.Join("|", config.TB_CodLORMETO.Text, config.TB_CodAssociado.Text, config.TB_CodFilial.Text, config.TB_Usuario.Text, config.TB_Senha.Text, config.TB_UrlWebService.Text), "campos")
                      ' "1 - CPF" and "Não" come from the fresh database's values, since this
                      ' UPDATE leaves those columns alone.
                      Igual("03 - Crédito/Cheque|2 - Completa|1 - CPF|Não", String.Join("|", config.CB_Ocorrencia.Text, config.CB_Operacao.Text, config.CB_TipoDoc.Text, config.CB_ConsCreditoNac.Text), "listas")
                      Igual("", config.LB_Msg.Text, "aviso de teste")
                      config.TB_Usuario.Text = "jose"
                      config.CB_TipoDoc.SelectedIndex = 1
                      config.CB_ConsCreditoNac.SelectedIndex = 0
                      config.Configurar.PerformClick()
                  End Sub)
        ' Button3 shows FormConfig modally. The asserts below run only after the queued answer has
        ' clicked Configurar.
        frm.Button3.PerformClick()
        Igual("jose|2|1", String.Join("|", Banco("SELECT USUARIO, TIPO_DOCUMENTO, CONS_CREDITO_NACIONAL FROM configure")), "configure")
        ' The label follows the saved setting at once, with no restart.
        Igual("CNPJ:", frm.LB_TipoDoc.Text, "rótulo da janela principal")
    End Sub

    Sub ConfigurarCodigoEmBranco()
        ' A NULL OPERACAO makes the settings read fail. Two answers are queued in order: first the
        ' error message, then the FormConfig window, which is closed with Fechar.
        Banco("UPDATE configure SET OPERACAO = NULL")
        Dim frm As FormSPC = AbrirPrincipal()
        Responder(Mensagem("Erro ao fazer leitura dos dados"), Sub(f As Form) CType(f, FormConfig).Fechar.PerformClick())
        frm.Button3.PerformClick()
        ' The reader opened for the failed read must have been closed, or its statement stays in
        ' MON$STATEMENTS.
        Igual(0, CursoresAbertos(), "cursores abertos")
    End Sub

    Sub ConfigurarContaTeste()
        Dim frm As FormSPC = AbrirPrincipal()
        Responder(Sub(f As Form)
                      Dim config As FormConfig = CType(f, FormConfig)
                      config.TB_Usuario.Focus()
                      ' The leading space and odd case on both fields check that the test account
                      ' is recognised with case and surrounding spaces ignored.
                      config.TB_Usuario.Text = " teste"
                      config.TB_Senha.Focus()
                      ' No warning while the password is still empty. The check fires when focus
                      ' moves, so focus changes are part of the steps.
                      Igual("", config.LB_Msg.Text, "aviso antes da senha")
                      config.TB_Senha.Text = "Savana "
                      config.TB_Usuario.Focus()
                      Igual("Dados de configuração para consulta de TESTE.", config.LB_Msg.Text, "aviso")
                      Igual(True, config.LB_Msg2.Text.StartsWith("Entre em contato"), "segundo aviso")
                      config.Fechar.PerformClick()
                  End Sub)
        frm.Button3.PerformClick()
        ' Banco returns the raw value, and Object.Equals with "" holds only for an empty string,
        ' not DBNull. So the fresh USUARIO must be an empty string, and Fechar must leave it
        ' unsaved.
        Igual("", Banco("SELECT USUARIO FROM configure")(0), "Fechar não grava")
    End Sub

    Sub Registrar()
        Dim frm As FormSPC = AbrirPrincipal()
        Responder(Sub(f As Form)
                      Dim registro As FormRegistrar = CType(f, FormRegistrar)
                      registro.TB_Chave.Text = "ABCD-1234"
                      registro.Registrar.PerformClick()
                  End Sub, Mensagem("próxima vez"))
        frm.RegistrarToolStripMenuItem.PerformClick()
        Igual("ABCD-1234", Banco("SELECT chave FROM serial")(0), "chave")
        ' A second registration would still leave one row, because Registrar_Click deletes every
        ' row before inserting.
        Igual(1, CInt(Banco("SELECT COUNT(*) FROM serial")(0)), "linhas de serial")
    End Sub

    Sub Sobre()
        Dim frm As FormSPC = AbrirPrincipal()
        Dim assembly = GetType(FormSobre).Assembly
        ' The expected title is read from the same assembly attribute that
        ' My.Application.Info.Title reports.
        Dim titulo As String = CType(Attribute.GetCustomAttribute(assembly, GetType(Reflection.AssemblyTitleAttribute)), Reflection.AssemblyTitleAttribute).Title
        Responder(Sub(f As Form)
                      Dim sobre As FormSobre = CType(f, FormSobre)
                      Igual(titulo, sobre.LB_Titulo.Text, "título")
                      Igual("Versão " & assembly.GetName.Version.ToString, sobre.LB_Versao.Text, "versão")
                      sobre.Fechar.PerformClick()
                  End Sub)
        frm.SobreToolStripMenuItem.PerformClick()
    End Sub

    Sub Banner()
        Dim frm As FormSPC = AbrirPrincipal()
        ' Waiting for the startup page first fixes the order of the two lines in navegador.log.
        Esperar(Function() Navegador() <> "", "a página do fornecedor")
        ' PictureBox2 is clicked through OnClick by reflection, as the mouse would.
        Evento(frm.PictureBox2, "OnClick", EventArgs.Empty)
        Esperar(Function() Navegador() = "http://www.softhouse.example" & vbLf & "http://www.softhouse.example/pontofacil/pontofacil.html" & vbLf, "a página do banner")
        Igual(True, frm.Visible, "janela principal aberta")
    End Sub

    Sub ConsultaSemDocumento()
        Dim frm As FormSPC = AbrirPrincipal()
        Responder(Mensagem("Preencha o campo CPF/CNPJ para consulta."))
        frm.BT_Consulta.PerformClick()
        ' An empty document shows the message and leaves the counter at 0.
        Igual(0, CInt(Banco("SELECT NCONSULTAS FROM configure")(0)), "consultas contadas")
    End Sub

    Sub Fechar()
        Dim frm As FormSPC = AbrirPrincipal()
        ' The connection is taken before closing, since the form is disposed afterwards.
        Dim conexao = frm.getConexao
        frm.Button2.PerformClick()
        Igual(ConnectionState.Closed, conexao.State, "conexão")
        ' Button2 must both close the connection and dispose the default FormSPC instance.
        Igual(True, frm.IsDisposed, "janela fechada")
    End Sub
End Module
