<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LB_Msg = New System.Windows.Forms.Label
        Me.TB_UrlWebService = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Configurar = New System.Windows.Forms.Button
        Me.Fechar = New System.Windows.Forms.Button
        Me.CB_ConsCreditoNac = New System.Windows.Forms.ComboBox
        Me.CB_TipoDoc = New System.Windows.Forms.ComboBox
        Me.CB_Operacao = New System.Windows.Forms.ComboBox
        Me.CB_ConsBanrisul = New System.Windows.Forms.ComboBox
        Me.CB_Ocorrencia = New System.Windows.Forms.ComboBox
        Me.CB_ConsChequeNac = New System.Windows.Forms.ComboBox
        Me.TB_Senha = New System.Windows.Forms.TextBox
        Me.TB_CodFilial = New System.Windows.Forms.TextBox
        Me.TB_Usuario = New System.Windows.Forms.TextBox
        Me.TB_CodAssociado = New System.Windows.Forms.TextBox
        Me.TB_CodLORMETO = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LB_Msg2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LB_Msg2)
        Me.Panel1.Controls.Add(Me.LB_Msg)
        Me.Panel1.Controls.Add(Me.TB_UrlWebService)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Configurar)
        Me.Panel1.Controls.Add(Me.Fechar)
        Me.Panel1.Controls.Add(Me.CB_ConsCreditoNac)
        Me.Panel1.Controls.Add(Me.CB_TipoDoc)
        Me.Panel1.Controls.Add(Me.CB_Operacao)
        Me.Panel1.Controls.Add(Me.CB_ConsBanrisul)
        Me.Panel1.Controls.Add(Me.CB_Ocorrencia)
        Me.Panel1.Controls.Add(Me.CB_ConsChequeNac)
        Me.Panel1.Controls.Add(Me.TB_Senha)
        Me.Panel1.Controls.Add(Me.TB_CodFilial)
        Me.Panel1.Controls.Add(Me.TB_Usuario)
        Me.Panel1.Controls.Add(Me.TB_CodAssociado)
        Me.Panel1.Controls.Add(Me.TB_CodLORMETO)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 430)
        Me.Panel1.TabIndex = 1
        '
        'LB_Msg
        '
        Me.LB_Msg.AutoSize = True
        Me.LB_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Msg.Location = New System.Drawing.Point(16, 393)
        Me.LB_Msg.Name = "LB_Msg"
        Me.LB_Msg.Size = New System.Drawing.Size(0, 13)
        Me.LB_Msg.TabIndex = 15
        '
        'TB_UrlWebService
        '
        Me.TB_UrlWebService.Location = New System.Drawing.Point(183, 316)
        Me.TB_UrlWebService.Name = "TB_UrlWebService"
        Me.TB_UrlWebService.Size = New System.Drawing.Size(179, 20)
        Me.TB_UrlWebService.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(78, 319)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Url Web Service:"
        '
        'Configurar
        '
        Me.Configurar.Location = New System.Drawing.Point(143, 358)
        Me.Configurar.Name = "Configurar"
        Me.Configurar.Size = New System.Drawing.Size(123, 29)
        Me.Configurar.TabIndex = 13
        Me.Configurar.Text = "Confirmar"
        Me.Configurar.UseVisualStyleBackColor = True
        '
        'Fechar
        '
        Me.Fechar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Fechar.Location = New System.Drawing.Point(272, 358)
        Me.Fechar.Name = "Fechar"
        Me.Fechar.Size = New System.Drawing.Size(90, 29)
        Me.Fechar.TabIndex = 14
        Me.Fechar.Text = "Fechar"
        Me.Fechar.UseVisualStyleBackColor = True
        '
        'CB_ConsCreditoNac
        '
        Me.CB_ConsCreditoNac.FormattingEnabled = True
        Me.CB_ConsCreditoNac.Items.AddRange(New Object() {"Sim", "Não"})
        Me.CB_ConsCreditoNac.Location = New System.Drawing.Point(184, 235)
        Me.CB_ConsCreditoNac.Name = "CB_ConsCreditoNac"
        Me.CB_ConsCreditoNac.Size = New System.Drawing.Size(178, 21)
        Me.CB_ConsCreditoNac.TabIndex = 9
        Me.CB_ConsCreditoNac.Text = "Selecionar"
        '
        'CB_TipoDoc
        '
        Me.CB_TipoDoc.FormattingEnabled = True
        Me.CB_TipoDoc.Items.AddRange(New Object() {"1 - CPF", "2 - CNPJ"})
        Me.CB_TipoDoc.Location = New System.Drawing.Point(184, 208)
        Me.CB_TipoDoc.Name = "CB_TipoDoc"
        Me.CB_TipoDoc.Size = New System.Drawing.Size(178, 21)
        Me.CB_TipoDoc.TabIndex = 8
        Me.CB_TipoDoc.Text = "Selecionar"
        '
        'CB_Operacao
        '
        Me.CB_Operacao.FormattingEnabled = True
        Me.CB_Operacao.Items.AddRange(New Object() {"1 - Normal", "2 - Completa"})
        Me.CB_Operacao.Location = New System.Drawing.Point(184, 181)
        Me.CB_Operacao.Name = "CB_Operacao"
        Me.CB_Operacao.Size = New System.Drawing.Size(178, 21)
        Me.CB_Operacao.TabIndex = 7
        Me.CB_Operacao.Text = "Selecionar"
        '
        'CB_ConsBanrisul
        '
        Me.CB_ConsBanrisul.FormattingEnabled = True
        Me.CB_ConsBanrisul.Items.AddRange(New Object() {"Sim", "Não"})
        Me.CB_ConsBanrisul.Location = New System.Drawing.Point(184, 289)
        Me.CB_ConsBanrisul.Name = "CB_ConsBanrisul"
        Me.CB_ConsBanrisul.Size = New System.Drawing.Size(178, 21)
        Me.CB_ConsBanrisul.TabIndex = 11
        Me.CB_ConsBanrisul.Text = "Selecionar"
        '
        'CB_Ocorrencia
        '
        Me.CB_Ocorrencia.FormattingEnabled = True
        Me.CB_Ocorrencia.Items.AddRange(New Object() {"01 - Crédito", "02 - Cheque", "03 - Crédito/Cheque", "04 - Cadastro e Telefone", "05 - Júridica Nacional", "06 - Crédito/Cheque/P", "07 - Jurídica Regional", "08 - Crediscore", "09 - Cheque Fácil"})
        Me.CB_Ocorrencia.Location = New System.Drawing.Point(184, 154)
        Me.CB_Ocorrencia.Name = "CB_Ocorrencia"
        Me.CB_Ocorrencia.Size = New System.Drawing.Size(178, 21)
        Me.CB_Ocorrencia.TabIndex = 6
        Me.CB_Ocorrencia.Text = "Selecionar"
        '
        'CB_ConsChequeNac
        '
        Me.CB_ConsChequeNac.FormattingEnabled = True
        Me.CB_ConsChequeNac.Items.AddRange(New Object() {"Sim", "Não"})
        Me.CB_ConsChequeNac.Location = New System.Drawing.Point(184, 262)
        Me.CB_ConsChequeNac.Name = "CB_ConsChequeNac"
        Me.CB_ConsChequeNac.Size = New System.Drawing.Size(178, 21)
        Me.CB_ConsChequeNac.TabIndex = 10
        Me.CB_ConsChequeNac.Text = "Selecionar"
        '
        'TB_Senha
        '
        Me.TB_Senha.Location = New System.Drawing.Point(185, 128)
        Me.TB_Senha.Name = "TB_Senha"
        Me.TB_Senha.Size = New System.Drawing.Size(179, 20)
        Me.TB_Senha.TabIndex = 5
        '
        'TB_CodFilial
        '
        Me.TB_CodFilial.Location = New System.Drawing.Point(184, 76)
        Me.TB_CodFilial.Name = "TB_CodFilial"
        Me.TB_CodFilial.Size = New System.Drawing.Size(179, 20)
        Me.TB_CodFilial.TabIndex = 3
        '
        'TB_Usuario
        '
        Me.TB_Usuario.Location = New System.Drawing.Point(185, 102)
        Me.TB_Usuario.Name = "TB_Usuario"
        Me.TB_Usuario.Size = New System.Drawing.Size(179, 20)
        Me.TB_Usuario.TabIndex = 4
        '
        'TB_CodAssociado
        '
        Me.TB_CodAssociado.Location = New System.Drawing.Point(184, 50)
        Me.TB_CodAssociado.Name = "TB_CodAssociado"
        Me.TB_CodAssociado.Size = New System.Drawing.Size(179, 20)
        Me.TB_CodAssociado.TabIndex = 2
        '
        'TB_CodLORMETO
        '
        Me.TB_CodLORMETO.Location = New System.Drawing.Point(184, 24)
        Me.TB_CodLORMETO.Name = "TB_CodLORMETO"
        Me.TB_CodLORMETO.Size = New System.Drawing.Size(179, 20)
        Me.TB_CodLORMETO.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(125, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Senha:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(34, 238)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(132, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Consulta Crédito Nacional:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(104, 157)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Ocorrência:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(107, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Operação:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(75, 292)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Consulta Banrisul:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(30, 265)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Consulta Cheque Nacional:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(75, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Tipo Documento:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(118, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Usuário:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Código Filial:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Código Associado:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(97, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Código LORMETO:"
        '
        'LB_Msg2
        '
        Me.LB_Msg2.AutoSize = True
        Me.LB_Msg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Msg2.Location = New System.Drawing.Point(16, 409)
        Me.LB_Msg2.Name = "LB_Msg2"
        Me.LB_Msg2.Size = New System.Drawing.Size(0, 13)
        Me.LB_Msg2.TabIndex = 16
        '
        'FormConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 453)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configurar"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TB_UrlWebService As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Configurar As System.Windows.Forms.Button
    Friend WithEvents Fechar As System.Windows.Forms.Button
    Friend WithEvents CB_ConsCreditoNac As System.Windows.Forms.ComboBox
    Friend WithEvents CB_TipoDoc As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Operacao As System.Windows.Forms.ComboBox
    Friend WithEvents CB_ConsBanrisul As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Ocorrencia As System.Windows.Forms.ComboBox
    Friend WithEvents CB_ConsChequeNac As System.Windows.Forms.ComboBox
    Friend WithEvents TB_Senha As System.Windows.Forms.TextBox
    Friend WithEvents TB_CodFilial As System.Windows.Forms.TextBox
    Friend WithEvents TB_Usuario As System.Windows.Forms.TextBox
    Friend WithEvents TB_CodAssociado As System.Windows.Forms.TextBox
    Friend WithEvents TB_CodLORMETO As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_Msg As System.Windows.Forms.Label
    Friend WithEvents LB_Msg2 As System.Windows.Forms.Label

End Class
