<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSobre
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
        Me.LB_Titulo = New System.Windows.Forms.Label
        Me.LB_Versao = New System.Windows.Forms.Label
        Me.LB_Copyright = New System.Windows.Forms.Label
        Me.Fechar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LB_Titulo
        '
        Me.LB_Titulo.AutoSize = True
        Me.LB_Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Titulo.Location = New System.Drawing.Point(20, 20)
        Me.LB_Titulo.Name = "LB_Titulo"
        Me.LB_Titulo.Size = New System.Drawing.Size(0, 16)
        Me.LB_Titulo.TabIndex = 0
        '
        'LB_Versao
        '
        Me.LB_Versao.AutoSize = True
        Me.LB_Versao.Location = New System.Drawing.Point(20, 50)
        Me.LB_Versao.Name = "LB_Versao"
        Me.LB_Versao.Size = New System.Drawing.Size(0, 13)
        Me.LB_Versao.TabIndex = 1
        '
        'LB_Copyright
        '
        Me.LB_Copyright.AutoSize = True
        Me.LB_Copyright.Location = New System.Drawing.Point(20, 75)
        Me.LB_Copyright.Name = "LB_Copyright"
        Me.LB_Copyright.Size = New System.Drawing.Size(0, 13)
        Me.LB_Copyright.TabIndex = 2
        '
        'Fechar
        '
        Me.Fechar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Fechar.Location = New System.Drawing.Point(222, 110)
        Me.Fechar.Name = "Fechar"
        Me.Fechar.Size = New System.Drawing.Size(90, 29)
        Me.Fechar.TabIndex = 3
        Me.Fechar.Text = "OK"
        Me.Fechar.UseVisualStyleBackColor = True
        '
        'FormSobre
        '
        Me.AcceptButton = Me.Fechar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Fechar
        Me.ClientSize = New System.Drawing.Size(334, 155)
        Me.Controls.Add(Me.LB_Titulo)
        Me.Controls.Add(Me.LB_Versao)
        Me.Controls.Add(Me.LB_Copyright)
        Me.Controls.Add(Me.Fechar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSobre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sobre"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LB_Titulo As System.Windows.Forms.Label
    Friend WithEvents LB_Versao As System.Windows.Forms.Label
    Friend WithEvents LB_Copyright As System.Windows.Forms.Label
    Friend WithEvents Fechar As System.Windows.Forms.Button
End Class
