' Runs a credit-bureau lookup from a Windows form. It reads its settings from a local Firebird
' database, sends one request through a SOAP web-service proxy and lists the results in a grouped
' ListView. Load opens the single shared connection and applies the document mask, and Shown then
' checks the serial table. Every query reuses that connection through getConexao.
' BT_Consulta_Click stores the response and one status string per section in fields.
' FormSPC_KeyDown later reads those fields, so function keys F2 to F8 only show details after a
' query has filled them. Fechar closes the connection.
Imports ConsultaSPC.LORMETO.SPC
Imports FirebirdSql.Data.FirebirdClient
Imports ConsultaSPC.LORMETO.SPC.WS.Consulta
Imports System.Web.Services
Imports System.Windows.Forms


Public Class FormSPC

    ''' <summary>
    ''' Database file name and the connection string built from it, both set in FormSPC_Load.
    ''' </summary>
    Dim strCaminho, strConexao As String
    ''' <summary>
    ''' The one connection used by every query in the form, handed out by getConexao. It is opened
    ''' in Load and closed only by the Fechar button.
    ''' </summary>
    Dim conexao As FbConnection
    ''' <summary>
    ''' Last web-service response, kept so the function-key handler can pass its sections to
    ''' FormConsulta. It stays Nothing until a query returns.
    ''' </summary>
    Private resposta As WS.Resposta

    ''' <summary>
    ''' Each status holds the exact text shown in the list. FormSPC_KeyDown compares these literal
    ''' strings to decide whether a detail dialog can open, so changing a wording here means
    ''' changing it there too.
    ''' </summary>
    Private StatusSPCLocalCredito As String
    Private StatusSPCLocalCheque As String
    Private StatusSPCNacionalCredito As String
    Private StatusSPCNacionalCheque As String
    Private StatusConsTelefone As String
    Private StatusDocPerdidos As String

    ''' <summary>
    ''' Public so other forms can read it. Load sets it to True, and Shown sets it to False only
    ''' when the stored serial matches the expected text.
    ''' </summary>
    Public demo As Boolean
#Region "--> Eventos"

    ''' <summary>
    ''' Opens the configuration dialog modally. BT_Consulta rereads the configure table on every
    ''' query, so changed settings apply to the next lookup. The document mask, however, is applied
    ''' only once, in Load.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim frm As New FormConfig
        frm.ShowDialog()
    End Sub 'Configurar

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Reads the single configure row, raises its query counter, converts the form fields and calls
    ''' the web service once. It then rebuilds the list: identity rows in group 1, and status rows
    ''' in group 2 carrying the key that opens each detail. Any failure along the way lands in the
    ''' Catch, and the reader is closed in Finally.
    ''' </summary>
    Private Sub BT_Consulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Consulta.Click
        Dim proxy As New WS.Consulta()
        Dim dadoentrada As FbDataReader = Nothing
        Try
            Dim TipoConsultante As String
            Dim CodigoFilial As Integer
            Dim CodigoUsuario As Integer
            Dim DiretorioSaidaSPC As String
            Dim Senha As String
            Dim CodigoAssociado As Integer
            Dim CodigoProduto As Integer
            Dim TipoPessoa As Integer
            Dim CpfCnpj As Long
            Dim DDD As Integer
            Dim Telefone As Integer
            Dim Banco As Integer
            Dim Agencia As Integer
            Dim ContaCorrente As String
            Dim NumeroCheque As Integer
            Dim QuantidadeCheque As Integer
            Dim MensagemCredito As Boolean
            Dim MensagemChequeNacional As Boolean
            Dim MensagemTelefoneNacional As Boolean
            Dim UrlWebService As String
            Dim strSQL As String
            Dim command As FbDataAdapter

            Dim strSQLupdate As String
            Dim commandupdate As FbDataAdapter
            Dim NCONSULTAS As Integer

            Dim CpfCnpjLimpaMascara As String


            '..._____________________ Validação de Dados de Entrada
            CpfCnpjLimpaMascara = TB_Cpf.Text.Replace(".", "").Replace("-", "")
            ' Dots and dashes are removed only for this emptiness test, so a masked field that
            ' holds nothing but its literal characters counts as empty.
            If CpfCnpjLimpaMascara.Trim = "" Then
                MsgBox("Preencha o campo CPF/CNPJ para consulta.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, "Atenção")
                Exit Sub
            End If

            ' Refresh forces the label to repaint now, because the web-service call below runs on
            ' the UI thread and blocks painting until it returns.
            TL_Carregando.Text = "Carregando..."
            TL_Carregando.Refresh()

            '..._____________________ Dados de Entrada SPC

            strSQL = "select * from configure"
            ' Only the adapter's SelectCommand is used, as a plain command on the shared
            ' connection. No DataSet is filled.
            command = New FbDataAdapter(strSQL, getConexao)
            command.SelectCommand.Parameters.Clear()
            dadoentrada = command.SelectCommand.ExecuteReader()
            ' If configure has no row, no request is sent and the list is left as it was; only the
            ' loading label is cleared.
            If dadoentrada.Read Then

                '------------ Incrementar o contador de consultas
                NCONSULTAS = CInt(dadoentrada.Item(12).ToString)
                ' Column 12 is read by position as the query counter. It is raised before the web
                ' service is called, so a request that later fails still counts. For example, a
                ' stored 4 becomes 5.
                NCONSULTAS = NCONSULTAS + 1

                ' The UPDATE has no WHERE clause, so it sets the counter on every configure row.
                ' The code treats configure as a single-row table.
                strSQLupdate = "UPDATE configure set " & _
                    "NCONSULTAS = @NCONSULTAS"

                commandupdate = New FbDataAdapter(strSQLupdate, getConexao)
                commandupdate.SelectCommand.Parameters.Clear()
                commandupdate.SelectCommand.Parameters.Add("@NCONSULTAS", NCONSULTAS)
                commandupdate.SelectCommand.ExecuteNonQuery()

                ' Columns 0 to 11 are read by position, so the column order of configure must
                ' match this mapping. CInt throws on an empty or non-numeric value, which sends
                ' control to the Catch.
                TipoConsultante = dadoentrada.Item(0).ToString
                CodigoFilial = CInt(dadoentrada.Item(1).ToString)
                CodigoUsuario = CInt(dadoentrada.Item(2).ToString)
                Senha = dadoentrada.Item(3).ToString
                DiretorioSaidaSPC = dadoentrada.Item(4).ToString
                CodigoAssociado = CInt(dadoentrada.Item(5).ToString)
                CodigoProduto = CInt(dadoentrada.Item(6).ToString)
                TipoPessoa = CInt(dadoentrada.Item(7).ToString)
                ' FormConfig stores these as SelectedIndex + 1: 1 is Sim, 2 is Não.
                MensagemCredito = (dadoentrada.Item(8).ToString = "1")
                MensagemChequeNacional = (dadoentrada.Item(9).ToString = "1")
                MensagemTelefoneNacional = (dadoentrada.Item(10).ToString = "1")
                UrlWebService = dadoentrada.Item(11).ToString

                '------------ Transformação de valores
                CpfCnpj = Me.TB_Cpf.Text.Replace(".", "").Replace("-", "").Replace("/", "")
                ' Just above, CpfCnpj takes the field text without dots, dashes and slash and
                ' converts it implicitly to Long, so 123.456.789-09 becomes 12345678909. Leftover
                ' non-digits throw into the Catch. Each optional numeric field below falls back to
                ' 0 when IsNumeric rejects it. A number too large for Integer passes IsNumeric but
                ' overflows in the conversion.
                If IsNumeric(TB_DDD.Text) Then
                    DDD = Me.TB_DDD.Text
                Else
                    DDD = 0
                End If

                If IsNumeric(TB_Telefone.Text) Then
                    Telefone = CInt(TB_Telefone.Text)
                Else
                    Telefone = 0
                End If

                If IsNumeric(TB_Banco.Text) Then
                    Banco = CInt(TB_Banco.Text)
                Else
                    Banco = 0
                End If

                If IsNumeric(TB_Agencia.Text) Then
                    Agencia = CInt(TB_Agencia.Text)
                Else
                    Agencia = 0
                End If

                ' The account number is passed as text, so leading zeros and any letters survive
                ' unchanged.
                ContaCorrente = Me.TB_CCorrente.Text

                If IsNumeric(TB_NCheque.Text) Then
                    NumeroCheque = CInt(TB_NCheque.Text)
                Else
                    NumeroCheque = 0
                End If

                If IsNumeric(TB_QtdeCheque.Text) Then
                    QuantidadeCheque = CInt(TB_QtdeCheque.Text)
                Else
                    QuantidadeCheque = 0
                End If

                ' The URL from configure replaces the proxy's default endpoint for this request
                ' only; the proxy is a new instance per click.
                proxy.Url = UrlWebService
                ' A synchronous call whose arguments are positional. Note that CpfCnpj comes
                ' before TipoPessoa here, unlike their order in configure.
                resposta = proxy.ConsultarSPC(TipoConsultante, CodigoFilial, CodigoUsuario, DiretorioSaidaSPC, Senha, CodigoAssociado, CodigoProduto, CpfCnpj, TipoPessoa, DDD, Telefone, Banco, Agencia, ContaCorrente, NumeroCheque, QuantidadeCheque, MensagemCredito, MensagemChequeNacional, MensagemTelefoneNacional)

                ' The list is rebuilt from scratch for each response, so rows from the previous
                ' query never mix with new ones.
                Me.ListView1.Items.Clear()
                Dim fonte As New Font("Arial", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                Dim cor As System.Drawing.Color
                ' An image index of -1 shows no icon. Each row has three columns: a label, a key
                ' hint (blank in the identity group) and a value.
                Dim img As Integer = -1
                Dim identificadorTipoDocumento As String

                ' The label follows the TipoPessoa column from configure: 1 gives CPF, and any
                ' other value gives CNPJ. It does not depend on the tipo_documento mask chosen in
                ' Load.
                If TipoPessoa = 1 Then
                    identificadorTipoDocumento = "CPF"
                Else
                    identificadorTipoDocumento = "CNPJ"
                End If

                Dim item As New ListViewItem(New String() {identificadorTipoDocumento & ":"}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.SubItems.Add("")
                item.SubItems.Add(Me.TB_Cpf.Text)
                item.Group = Me.ListViewGroup1
                Me.ListView1.Items.Add(item)

                ' Personal-data rows appear only for a CPF. When SPCLocal is Nothing, each row
                ' still appears but shows only its label.
                If identificadorTipoDocumento = "CPF" Then

                    item = New ListViewItem(New String() {"NOME:"}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                    item.Group = Me.ListViewGroup1
                    If Not IsNothing(resposta.SPCLocal) Then
                        item.SubItems.Add("")
                        item.SubItems.Add(resposta.SPCLocal.IdentificacaoPessoa.NomePessoa)
                    End If
                    Me.ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {"DATA NASCIMENTO:"}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                    item.Group = Me.ListViewGroup1
                    If Not IsNothing(resposta.SPCLocal) Then
                        item.SubItems.Add("")
                        item.SubItems.Add(resposta.SPCLocal.IdentificacaoPessoa.DataNascimentoPessoa)
                    End If
                    Me.ListView1.Items.Add(item)

                    ' The text stays empty when SPCLocal is Nothing. Any sex value other than the
                    ' two named ones shows as Não Definido.
                    Dim SexoPessoa As String = ""
                    If Not IsNothing(resposta.SPCLocal) Then
                        If resposta.SPCLocal.IdentificacaoPessoa.SexoPessoa = WS.SexoPessoaEnum.Feminino Then
                            SexoPessoa = "Feminino"
                        ElseIf resposta.SPCLocal.IdentificacaoPessoa.SexoPessoa = WS.SexoPessoaEnum.Masculino Then
                            SexoPessoa = "Masculino"
                        Else
                            SexoPessoa = "Não Definido"
                        End If
                    End If
                    item = New ListViewItem(New String() {"SEXO:"}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                    item.Group = Me.ListViewGroup1
                    item.SubItems.Add("")
                    item.SubItems.Add(SexoPessoa)
                    Me.ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {"NOME DA MÃE:"}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                    item.Group = Me.ListViewGroup1
                    If Not IsNothing(resposta.SPCLocal) Then
                        item.SubItems.Add("")
                        item.SubItems.Add(resposta.SPCLocal.IdentificacaoPessoa.NomeMae)
                    End If
                    Me.ListView1.Items.Add(item)
                End If

                ' An empty row used as a visual spacer inside the group.
                item = New ListViewItem(New String() {""}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup1
                Me.ListView1.Items.Add(item)

                ' The status starts as Indisponível in red and changes only if the section exists.
                ' Only NadaConsta turns green. Consta and ConstaTemMaisRegistros are the two texts
                ' that let F2 open details.
                StatusSPCLocalCredito = "Indisponível"
                cor = Color.Red
                If Not IsNothing(resposta.SPCLocal) Then
                    If Not IsNothing(resposta.SPCLocal.Credito) Then
                        If resposta.SPCLocal.Credito.Status = WS.StatusConsultaEnum.Consta Then
                            StatusSPCLocalCredito = "Consta"
                            cor = Color.Red
                        ElseIf resposta.SPCLocal.Credito.Status = WS.StatusConsultaEnum.ConstaTemMaisRegistros Then
                            StatusSPCLocalCredito = "Consta e Tem mais Registros"
                            cor = Color.Red
                        ElseIf resposta.SPCLocal.Credito.Status = WS.StatusConsultaEnum.Indisponivel Then
                            StatusSPCLocalCredito = "Indisponível"
                            cor = Color.Red
                        ElseIf resposta.SPCLocal.Credito.Status = WS.StatusConsultaEnum.NadaConsta Then
                            StatusSPCLocalCredito = "Nada Consta"
                            cor = Color.Green
                        End If
                    End If
                End If

                Dim consulta As String

                consulta = "CONSULTA CRÉDITO"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                ' Turning off the item style lets the status sub-item use its own colour; without
                ' this, every column would take the item's style.
                item.UseItemStyleForSubItems = False
                ' The key hint shows which function key FormSPC_KeyDown maps to this row.
                item.SubItems.Add("F2")
                item.SubItems.Add(StatusSPCLocalCredito, cor, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)

                ' Same mapping as the local credit status, applied to the local cheque section; F3
                ' reads the result.
                StatusSPCLocalCheque = "Indisponível"
                cor = Color.Red
                If Not IsNothing(resposta.SPCLocal) Then
                    If Not IsNothing(resposta.SPCLocal.Cheque) Then
                        If resposta.SPCLocal.Cheque.Status = WS.StatusConsultaEnum.Consta Then
                            StatusSPCLocalCheque = "Consta"
                            cor = Color.Red
                        ElseIf resposta.SPCLocal.Cheque.Status = WS.StatusConsultaEnum.ConstaTemMaisRegistros Then
                            StatusSPCLocalCheque = "Consta e Tem mais Registros"
                            cor = Color.Red
                        ElseIf resposta.SPCLocal.Cheque.Status = WS.StatusConsultaEnum.Indisponivel Then
                            StatusSPCLocalCheque = "Indisponível"
                            cor = Color.Red
                        ElseIf resposta.SPCLocal.Cheque.Status = WS.StatusConsultaEnum.NadaConsta Then
                            StatusSPCLocalCheque = "Nada Consta"
                            cor = Color.Green
                        End If
                    End If
                End If

                consulta = "CONSULTA CHEQUE"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                item.UseItemStyleForSubItems = False
                item.SubItems.Add("F3")
                item.SubItems.Add(StatusSPCLocalCheque, cor, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)

                item = New ListViewItem(New String() {""}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                Me.ListView1.Items.Add(item)

                ' Same mapping, applied to the national credit section; F4 reads the result.
                StatusSPCNacionalCredito = "Indisponível"
                cor = Color.Red
                If Not IsNothing(resposta.SPCNacional) Then
                    If Not IsNothing(resposta.SPCNacional.Credito) Then
                        If resposta.SPCNacional.Credito.Status = WS.StatusConsultaEnum.Consta Then
                            StatusSPCNacionalCredito = "Consta"
                            cor = Color.Red
                        ElseIf resposta.SPCNacional.Credito.Status = WS.StatusConsultaEnum.ConstaTemMaisRegistros Then
                            StatusSPCNacionalCredito = "Consta e Tem mais Registros"
                            cor = Color.Red
                        ElseIf resposta.SPCNacional.Credito.Status = WS.StatusConsultaEnum.Indisponivel Then
                            StatusSPCNacionalCredito = "Indisponível"
                            cor = Color.Red
                        ElseIf resposta.SPCNacional.Credito.Status = WS.StatusConsultaEnum.NadaConsta Then
                            StatusSPCNacionalCredito = "Nada Consta"
                            cor = Color.Green
                        End If
                    End If
                End If

                consulta = "CONSULTA NACIONAL"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                item.UseItemStyleForSubItems = False
                item.SubItems.Add("F4")
                item.SubItems.Add(StatusSPCNacionalCredito, cor, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)

                ' Same mapping, applied to the national cheque section; F5 reads the result.
                StatusSPCNacionalCheque = "Indisponível"
                cor = Color.Red
                If Not IsNothing(resposta.SPCNacional) Then
                    If Not IsNothing(resposta.SPCNacional.Cheque) Then
                        If resposta.SPCNacional.Cheque.Status = WS.StatusConsultaEnum.Consta Then
                            StatusSPCNacionalCheque = "Consta"
                            cor = Color.Red
                        ElseIf resposta.SPCNacional.Cheque.Status = WS.StatusConsultaEnum.ConstaTemMaisRegistros Then
                            StatusSPCNacionalCheque = "Consta e Tem mais Registros"
                            cor = Color.Red
                        ElseIf resposta.SPCNacional.Cheque.Status = WS.StatusConsultaEnum.Indisponivel Then
                            StatusSPCNacionalCheque = "Indisponível"
                            cor = Color.Red
                        ElseIf resposta.SPCNacional.Cheque.Status = WS.StatusConsultaEnum.NadaConsta Then
                            StatusSPCNacionalCheque = "Nada Consta"
                            cor = Color.Green
                        End If
                    End If
                End If

                consulta = "CHEQUE NACIONAL"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                item.UseItemStyleForSubItems = False
                item.SubItems.Add("F5")
                item.SubItems.Add(StatusSPCNacionalCheque, cor, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)

                item = New ListViewItem(New String() {""}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                Me.ListView1.Items.Add(item)


                ' Shown as Disponível when the lost-documents array has at least one entry. A
                ' Nothing section or an empty array stays Indisponível, and F6 then refuses.
                StatusDocPerdidos = "Indisponível"
                cor = Color.Red
                If Not IsNothing(resposta.SPCLocal) Then
                    If Not IsNothing(resposta.SPCLocal.PerdasDocumento) Then
                        If resposta.SPCLocal.PerdasDocumento.Length > 0 Then
                            StatusDocPerdidos = "Disponível"
                            cor = Color.Green
                        End If
                    End If
                End If
                consulta = "PERDAS DOCUMENTO"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                item.UseItemStyleForSubItems = False
                item.SubItems.Add("F6")
                item.SubItems.Add(StatusDocPerdidos, cor, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)

                StatusConsTelefone = "Indisponível"
                cor = Color.Red

                ' The phone status comes from the national cheque section, not from SPCLocal. If
                ' SPCNacional or its Cheque is Nothing, the status stays Indisponível.
                If Not IsNothing(resposta.SPCNacional) Then
                    If Not IsNothing(resposta.SPCNacional.Cheque) Then
                        If Not IsNothing(resposta.SPCNacional.Cheque.ConfirmacaoTelefone) Then
                            StatusConsTelefone = "Disponível"
                            cor = Color.Green
                        Else
                            StatusConsTelefone = "Indisponível"
                            cor = Color.Red
                        End If
                    End If
                End If

                consulta = "TELEFONE"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                item.UseItemStyleForSubItems = False
                item.SubItems.Add("F7")
                item.SubItems.Add(StatusConsTelefone, cor, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)

                ' The messages row is shown as Disponível whatever the response holds, and F8
                ' opens it without checking any status.
                consulta = "MENSAGENS"
                item = New ListViewItem(New String() {consulta}, img, System.Drawing.Color.Empty, System.Drawing.Color.Empty, fonte)
                item.Group = Me.ListViewGroup2
                item.UseItemStyleForSubItems = False
                item.SubItems.Add("F8")
                item.SubItems.Add("Disponível", Color.Green, System.Drawing.Color.Empty, fonte)
                Me.ListView1.Items.Add(item)
            End If

            TL_Carregando.Text = ""


        Catch ex As Exception
            ' Any exception ends up here, whether from the database, a conversion or the web
            ' service. The list and status fields keep whatever was built before the failure.
            TL_Carregando.Text = ""
            MessageBox.Show("Falha ao realizar a consulta SPC." & vbNewLine & _
                            vbNewLine & ex.Message, "Atenção", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            ' The reader is Nothing when validation exits early, so it is only closed when the
            ' configuration query actually ran.
            If Not IsNothing(dadoentrada) Then dadoentrada.Close()
        End Try
    End Sub 'Consulta

    ''' <summary>
    ''' Closes the shared connection before closing the form. Any query after this point would find
    ''' the connection closed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click 'Fechar
        conexao.Close()
        Me.Close()
    End Sub

#End Region

#Region "--> Form eventos"

    ''' <summary>
    ''' Maps F2 to F8 to detail dialogs, using the status texts and response saved by the last
    ''' query. A form receives these keys while a child control has focus only when its KeyPreview
    ''' property is set.
    ''' </summary>
    Private Sub FormSPC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            ' Before any query the status field is Nothing, so both comparisons are false and the
            ' message box appears instead of FormConsulta.
            If Me.StatusSPCLocalCredito = "Consta" Or Me.StatusSPCLocalCredito = "Consta e Tem mais Registros" Then
                Dim frm As New FormConsulta
                frm.ConsultaLocalCredito(Me.resposta.SPCLocal.Credito)
                frm.ShowDialog()
            Else
                MessageBox.Show("Nenhuma informção para consultar.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.KeyCode = Keys.F3 Then
            ' Local cheque details open only when a Consta status was stored for that section.
            If Me.StatusSPCLocalCheque = "Consta" Or Me.StatusSPCLocalCheque = "Consta e Tem mais Registros" Then
                Dim frm As New FormConsulta
                frm.ConsultaLocalCheque(Me.resposta.SPCLocal.Cheque)
                frm.ShowDialog()
            Else
                MessageBox.Show("Nenhuma informção para consultar.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.KeyCode = Keys.F4 Then
            ' National credit details open only on a Consta status; it implies
            ' resposta.SPCNacional.Credito was present.
            If Me.StatusSPCNacionalCredito = "Consta" Or Me.StatusSPCNacionalCredito = "Consta e Tem mais Registros" Then
                Dim frm As New FormConsulta
                frm.ConsultaNacionalCredito(Me.resposta.SPCNacional.Credito)
                frm.ShowDialog()
            Else
                MessageBox.Show("Nenhuma informção para consultar.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.KeyCode = Keys.F5 Then
            ' National cheque details open only on a Consta status for the national cheque
            ' section.
            If Me.StatusSPCNacionalCheque = "Consta" Or Me.StatusSPCNacionalCheque = "Consta e Tem mais Registros" Then
                Dim frm As New FormConsulta
                frm.ConsultaNacionalCheque(Me.resposta.SPCNacional.Cheque)
                frm.ShowDialog()
            Else
                MessageBox.Show("Nenhuma informção para consultar.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.KeyCode = Keys.F6 Then
            ' Disponível implies that SPCLocal and a non-empty PerdasDocumento existed when the
            ' status was set.
            If Me.StatusDocPerdidos = "Disponível" Then
                Dim frm As New FormConsulta
                frm.ConsultaPerdaDocumentos(Me.resposta.SPCLocal.PerdasDocumento)
                frm.ShowDialog()
            Else
                MessageBox.Show("Nenhuma informção para consultar.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.KeyCode = Keys.F7 Then
            ' Disponível is set only when SPCNacional.Cheque.ConfirmacaoTelefone was not Nothing,
            ' so the chain below was present in the last response.
            If StatusConsTelefone = "Disponível" Then
                Dim frm As New FormConsulta
                frm.ConsultaTelefone(Me.resposta.SPCNacional.Cheque.ConfirmacaoTelefone)
                frm.ShowDialog()
            Else
                MessageBox.Show("Nenhuma informção para consultar.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.KeyCode = Keys.F8 Then
            ' F8 passes the stored response with no status check, whatever it holds at that
            ' moment.
            Dim frm As New FormConsulta
            frm.ConsultaMensagens(Me.resposta)
            frm.ShowDialog()
        End If
    End Sub 'Pressionar teclas F's

    ''' <summary>
    ''' Opens the connection before any query can run. The database file name is relative, so it is
    ''' resolved against the process's current directory.
    ''' </summary>
    Private Sub FormSPC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            demo = True
            ' If this fails, the message is shown and the form closes, so neither the mask setup
            ' nor the later queries run without a connection.
            strCaminho = "SPC.FDB"
            ' ServerType=1 selects the Firebird embedded server, which opens the file in-process
            ' instead of through a database server. Pooling=false: the form keeps one connection,
            ' and under Mono the provider's pool hangs the program's exit once Fechar closes it.
            strConexao = "ServerType=1;User=SYSDBA;Password=masterkey;DataBase=" + strCaminho & ";Dialect=3;Pooling=false"
            ' The connection is stored in the field so getConexao can hand the same instance to
            ' every later command.
            conexao = New FbConnection(strConexao)
            conexao.Open()

            ' This must run after Open, because it queries configure through the shared
            ' connection.
            Call VerificaTipoDocumento()

        Catch ex As Exception
            MessageBox.Show("Falha ao conectar no banco de dados." & vbNewLine & _
                                    vbNewLine & ex.Message, "Atenção", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads tipo_documento from configure, clears the document field and sets its label and mask.
    ''' A value of 2 selects CNPJ, and any other value selects CPF. With no row, the designer's
    ''' label and mask stay in place. A failure closes the form.
    ''' </summary>
    Sub VerificaTipoDocumento()
        Dim strSQL As String
        Dim command As FbDataAdapter
        Dim reader As FbDataReader

        strSQL = "select tipo_documento from configure"

        Try
            command = New FbDataAdapter(strSQL, getConexao)
            command.SelectCommand.Parameters.Clear()
            reader = command.SelectCommand.ExecuteReader()

            If reader.Read Then
                Me.TB_Cpf.Text = ""
                If reader.Item(0).ToString = "2" Then
                    LB_TipoDoc.Text = "CNPJ:"
                    ' In a MaskedTextBox, 0 requires a digit, while comma and slash are
                    ' placeholders for the culture's thousands and date separators. The displayed
                    ' literals therefore depend on the current culture.
                    TB_Cpf.Mask = "000,000,00,0000/00"
                Else
                    LB_TipoDoc.Text = "CPF:"
                    TB_Cpf.Mask = "000,000,000-00"
                End If
            End If
            reader.Close()
        Catch ex As Exception
            MessageBox.Show("Falha ao verificar o tipo de documento a consultar." & vbNewLine & _
                            vbNewLine & ex.Message, "Atenção", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
        End Try
    End Sub

#End Region

#Region "--> Funções"
    ''' <summary>
    ''' Returns the field itself, not a new connection. It is Nothing before Load runs and closed
    ''' after Fechar.
    ''' </summary>
    Public Function getConexao() As FirebirdSql.Data.FirebirdClient.FbConnection
        Return conexao
    End Function
#End Region

    ''' <summary>
    ''' Enter in this field runs the query through PerformClick, which raises the same Click handler
    ''' as the button. The handlers for the other input fields below do the same.
    ''' </summary>
    Private Sub TB_Cpf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Cpf.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_DDD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_DDD.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_Telefone_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Telefone.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_Banco_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Banco.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_Agencia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Agencia.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_CCorrente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_CCorrente.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_NCheque_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_NCheque.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub

    Private Sub TB_QtdeCheque_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_QtdeCheque.KeyDown
        If e.KeyCode = Keys.Enter Then
            BT_Consulta.PerformClick()
        End If
    End Sub


    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        '_____________________ Chamada do Menu
        Dim frm As New FormSobre
        ' Shows the about dialog modally.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs after Load, once the form is first displayed, so the connection is already open. A
    ''' matching serial clears demo. Otherwise the form shows the setup notice and opens a web page
    ''' in the default browser through Process.Start.
    ''' </summary>
    Private Sub FormSPC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


        Dim strSQL As String
        Dim command As FbDataAdapter
        Dim chave As FbDataReader


        ' Only the first row of serial is checked, and its chave is compared after trimming
        ' surrounding spaces.
        strSQL = "select chave from serial"
        command = New FbDataAdapter(strSQL, getConexao)
        command.SelectCommand.Parameters.Clear()
        chave = command.SelectCommand.ExecuteReader()
        If chave.Read Then
            If chave.Item(0).ToString.Trim = "SERIAL-KEY-PLACEHOLDER" Then
                demo = False
            Else
                demo = True
                MessageBox.Show("PARA REALIZAR AS CONSULTAS AO SPC, DEFINA AS CONFIGURAÇÕES DO SISTEMA NO BOTÃO ""CONFIGURAR"".", "ATENÇÃO", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim url As String
                url = "http://www.softhouse.example"
                Process.Start(url)
            End If
        Else
            'Entra na demonstração
            MessageBox.Show("PARA REALIZAR AS CONSULTAS AO SPC, DEFINA AS CONFIGURAÇÕES DO SISTEMA NO BOTÃO ""CONFIGURAR"".", "ATENÇÃO", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' With no serial row, the page opens only while the stored query counter is at most 1.
            ' For example, counters 0 and 1 open it, and 2 does not; BT_Consulta raises this
            ' counter on every lookup.
            Dim NCONSULTAS As Integer

            strSQL = "select * from configure"
            command = New FbDataAdapter(strSQL, getConexao)
            command.SelectCommand.Parameters.Clear()
            chave = command.SelectCommand.ExecuteReader()
            If chave.Read Then
                NCONSULTAS = CInt(chave.Item(12).ToString)
                If NCONSULTAS <= 1 Then
                    Dim url As String
                    url = "http://www.softhouse.example"
                    Process.Start(url)
                End If
            End If

            demo = True
        End If
        ' Closes whichever reader chave refers to at this point: the serial reader, or the
        ' configure reader when the no-serial branch ran.
        chave.Close()

    End Sub

    Private Sub RegistrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrarToolStripMenuItem.Click
        '_____________________ Chamada do Menu
        Dim frm As New FormRegistrar
        ' Shows the registration dialog modally. Shown has already run by then, so demo is not
        ' rechecked here.
        frm.ShowDialog()
    End Sub

    Private Sub TB_Cpf_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles TB_Cpf.MaskInputRejected

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Opens the product page in the default browser.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim url As String
        url = "http://www.softhouse.example/pontofacil/pontofacil.html"
        Process.Start(url)
    End Sub
End Class
