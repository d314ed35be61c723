' Loads the settings record from the configure table into the form when it opens, and writes the
' edited values back when Configurar is clicked. It also shows a notice whenever the user and
' password fields match a fixed test login. The combo boxes hold zero-based indexes, while the
' table holds those numbers plus one, so loading subtracts one and saving adds one. The column
' order used when loading must match the order in which the controls are filled.
Imports FirebirdSql.Data.FirebirdClient

Public Class FormConfig

    ''' <summary>
    ''' Compares trimmed, upper-cased text, so surrounding spaces and letter case do not matter. Any
    ''' other pair clears both labels, so the notice disappears once either field changes. It runs
    ''' after loading and whenever either field loses focus.
    ''' </summary>
    Private Sub VerificaConsultaTeste()
        If (UCase(Trim(TB_Usuario.Text)) = "TESTE" And UCase(Trim(TB_Senha.Text)) = "SAVANA") Then
            LB_Msg.Text = "Dados de configuração para consulta de TESTE."
            LB_Msg2.Text = "Entre em contato com a LORMETO de sua região para se associar e realizar as consultas."
        Else
            LB_Msg.Text = ""
            LB_Msg2.Text = ""
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sql As String
        Dim da As FbDataAdapter
        Dim dr As FbDataReader = Nothing

        ' Only the first row returned is used, and its columns are read by position, zero to
        ' eleven, not by name.
        sql = "select * from configure"
        Try
            da = New FbDataAdapter(sql, FormSPC.getConexao)
            da.SelectCommand.Parameters.Clear()

            dr = da.SelectCommand.ExecuteReader

            If dr.Read Then
                TB_CodLORMETO.Text = dr.Item(0).ToString
                TB_CodAssociado.Text = dr.Item(1).ToString
                TB_CodFilial.Text = dr.Item(2).ToString
                TB_Usuario.Text = dr.Item(3).ToString
                TB_Senha.Text = dr.Item(4).ToString
                'OCORRENCIA
                CB_Ocorrencia.SelectedIndex = CDbl(dr.Item(5).ToString) - 1
                'OPERACAO
                CB_Operacao.SelectedIndex = CDbl(dr.Item(6).ToString) - 1
                'TIPO_DOCUMENTO
                CB_TipoDoc.SelectedIndex = CDbl(dr.Item(7).ToString) - 1
                'CONS_CREDITO_NACIONAL
                CB_ConsCreditoNac.SelectedIndex = CDbl(dr.Item(8).ToString) - 1
                'CONS_CHEQUE_NACIONAL
                CB_ConsChequeNac.SelectedIndex = CDbl(dr.Item(9).ToString) - 1
                'CONS_BANRISUL
                CB_ConsBanrisul.SelectedIndex = CDbl(dr.Item(10).ToString) - 1

                TB_UrlWebService.Text = dr.Item(11).ToString
                VerificaConsultaTeste()
            End If

        Catch ex As Exception
            ' Text boxes filled before the failing column keep their loaded values.
            MessageBox.Show("Erro ao fazer leitura dos dados: " & ex.Message, "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The reader is closed whether or not reading failed; it stays Nothing if creating the
            ' adapter or running the query failed first.
            If Not IsNothing(dr) Then dr.Close()
        End Try
    End Sub

    Private Sub Configurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Configurar.Click
        Dim sql As String
        Dim da As FbDataAdapter
        ' The statement has no WHERE clause, so it writes the same values into every row of
        ' configure.
        sql = "UPDATE configure " & _
                "set CODIGO_LORMETO = @CODIGO_LORMETO, " & _
                "CODIGO_ASSOCIADO = @CODIGO_ASSOCIADO, " & _
                "CODIGO_FILIAL = @CODIGO_FILIAL, " & _
                "USUARIO = @USUARIO, " & _
                "SENHA = @SENHA, " & _
                "OCORRENCIA = @OCORRENCIA, " & _
                "OPERACAO = @OPERACAO, " & _
                "TIPO_DOCUMENTO = @TIPO_DOCUMENTO, " & _
                "CONS_CREDITO_NACIONAL = @CONS_CREDITO_NACIONAL, " & _
                "CONS_CHEQUE_NACIONAL = @CONS_CHEQUE_NACIONAL, " & _
                "CONS_BANRISUL = @CONS_BANRISUL, URL_WEBSERVICE = @URL_WEBSERVICE"

        Try
            da = New FbDataAdapter(sql, FormSPC.getConexao)
            da.SelectCommand.Parameters.Clear()
            da.SelectCommand.Parameters.Add("@CODIGO_LORMETO", TB_CodLORMETO.Text)
            da.SelectCommand.Parameters.Add("@CODIGO_ASSOCIADO", TB_CodAssociado.Text)
            da.SelectCommand.Parameters.Add("@CODIGO_FILIAL", TB_CodFilial.Text)
            da.SelectCommand.Parameters.Add("@USUARIO", TB_Usuario.Text)
            da.SelectCommand.Parameters.Add("@SENHA", TB_Senha.Text)
            ' The index plus one is stored: item 2 saves 3, and no selection (-1) saves 0, which
            ' loads back as no selection.
            da.SelectCommand.Parameters.Add("@OCORRENCIA", CB_Ocorrencia.SelectedIndex + 1)
            da.SelectCommand.Parameters.Add("@OPERACAO", CB_Operacao.SelectedIndex + 1)
            da.SelectCommand.Parameters.Add("@TIPO_DOCUMENTO", CB_TipoDoc.SelectedIndex + 1)
            da.SelectCommand.Parameters.Add("@CONS_CREDITO_NACIONAL", CB_ConsCreditoNac.SelectedIndex + 1)
            da.SelectCommand.Parameters.Add("@CONS_CHEQUE_NACIONAL", CB_ConsChequeNac.SelectedIndex + 1)
            da.SelectCommand.Parameters.Add("@CONS_BANRISUL", CB_ConsBanrisul.SelectedIndex + 1)
            da.SelectCommand.Parameters.Add("@URL_WEBSERVICE", TB_UrlWebService.Text)
            ' The update runs directly through the adapter's select command; no fill takes place.
            da.SelectCommand.ExecuteNonQuery()
            ' Reached only when the update succeeds, since an exception skips straight to the
            ' message.
            FormSPC.VerificaTipoDocumento()
        Catch ex As Exception
            MessageBox.Show("Erro ao fazer atualização: " & ex.Message, "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try

        ' The form closes after both success and failure, so a failed save is reported and the
        ' edits are then lost.
        Me.Close()
    End Sub

    Private Sub TB_Usuario_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Usuario.LostFocus
        VerificaConsultaTeste()
    End Sub

    Private Sub TB_Senha_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Senha.LostFocus
        VerificaConsultaTeste()
    End Sub
End Class
