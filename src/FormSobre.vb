''' <summary>
''' About box. Title, version and copyright come from the assembly attributes in AssemblyInfo.vb.
''' </summary>
Public Class FormSobre

    Private Sub FormSobre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LB_Titulo.Text = My.Application.Info.Title
        LB_Versao.Text = "Versão " & My.Application.Info.Version.ToString
        LB_Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
