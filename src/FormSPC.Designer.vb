<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSPC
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
        Me.ListViewGroup1 = New System.Windows.Forms.ListViewGroup(".: Dados Gerais", System.Windows.Forms.HorizontalAlignment.Left)
        Me.ListViewGroup2 = New System.Windows.Forms.ListViewGroup(".: Consulta SPC", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSPC))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TL_Carregando = New System.Windows.Forms.Label
        Me.BT_Consulta = New System.Windows.Forms.Button
        Me.LB_TipoDoc = New System.Windows.Forms.Label
        Me.TB_Cpf = New System.Windows.Forms.MaskedTextBox
        Me.TB_QtdeCheque = New System.Windows.Forms.TextBox
        Me.TB_NCheque = New System.Windows.Forms.TextBox
        Me.TB_CCorrente = New System.Windows.Forms.TextBox
        Me.TB_Agencia = New System.Windows.Forms.TextBox
        Me.TB_Banco = New System.Windows.Forms.TextBox
        Me.TB_Telefone = New System.Windows.Forms.TextBox
        Me.TB_DDD = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.RegistroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SobreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(865, 570)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(28, 53)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(468, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TL_Carregando)
        Me.Panel2.Controls.Add(Me.BT_Consulta)
        Me.Panel2.Controls.Add(Me.LB_TipoDoc)
        Me.Panel2.Controls.Add(Me.TB_Cpf)
        Me.Panel2.Controls.Add(Me.TB_QtdeCheque)
        Me.Panel2.Controls.Add(Me.TB_NCheque)
        Me.Panel2.Controls.Add(Me.TB_CCorrente)
        Me.Panel2.Controls.Add(Me.TB_Agencia)
        Me.Panel2.Controls.Add(Me.TB_Banco)
        Me.Panel2.Controls.Add(Me.TB_Telefone)
        Me.Panel2.Controls.Add(Me.TB_DDD)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(13, 161)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(221, 363)
        Me.Panel2.TabIndex = 7
        '
        'TL_Carregando
        '
        Me.TL_Carregando.AutoSize = True
        Me.TL_Carregando.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TL_Carregando.Location = New System.Drawing.Point(77, 327)
        Me.TL_Carregando.Name = "TL_Carregando"
        Me.TL_Carregando.Size = New System.Drawing.Size(0, 16)
        Me.TL_Carregando.TabIndex = 20
        '
        'BT_Consulta
        '
        Me.BT_Consulta.FlatAppearance.BorderSize = 0
        Me.BT_Consulta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BT_Consulta.Image = CType(resources.GetObject("BT_Consulta.Image"), System.Drawing.Image)
        Me.BT_Consulta.Location = New System.Drawing.Point(171, 271)
        Me.BT_Consulta.Name = "BT_Consulta"
        Me.BT_Consulta.Size = New System.Drawing.Size(33, 36)
        Me.BT_Consulta.TabIndex = 8
        Me.BT_Consulta.UseVisualStyleBackColor = True
        '
        'LB_TipoDoc
        '
        Me.LB_TipoDoc.AutoSize = True
        Me.LB_TipoDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_TipoDoc.Location = New System.Drawing.Point(11, 28)
        Me.LB_TipoDoc.Name = "LB_TipoDoc"
        Me.LB_TipoDoc.Size = New System.Drawing.Size(34, 13)
        Me.LB_TipoDoc.TabIndex = 19
        Me.LB_TipoDoc.Text = "CPF:"
        '
        'TB_Cpf
        '
        Me.TB_Cpf.Location = New System.Drawing.Point(14, 44)
        Me.TB_Cpf.Mask = "000,000,000-00"
        Me.TB_Cpf.Name = "TB_Cpf"
        Me.TB_Cpf.Size = New System.Drawing.Size(191, 20)
        Me.TB_Cpf.TabIndex = 0
        '
        'TB_QtdeCheque
        '
        Me.TB_QtdeCheque.Location = New System.Drawing.Point(80, 245)
        Me.TB_QtdeCheque.Name = "TB_QtdeCheque"
        Me.TB_QtdeCheque.Size = New System.Drawing.Size(125, 20)
        Me.TB_QtdeCheque.TabIndex = 7
        '
        'TB_NCheque
        '
        Me.TB_NCheque.Location = New System.Drawing.Point(80, 219)
        Me.TB_NCheque.Name = "TB_NCheque"
        Me.TB_NCheque.Size = New System.Drawing.Size(125, 20)
        Me.TB_NCheque.TabIndex = 6
        '
        'TB_CCorrente
        '
        Me.TB_CCorrente.Location = New System.Drawing.Point(80, 193)
        Me.TB_CCorrente.Name = "TB_CCorrente"
        Me.TB_CCorrente.Size = New System.Drawing.Size(125, 20)
        Me.TB_CCorrente.TabIndex = 5
        '
        'TB_Agencia
        '
        Me.TB_Agencia.Location = New System.Drawing.Point(79, 167)
        Me.TB_Agencia.Name = "TB_Agencia"
        Me.TB_Agencia.Size = New System.Drawing.Size(125, 20)
        Me.TB_Agencia.TabIndex = 4
        '
        'TB_Banco
        '
        Me.TB_Banco.Location = New System.Drawing.Point(79, 141)
        Me.TB_Banco.Name = "TB_Banco"
        Me.TB_Banco.Size = New System.Drawing.Size(125, 20)
        Me.TB_Banco.TabIndex = 3
        '
        'TB_Telefone
        '
        Me.TB_Telefone.Location = New System.Drawing.Point(79, 115)
        Me.TB_Telefone.Name = "TB_Telefone"
        Me.TB_Telefone.Size = New System.Drawing.Size(125, 20)
        Me.TB_Telefone.TabIndex = 2
        '
        'TB_DDD
        '
        Me.TB_DDD.Location = New System.Drawing.Point(79, 89)
        Me.TB_DDD.Name = "TB_DDD"
        Me.TB_DDD.Size = New System.Drawing.Size(125, 20)
        Me.TB_DDD.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Qtde Cheque:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 196)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "C. Corrente:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "N° Cheque:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Banco:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Agência:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Telefone:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "DDD:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(640, 530)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(115, 30)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Configurar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(761, 530)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 30)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Fechar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        ListViewGroup1.Header = ".: Dados Gerais"
        ListViewGroup1.Name = "ListViewGroup1"
        ListViewGroup2.Header = ".: Consulta SPC"
        ListViewGroup2.Name = "ListViewGroup2"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup2})
        ListViewItem1.Group = ListViewGroup1
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView1.Location = New System.Drawing.Point(240, 161)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(610, 363)
        Me.ListView1.TabIndex = 9
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 165
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.Width = 39
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 397
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(837, 141)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistroToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(889, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'RegistroToolStripMenuItem
        '
        Me.RegistroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrarToolStripMenuItem, Me.SobreToolStripMenuItem})
        Me.RegistroToolStripMenuItem.Name = "RegistroToolStripMenuItem"
        Me.RegistroToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.RegistroToolStripMenuItem.Text = "Ajuda"
        '
        'RegistrarToolStripMenuItem
        '
        Me.RegistrarToolStripMenuItem.Name = "RegistrarToolStripMenuItem"
        Me.RegistrarToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.RegistrarToolStripMenuItem.Text = "Registrar"
        '
        'SobreToolStripMenuItem
        '
        Me.SobreToolStripMenuItem.Name = "SobreToolStripMenuItem"
        Me.SobreToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SobreToolStripMenuItem.Text = "Sobre"
        '
        'FormSPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 607)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormSPC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta SPC - Serviço de Proteção ao Crédito"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TB_Cpf As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TB_QtdeCheque As System.Windows.Forms.TextBox
    Friend WithEvents TB_NCheque As System.Windows.Forms.TextBox
    Friend WithEvents TB_CCorrente As System.Windows.Forms.TextBox
    Friend WithEvents TB_Agencia As System.Windows.Forms.TextBox
    Friend WithEvents TB_Banco As System.Windows.Forms.TextBox
    Friend WithEvents TB_Telefone As System.Windows.Forms.TextBox
    Friend WithEvents TB_DDD As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_TipoDoc As System.Windows.Forms.Label
    Friend WithEvents BT_Consulta As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListViewGroup1 As System.Windows.Forms.ListViewGroup
    Friend WithEvents ListViewGroup2 As System.Windows.Forms.ListViewGroup
    Friend WithEvents TL_Carregando As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RegistroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
