''' <summary>
''' Fills a grouped two-column list with the results of credit, check, phone, lost-document and
''' message lookups, with one public method for each kind of result. Each method first sets the
''' group's header to its own title. For every record it receives, it then appends one row per
''' field: a bold label in the first column and the formatted value as a subitem. Most record blocks
''' end with a dashed separator row. Nothing here clears the list, so calling several methods in
''' turn stacks all their rows in the one group, while the header keeps only the title of the last
''' call.
''' </summary>
Public Class FormConsulta

    ''' <summary>
    ''' Takes an array of phone lookup records. An array that is Nothing adds no rows, and neither
    ''' does an empty one, since the loop then runs zero times. Each record yields seven value rows
    ''' and one separator, eight rows in all, so two records add sixteen rows.
    ''' </summary>
    Public Sub ConsultaTelefone(ByVal dados() As LORMETO.SPC.WS.DadoRelacionadoTelefoneConsultadoChequeNacional)

        ' The header is set before the Nothing check, so even a call that has no data replaces the
        ' title a previous call left on the group.
        ListViewGroup1.Header = ".: Consulta Telefone"
        ' Never assigned, so it keeps the default Color value, and each row created below gets
        ' that same value for both its fore color and its back color.
        Dim color As System.Drawing.Color
        ' A new bold 9.75-point Arial font is built on every call and shared by all rows this call
        ' adds. The final argument is GDI character set 0.
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Passing -1 as the image index gives the rows no image.
        Dim indexImage As Integer = -1
        Dim item As ListViewItem

        ' Only the array itself is tested here. Each element and its Telefone object must be set,
        ' because their members are read directly in the loop.
        If IsNothing(dados) Then
            Exit Sub
        End If

        For c As Integer = 0 To dados.Length - 1

            'Dados Telefone:
            item = New ListViewItem(New String() {" Nome:"}, indexImage, color, color, tipofont)
            ' Every row is put in the same group before it is added, so all rows this form shows
            ' land in one group, whichever method adds them.
            item.Group = ListViewGroup1
            ' The label sits in the first column and the value goes in as the first subitem, which
            ' is the second column.
            item.SubItems.Add(dados(c).Nome)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" CPF/CNPJ:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).CPFCNPJPessoa)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Telefone:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The DDD and the number are joined by one space, so DDD "11" and number "1234" become
            ' "11 1234". ConsultaPerdaDocumentos wraps the DDD in parentheses instead.
            item.SubItems.Add(dados(c).Telefone.DDD & " " & dados(c).Telefone.Numero)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Endereço:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).Endereco)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Bairro:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).Bairro)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" CEP:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).CEP)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Cidade:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' City and state are joined with a slash, as in "Campinas/SP". A Nothing on either
            ' side contributes an empty string under VB's & operator, which gives "Campinas/".
            item.SubItems.Add(dados(c).Cidade & "/" & dados(c).Estado)
            ListView1.Items.Add(item)

            ' This separator row has a label only and no subitem, and it closes one record's
            ' block.
            item = New ListViewItem(New String() {" ------------"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

        Next

    End Sub

    ''' <summary>
    ''' Expects a result object that is set, because only its Registros array is tested. When that
    ''' array is Nothing or empty, the only effect of the call is the new header. Each record
    ''' produces fourteen value rows plus one separator.
    ''' </summary>
    Public Sub ConsultaLocalCredito(ByVal dados As LORMETO.SPC.WS.CreditoSPCLocal)

        ListViewGroup1.Header = ".: Consulta Crédito - SPC Local"
        Dim color As System.Drawing.Color
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dim indexImage As Integer = -1
        Dim item As ListViewItem

        If IsNothing(dados.Registros) Then
            Exit Sub
        End If

        For c As Integer = 0 To dados.Registros.Length - 1

            'Dados Crédito SPC Local:
            item = New ListViewItem(New String() {" Associado:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' VB treats a Nothing string as equal to "", so a missing or empty name shows only the
            ' code. Otherwise the code and name are joined, so code "12" with name "Loja" gives
            ' "12 - Loja". Both Associado levels must be set for this to evaluate.
            If dados.Registros(c).Associado.Associado.Nome = "" Then
                item.SubItems.Add(dados.Registros(c).Associado.Associado.Codigo)
            Else
                item.SubItems.Add(dados.Registros(c).Associado.Associado.Codigo & " - " & dados.Registros(c).Associado.Associado.Nome)
            End If
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data do Cadastro:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' Dates and other fields are passed to SubItems.Add as they come from the record, with
            ' no formatting of their own here.
            item.SubItems.Add(dados.Registros(c).DataCadastro)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data da Compra:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataCompra)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Empresa Credora:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).EmpresaCredora)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Valor da Dívida:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' For a numeric value, the "0.00" pattern always gives two decimals and no thousands
            ' separator. The decimal mark follows the current culture, so 1500.5 becomes "R$
            ' 1500.50" or "R$ 1500,50".
            item.SubItems.Add("R$ " & Format(dados.Registros(c).ValorDivida, "0.00"))
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data do Atraso:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataAtraso)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data de Inclusão:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataInclusao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data Liberação Consulta:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataLiberacaoConsulta)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data de Notaificação:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataNotificacao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data Cancelamento Provis.:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataCancelamentoProvisorio)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Comprador/Fiador:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The buyer or guarantor flag is shown as received, without being translated into
            ' text.
            item.SubItems.Add(dados.Registros(c).FlagCompradorFiador)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Nome do Afiançado:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).NomeAfiancado)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" N° Documento:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).NumeroDocumento)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Observação:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).Observacao)
            ListView1.Items.Add(item)

            ' Each record ends with this separator, so two records are divided by one dashed row.
            item = New ListViewItem(New String() {" ------------"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

        Next

    End Sub

    ''' <summary>
    ''' Uses the same layout as ConsultaLocalCredito, with three differences: a bank row after the
    ''' associate, an emission date instead of a purchase date, and a return-reason row before the
    ''' observation. That gives sixteen value rows plus a separator per record. The result object
    ''' must be set, and a Nothing or empty Registros array adds nothing.
    ''' </summary>
    Public Sub ConsultaLocalCheque(ByVal dados As LORMETO.SPC.WS.ChequeSPCLocal)

        ListViewGroup1.Header = ".: Consulta Cheque - SPC Local"
        Dim color As System.Drawing.Color
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dim indexImage As Integer = -1
        Dim item As ListViewItem

        If IsNothing(dados.Registros) Then
            Exit Sub
        End If

        For c As Integer = 0 To dados.Registros.Length - 1

            'Dados Cheque SPC Local:
            item = New ListViewItem(New String() {" Associado:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' This is the same code-and-name rule as the credit view. An empty or Nothing name
            ' leaves only the code.
            If dados.Registros(c).Associado.Associado.Nome = "" Then
                item.SubItems.Add(dados.Registros(c).Associado.Associado.Codigo)
            Else
                item.SubItems.Add(dados.Registros(c).Associado.Associado.Codigo & " - " & dados.Registros(c).Associado.Associado.Nome)
            End If
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Banco:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The bank row uses the same rule, so a blank bank name shows just the bank code. The
            ' Banco object must be set.
            If dados.Registros(c).Banco.Nome = "" Then
                item.SubItems.Add(dados.Registros(c).Banco.Codigo)
            Else
                item.SubItems.Add(dados.Registros(c).Banco.Codigo & " - " & dados.Registros(c).Banco.Nome)
            End If
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data do Cadastro:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataCadastro)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data da Emissão:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataEmissao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Empresa Credora:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).EmpresaCredora)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Valor da Dívida:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The amount gets the same "R$ " prefix and "0.00" pattern as in the credit view.
            item.SubItems.Add("R$ " & Format(dados.Registros(c).ValorDivida, "0.00"))
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data do Atraso:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataAtraso)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data de Inclusão:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataInclusao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data Liberação Consulta:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataLiberacaoConsulta)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data de Notaificação:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataNotificacao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data Cancelamento Provis.:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataCancelamentoProvisorio)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Comprador/Fiador:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).FlagCompradorFiador)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Nome do Afiançado:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).NomeAfiancado)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" N° Documento:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).NumeroDocumento)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Motivo Devolução:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' Here the code and name are joined without the empty-name test used for the associate
            ' and bank, so a blank name shows as the code followed by " - ". MotivoDevolucao must
            ' be set.
            item.SubItems.Add(dados.Registros(c).MotivoDevolucao.Codigo & " - " & dados.Registros(c).MotivoDevolucao.Nome)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Observação:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).Observacao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ------------"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

        Next

    End Sub

    ''' <summary>
    ''' National credit records are flatter. Each one yields seven value rows plus a separator, and
    ''' a Nothing or empty Registros array adds nothing beyond the header.
    ''' </summary>
    Public Sub ConsultaNacionalCredito(ByVal dados As LORMETO.SPC.WS.CreditoSPCNacional)

        ListViewGroup1.Header = ".: Consulta Crédito - SPC Nacional"
        Dim color As System.Drawing.Color
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dim indexImage As Integer = -1
        Dim item As ListViewItem

        If IsNothing(dados.Registros) Then
            Exit Sub
        End If

        For c As Integer = 0 To dados.Registros.Length - 1

            'Dados Crédito SPC Nacional:
            item = New ListViewItem(New String() {" Nome do Associado:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).NomeAssociado)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Cidade:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The record's city and state are joined with a slash, in the same way as in the phone
            ' view.
            item.SubItems.Add(dados.Registros(c).Cidade & "/" & dados.Registros(c).Estado)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Contrato:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).Contrato)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data do Atraso:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataAtraso)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data do Envio:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataEnvio)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Comprador/Fiador:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The buyer or guarantor type is shown as received from the record.
            item.SubItems.Add(dados.Registros(c).TipoCompradorFiador)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Valor da Dívida:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' Same "R$ " prefix and two-decimal pattern as the local views.
            item.SubItems.Add("R$ " & Format(dados.Registros(c).ValorDivida, "0.00"))
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ------------"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

        Next

    End Sub

    ''' <summary>
    ''' Each record gets person rows, a dispatch row, any complementary texts, a blank spacer, a
    ''' starred heading, and then one block per stopped-check entry. Separators appear only after
    ''' each stopped entry. A record whose Sustados array is Nothing or empty therefore ends at the
    ''' heading, and the next record's CPF row follows it directly.
    ''' </summary>
    Public Sub ConsultaNacionalCheque(ByVal dados As LORMETO.SPC.WS.ChequeSPCNacional)

        ListViewGroup1.Header = ".: Consulta Cheque - SPC Nacional"
        Dim color As System.Drawing.Color
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dim indexImage As Integer = -1
        Dim item As ListViewItem
        ' These three locals are declared once, outside the loop, and reassigned for each record.
        Dim despacho As String
        Dim infComplementares() As LORMETO.SPC.WS.InformacaoComplementarChequeNacional
        Dim sustados() As LORMETO.SPC.WS.SustadoChequeNacional

        ' The result object must be set; only Registros is tested for Nothing.
        If IsNothing(dados.Registros) Then
            Exit Sub
        End If

        For c As Integer = 0 To dados.Registros.Length - 1

            'Dados do Cheque Nacional:
            item = New ListViewItem(New String() {" CPF/CNPJ:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).CPFCNPJPessoa)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Nome:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).NomePessoa)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Data Nascimento:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).DataNascimento)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Mensagem Erro:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados.Registros(c).MensagemErro)
            ListView1.Items.Add(item)

            ' Reset for each record, so a DespachoRetorno value other than the three handled below
            ' shows an empty cell rather than the previous record's text.
            despacho = ""
            ' Maps the enum to display text. ComInformacao, NadaConsta and ErroNaConsulta are the
            ' only values that get text.
            If dados.Registros(c).DespachoRetorno = LORMETO.SPC.WS.DespachoRetornoChequeEnum.ComInformacao Then
                despacho = "Com Informação"
            ElseIf dados.Registros(c).DespachoRetorno = LORMETO.SPC.WS.DespachoRetornoChequeEnum.NadaConsta Then
                despacho = "Nada Consta"
            ElseIf dados.Registros(c).DespachoRetorno = LORMETO.SPC.WS.DespachoRetornoChequeEnum.ErroNaConsulta Then
                despacho = "Erro na Consulta"
            End If

            item = New ListViewItem(New String() {" Despacho:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(despacho)
            ListView1.Items.Add(item)

            ' The complementary texts may be Nothing, which the check below handles.
            infComplementares = dados.Registros(c).InfoComplementares
            ' The labelled row is built here but added only inside the loop. When the array is
            ' Nothing or empty, no "Informações Complementar" row appears at all.
            item = New ListViewItem(New String() {" Informações Complementar:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            If Not IsNothing(infComplementares) Then
                For a As Integer = 0 To infComplementares.Length - 1
                    ' The first text goes on the labelled row. Every later text gets its own row
                    ' with a blank label, so three texts produce three rows, with the label only
                    ' on the first.
                    If a = 0 Then
                        item.SubItems.Add(infComplementares(a).TextoInformacaoComplementar)
                        ListView1.Items.Add(item)
                    Else
                        item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
                        item.Group = ListViewGroup1
                        item.SubItems.Add(infComplementares(a).TextoInformacaoComplementar)
                        ListView1.Items.Add(item)
                    End If
                Next
            End If

            sustados = dados.Registros(c).Sustados

            ' A blank spacer row and then the heading. Both are added even when Sustados is
            ' Nothing, so the heading can stand alone with nothing under it.
            item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ** Sustados **"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            If Not IsNothing(sustados) Then
                For a As Integer = 0 To sustados.Length - 1

                    ' Each stopped entry adds eleven value rows and then a separator. Its
                    ' MotivoDevolucao must be set for the return-reason row.
                    item = New ListViewItem(New String() {" Banco:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).Banco)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Agência:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).Agencia)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Conta Corrente:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).ContaCorrente)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" CPF/CNPJ:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).CPFCNPJPessoa)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Cheque Inicial:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).ChequeInicial)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Cheque Final:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).ChequeFinal)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Data Ocorrência:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).DataOcorrencia)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Motivo Devolução:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    ' The code and name are joined unconditionally, as in the local check view.
                    item.SubItems.Add(sustados(a).MotivoDevolucao.Codigo & " - " & sustados(a).MotivoDevolucao.Nome)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Associado/Informante:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(sustados(a).NomeAssociadoInformante)
                    ListView1.Items.Add(item)

                    ' Declared inside the inner loop and reset to "" for each entry, so a
                    ' TipoInformacao value not matched below shows empty text.
                    Dim status As String = ""
                    ' Six enum values are mapped to display text. Any other value leaves the
                    ' status empty.
                    If sustados(a).TipoInformacao = LORMETO.SPC.WS.TipoInformacaoEnum.ChequeSustado Then
                        status = "Cheque Sustado"
                    ElseIf sustados(a).TipoInformacao = LORMETO.SPC.WS.TipoInformacaoEnum.ChequeSustadodeoutrosCPFsCNPJs Then
                        status = "Cheque Sustado de outros CPFs/CNPJs"
                    ElseIf sustados(a).TipoInformacao = LORMETO.SPC.WS.TipoInformacaoEnum.DevolucoesInformadaspeloUsuarioeSustados Then
                        status = "Devoluções Informadas pelo Usuário e Sustados"
                    ElseIf sustados(a).TipoInformacao = LORMETO.SPC.WS.TipoInformacaoEnum.NaoInformado Then
                        status = "Não Informado"
                    ElseIf sustados(a).TipoInformacao = LORMETO.SPC.WS.TipoInformacaoEnum.TalaoSustado Then
                        status = "Talão Sustado"
                    ElseIf sustados(a).TipoInformacao = LORMETO.SPC.WS.TipoInformacaoEnum.TalaoSustadodeoutrosCPFsCNPJs Then
                        status = "Talão Sustado de Outros CPFs/CNPJs"
                    End If

                    item = New ListViewItem(New String() {" Status:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(status)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Valor:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    ' Unlike the debt amounts, this value has no "R$ " prefix. It uses the same
                    ' "0.00" pattern, so 80 becomes "80.00" or "80,00" depending on the culture.
                    item.SubItems.Add(Format(sustados(a).Valor, "0.00"))
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" ------------"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    ListView1.Items.Add(item)
                Next
            End If

        Next

    End Sub

    ''' <summary>
    ''' Shows up to four optional parts of a response, each only when its array is not Nothing:
    ''' general messages, CPF and name information, CEP information, and miscellaneous messages.
    ''' Every section after the first starts with a blank spacer and a starred heading; the general
    ''' messages heading has no spacer above it. No separator rows are added. The response itself
    ''' must be set, and when all four arrays are Nothing only the header changes.
    ''' </summary>
    Public Sub ConsultaMensagens(ByVal dados As LORMETO.SPC.WS.Resposta)

        ListViewGroup1.Header = ".: Mensagens Gerais"
        Dim color As System.Drawing.Color
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dim indexImage As Integer = -1
        Dim item As ListViewItem

        If Not IsNothing(dados.Mensagens) Then

            ' The heading is added once, before the loop, and also appears when the array is
            ' empty.
            item = New ListViewItem(New String() {" ** Mensagens **"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            For c As Integer = 0 To dados.Mensagens.Length - 1

                ' Labels count from zero through CStr(c), so three messages are labelled "Mensagem
                ' 0:", "Mensagem 1:" and "Mensagem 2:". Each value is the code and description
                ' joined by " - ".
                item = New ListViewItem(New String() {" Mensagem " & CStr(c) & ":"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.Mensagens(c).CodigoMensagem & " - " & dados.Mensagens(c).DescricaoMensagem)
                ListView1.Items.Add(item)

            Next

        End If

        If Not IsNothing(dados.RetornoMensagensInformacaoCPFNOME) Then

            ' A spacer row keeps this section apart from whatever the previous section added.
            item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ** Informações de CPF e Nome **"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            For c As Integer = 0 To dados.RetornoMensagensInformacaoCPFNOME.Length - 1

                ' Each CPF and name entry adds five rows and no separator, so consecutive entries
                ' follow one another directly.
                item = New ListViewItem(New String() {" Data Nascimento:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacaoCPFNOME(c).DataNascimento)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Nome da Mãe:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacaoCPFNOME(c).NomeMae)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Nome Receita:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacaoCPFNOME(c).NomePessoaReceita)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Nono Digito CPF:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                ' The expected ninth CPF digit is shown as received.
                item.SubItems.Add(dados.RetornoMensagensInformacaoCPFNOME(c).NonoDigitoCPFEsperado)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Titulo de Eleitor:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacaoCPFNOME(c).TituloEleitor)
                ListView1.Items.Add(item)

            Next

        End If

        If Not IsNothing(dados.RetornoMensagensInformacoesCEP) Then

            item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ** Informações de CEP **"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            ' Each CEP entry adds four rows and, as with the CPF section, no separator between
            ' entries.
            For c As Integer = 0 To dados.RetornoMensagensInformacoesCEP.Length - 1

                item = New ListViewItem(New String() {" Código CEP:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacoesCEP(c).CodigoCEP)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Cidade:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                ' City and UF are joined with a slash, as in the other city rows.
                item.SubItems.Add(dados.RetornoMensagensInformacoesCEP(c).Cidade & "/" & dados.RetornoMensagensInformacoesCEP(c).UF)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Endereço:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacoesCEP(c).Endereco)
                ListView1.Items.Add(item)

                item = New ListViewItem(New String() {" Complemento:"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensInformacoesCEP(c).Complemento)
                ListView1.Items.Add(item)

            Next

        End If

        If Not IsNothing(dados.RetornoMensagensMensagensDiversas) Then

            item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ** Mensagens Diversas **"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            For c As Integer = 0 To dados.RetornoMensagensMensagensDiversas.Length - 1

                ' Numbering also starts at zero here, and the label text is used as written.
                item = New ListViewItem(New String() {" Mensagen " & CStr(c) & ":"}, indexImage, color, color, tipofont)
                item.Group = ListViewGroup1
                item.SubItems.Add(dados.RetornoMensagensMensagensDiversas(c).TextoMensagem)
                ListView1.Items.Add(item)

            Next
        End If

    End Sub

    ''' <summary>
    ''' Takes an array of loss records; an array that is Nothing adds nothing. For each record, the
    ''' lost documents come first, each with four rows plus a blank row. Then come a blank row,
    ''' seven rows describing the record itself, a separator, and a final blank row.
    ''' </summary>
    Public Sub ConsultaPerdaDocumentos(ByVal dados() As LORMETO.SPC.WS.PerdaDocumento)

        ListViewGroup1.Header = ".: Consulta Perda Documentos - SPC Local"
        Dim color As System.Drawing.Color
        Dim tipofont As New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dim indexImage As Integer = -1
        Dim item As ListViewItem
        Dim documentos() As LORMETO.SPC.WS.DocumentoPerdido

        If IsNothing(dados) Then
            Exit Sub
        End If

        For c As Integer = 0 To dados.Length - 1

            ' The document list may be Nothing. In that case the record's own rows still appear,
            ' preceded only by the blank row below.
            documentos = dados(c).DocumentosPerdidos

            'Dados da Perda:
            If Not IsNothing(documentos) Then
                For a As Integer = 0 To documentos.Length - 1
                    item = New ListViewItem(New String() {" Documento:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    ' This follows the code-and-name rule used elsewhere: an empty or Nothing
                    ' document type name shows only the code. TipoDocumento must be set.
                    If documentos(a).TipoDocumento.Nome = "" Then
                        item.SubItems.Add(documentos(a).TipoDocumento.Codigo)
                    Else
                        item.SubItems.Add(documentos(a).TipoDocumento.Codigo & " - " & documentos(a).TipoDocumento.Nome)
                    End If
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" N° Documento:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(documentos(a).NumeroDocumento)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Data Comunicação Perda:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(documentos(a).DataComunicacaoPerda)
                    ListView1.Items.Add(item)

                    item = New ListViewItem(New String() {" Observação:"}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    item.SubItems.Add(documentos(a).Observacao)
                    ListView1.Items.Add(item)

                    ' A blank row after each document keeps consecutive documents visually apart.
                    item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
                    item.Group = ListViewGroup1
                    ListView1.Items.Add(item)
                Next
            End If

            item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Emprego:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).Emprego)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Endereço:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).Endereco)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Número:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).Numero)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" SPC:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The SPC field follows the same rule, so a blank name shows only its code. The SPC
            ' object must be set.
            If dados(c).SPC.Nome = "" Then
                item.SubItems.Add(dados(c).SPC.Codigo)
            Else
                item.SubItems.Add(dados(c).SPC.Codigo & " - " & dados(c).SPC.Nome)
            End If
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Telefone Comercial:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ' The DDD is wrapped in parentheses with a space before the number, so DDD "11" and
            ' number "1234" give "(11) 1234". With both parts empty, the cell still reads "() ".
            ' Both telephone objects must be set.
            item.SubItems.Add("(" & dados(c).TelefoneComercial.DDD & ") " & dados(c).TelefoneComercial.Numero)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Telefone Residencial:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add("(" & dados(c).TelefoneResidencial.DDD & ") " & dados(c).TelefoneResidencial.Numero)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" Observação:"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            item.SubItems.Add(dados(c).Observacao)
            ListView1.Items.Add(item)

            item = New ListViewItem(New String() {" ------------"}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

            ' A blank row after the separator means consecutive records are divided by a dashed
            ' row plus an empty one.
            item = New ListViewItem(New String() {""}, indexImage, color, color, tipofont)
            item.Group = ListViewGroup1
            ListView1.Items.Add(item)

        Next

    End Sub

    ''' <summary>
    ''' Stores OK as the form's dialog result before closing, so a caller that opened the form with
    ''' ShowDialog receives OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Stores Cancel as the dialog result before closing, so a ShowDialog caller can tell this path
    ''' apart from OK.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles the form's own KeyDown event. Escape closes the form without setting DialogResult
    ''' itself. The form receives key presses here only when it holds focus or its KeyPreview
    ''' property is on.
    ''' </summary>
    Private Sub FormConsulta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub


End Class
