''' <summary>
''' Checks Login against an emptied database holding one Fabrica user, whose stored password is
''' FHashSenha of "123". The built-in developer login and a wrong password both keep Login shown and
''' the main window hidden, and the wrong password also shows its message. The right password hides
''' Login and shows MDIParent1 with only the Fabrica entries: unloading and ticket search are
''' available, weighing and registration are not. The cargo and name labels are filled in. The main
''' window is then hidden and its default instance set to Nothing, so other tests start with a new
''' one.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub SenhaErradaFicaNoLoginECertaAbreOMenuDoCargo()
        BancoLimpo()
        Consulta("INSERT INTO cd_loguin (Usuario, Senha, Perfil, Nome, Sobrenome) VALUES ('fab1', '" & FHashSenha("123") & "', 'Fabrica', 'Ana', 'Lima')")
        NaTela(Sub()
                   Dim login As Login = Programa.Forms.Login
                   login.Show()
                   ' The developer's login built into the program opens nothing unless the .config sets it.
                   login.TextLoguin.Text = "desenvolvedor"
                   login.TextSenha.Text = "<SENHA_DESENVOLVEDOR>"
                   login.BtnOk.PerformClick()
                   Assert.False(Programa.Forms.MDIParent1.Visible)
                   Assert.True(login.Visible)

                   login.TextLoguin.Text = "fab1"
                   login.TextSenha.Text = "errada"
                   login.BtnOk.PerformClick()
                   Assert.Contains("Usuário ou senha incorretos!", Mensagens)
                   Assert.True(login.Visible)

                   login.TextSenha.Text = "123"
                   login.BtnOk.PerformClick()
                   Dim principal As MDIParent1 = Programa.Forms.MDIParent1
                   Assert.True(principal.Visible)
                   Assert.False(login.Visible)
                   Assert.True(principal.cmdDescarga.Available)
                   Assert.True(principal.PesquisarTiketToolStripMenuItem.Available)
                   Assert.False(principal.cmdPesagem.Available)
                   Assert.False(principal.btnCadastro.Available)
                   Assert.Equal("Cargo: Fabrica", principal.infoCargo.Text)
                   Assert.Equal("Nome: Ana", principal.infoNome.Text)
                   principal.Hide()
                   Programa.Forms.MDIParent1 = Nothing
               End Sub)
    End Sub
End Class
