Public Class UsuarioTests
    <Fact>
    Public Sub SalvaEditaListaEExcluiUsuarioMasNaoOAdmin()
        BancoLimpo()
        NaTela(Sub()
                   Dim cadastro As CadUsuario = Programa.Forms.CadUsuario
                   cadastro.Show()
                   cadastro.BtnNovo.PerformClick()
                   cadastro.TextLoguin.Text = "usr1"
                   cadastro.TextSenha.Text = "1"
                   cadastro.CbxTipoUsuario.Text = "Operador"
                   cadastro.BtnSalvaEditar.PerformClick()
                   Assert.Equal({"Novo usuário inserido com sucesso"}, Mensagens)
                   Dim codigo As Integer = Consulta("SELECT Codigo FROM cd_loguin WHERE Usuario='usr1' AND Perfil='Operador'").Rows(0)(0)

                   Dim lista As ListaUsuario = Programa.Forms.ListaUsuario
                   lista.Show()
                   lista.DgvUsuarios.CurrentCell = lista.DgvUsuarios.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = codigo).Cells(1)
                   lista.BtnVilUsuarios.PerformClick()
                   Assert.Equal(codigo, IntCodigoUsuario)

                   cadastro.TextCodigo.Text = IntCodigoUsuario
                   Assert.Equal("usr1", cadastro.TextLoguin.Text)
                   cadastro.TextSenha.Text = "2"
                   cadastro.BtnSalvaEditar.PerformClick()
                   Assert.Equal(1, Consulta("SELECT * FROM cd_loguin WHERE Usuario='usr1' AND Senha='2'").Rows.Count)

                   cadastro.TextCodigo.Text = codigo
                   cadastro.BtnExcluir.PerformClick()
                   Assert.Equal(0, Consulta("SELECT * FROM cd_loguin WHERE Usuario='usr1'").Rows.Count)

                   cadastro.TextCodigo.Text = Consulta("SELECT Codigo FROM cd_loguin WHERE Usuario='Admin'").Rows(0)(0)
                   cadastro.BtnExcluir.PerformClick()
                   Assert.Contains("O Usuário Adidministrador não pode ser excluido", Mensagens)
                   Assert.Equal(1, Consulta("SELECT * FROM cd_loguin WHERE Usuario='Admin'").Rows.Count)
                   cadastro.Close()
               End Sub)
    End Sub
End Class
