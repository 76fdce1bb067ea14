''' <summary>
''' Drives the user registration screen opened from the main window menu. It saves a new login and
''' shows that a save the database refuses reports an error and keeps the typed text. It then picks
''' users from the modal list to edit and delete them, and checks that the Admin row survives a
''' delete. EscolheNaLista arms a timer before opening the list, because the click only returns once
''' the modal list closes, and the timer's ticks act on the list meanwhile. A user must be chosen
''' from the list before the same save button reports update errors instead of insert errors, and
''' before delete has a user to remove.
''' </summary>
Public Class UsuarioTests
    ''' <summary>
    ''' Presses "Lista de Usuários" as the user does: while the modal list is up, picks the user's
    ''' row and presses "Visualizar Usuários"; then the windows must take input again.
    ''' </summary>
    Private Sub EscolheNaLista(principal As MDIParent1, cadastro As CadUsuario, usuario As String)
        ' Ticks every 100 ms until a visible ListaUsuario exists. The timer is stopped before
        ' acting, so a later tick cannot click a second time.
        Dim escolha As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler escolha.Tick, Sub()
                                     Dim lista = Application.OpenForms.OfType(Of ListaUsuario).FirstOrDefault(Function(f) f.Visible)
                                     If lista Is Nothing Then Exit Sub
                                     escolha.Stop()
                                     Dim linha = lista.DgvUsuarios.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells(1).Value = usuario)
                                     ' If the user is not listed, the list is closed so the modal
                                     ' click returns. The assertions below then fail instead of
                                     ' the test hanging.
                                     If linha Is Nothing Then lista.Close() : Exit Sub
                                     lista.DgvUsuarios.CurrentCell = linha.Cells(1)
                                     lista.BtnVilUsuarios.PerformClick()
                                 End Sub
        ' The timer is started before the click because the click only returns after the list
        ' closes, and the timer's ticks act on the list meanwhile.
        escolha.Start()
        cadastro.BtnListaUsuario.PerformClick()
        escolha.Dispose()
        ' Both windows must take input again once the list is gone, and the chosen login must be
        ' loaded into TextLoguin.
        Assert.True(principal.Enabled AndAlso cadastro.Enabled)
        Assert.Equal(usuario, cadastro.TextLoguin.Text)
    End Sub

    <Fact>
    Public Sub SalvaEscolheNaListaEditaEExcluiUsuarioMasNaoOAdmin()
        BancoLimpo()
        NaTela(Sub()
                   Dim principal As MDIParent1 = Programa.Forms.MDIParent1
                   principal.Show()
                   ' ToolStripMenuItem18 opens CadUsuario from the main window; after that the
                   ' test reaches the form through Programa.Forms.
                   principal.ToolStripMenuItem18.PerformClick()
                   Dim cadastro As CadUsuario = Programa.Forms.CadUsuario
                   cadastro.TextLoguin.Text = "usr1"
                   cadastro.TextSenha.Text = "1"
                   cadastro.CbxTipoUsuario.Text = "Operador"
                   cadastro.BtnSalvaEditar.PerformClick()
                   Assert.Equal({"Novo usuário inserido com sucesso"}, Mensagens)

                   ' A save that the database refuses (a login longer than the column) is no success.
                   Mensagens.Clear()
                   cadastro.TextLoguin.Text = New String("x"c, 51)
                   cadastro.TextSenha.Text = "1"
                   cadastro.BtnSalvaEditar.PerformClick()
                   Assert.Single(Mensagens)
                   Assert.StartsWith("Ocorreu um erro ao temtar gravar o usuário", Mensagens(0))
                   ' The rejected login stays in the box, so the user can correct it without
                   ' typing it again.
                   Assert.Equal(New String("x"c, 51), cadastro.TextLoguin.Text)

                   ' Once usr1 is chosen, the same save button edits instead of inserting, so the
                   ' refused save now reports an update error.
                   EscolheNaLista(principal, cadastro, "usr1")
                   Mensagens.Clear()
                   cadastro.TextLoguin.Text = New String("x"c, 51)
                   cadastro.BtnSalvaEditar.PerformClick()
                   Assert.Single(Mensagens)
                   Assert.StartsWith("Ocorreu um erro ao temtar auterar o usuário", Mensagens(0))
                   cadastro.TextLoguin.Text = "usr1"
                   cadastro.TextSenha.Text = "2"
                   cadastro.BtnSalvaEditar.PerformClick()
                   ' The password is kept hashed, never as typed.
                   Dim senha As String = Consulta("SELECT Senha FROM cd_loguin WHERE Usuario='usr1' AND Perfil='Operador'").Rows(0)(0)
                   Assert.NotEqual("2", senha)
                   Assert.True(FSenhaConfere("2", senha))

                   cadastro.TextLoguin.Text = "usr2"
                   cadastro.TextSenha.Text = "3"
                   cadastro.BtnSalvaEditar.PerformClick()
                   EscolheNaLista(principal, cadastro, "usr2")
                   cadastro.BtnExcluir.PerformClick()
                   ' The chosen user is deleted, leaving no cd_loguin row with that login.
                   Assert.Equal(0, Consulta("SELECT * FROM cd_loguin WHERE Usuario='usr2'").Rows.Count)

                   EscolheNaLista(principal, cadastro, "Admin")
                   cadastro.BtnExcluir.PerformClick()
                   ' Admin can be picked from the list like any user, but deleting it is refused
                   ' with a message, and exactly one Admin row remains.
                   Assert.Contains("O Usuário Adidministrador não pode ser excluido", Mensagens)
                   Assert.Equal(1, Consulta("SELECT * FROM cd_loguin WHERE Usuario='Admin'").Rows.Count)
                   cadastro.Close()
                   principal.Hide()
                   ' Drops the default MDIParent1 instance, so the next access through
                   ' Programa.Forms creates a new one.
                   Programa.Forms.MDIParent1 = Nothing
               End Sub)
    End Sub
End Class
