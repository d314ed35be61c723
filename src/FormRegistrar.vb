Imports FirebirdSql.Data.FirebirdClient

''' <summary>
''' Stores the typed key as the only row of table serial. Nothing is compared here: the key is
''' checked by FormSPC_Shown at the next start.
''' </summary>
Public Class FormRegistrar

    Private Sub Registrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Registrar.Click
        Dim da As FbDataAdapter

        Try
            da = New FbDataAdapter("DELETE FROM serial", FormSPC.getConexao)
            da.SelectCommand.ExecuteNonQuery()

            da = New FbDataAdapter("INSERT INTO serial (chave) VALUES (@CHAVE)", FormSPC.getConexao)
            da.SelectCommand.Parameters.Clear()
            da.SelectCommand.Parameters.Add("@CHAVE", TB_Chave.Text)
            da.SelectCommand.ExecuteNonQuery()

            MessageBox.Show("Chave registrada. Ela será verificada na próxima vez que o programa for iniciado.", "Registrar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Erro ao registrar a chave: " & ex.Message, "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
