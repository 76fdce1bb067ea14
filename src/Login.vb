Imports MySql.Data.MySqlClient

Public Class Login
  Private Sub Loguin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Splash.Close()
  End Sub
  Sub Loguin()
    ' The developer shortcut works only when the SenhaDesenvolvedor setting is non-empty, so an
    ' empty setting with an empty password field never opens the main window this way.
    If Me.TextLoguin.Text = "desenvolvedor" And My.Settings.SenhaDesenvolvedor <> "" And Me.TextSenha.Text = My.Settings.SenhaDesenvolvedor Then
      strPerfil = "Administrador"
      MDIParent1.Show()

      Me.Hide()
    End If
  End Sub
  Public Function ValidaCampo() As Boolean
    ' Fields are checked only when conn_db is 0; otherwise the function ends without a Return,
    ' yields False (the Boolean default), and BtnOk_Click stops before the database lookup.
    If conn_db = 0 Then
      If Me.TextLoguin.Text = "" Then
        MsgBox("Preencha o campo login!", MsgBoxStyle.Exclamation, Nothing)
        Return False
      ElseIf Me.TextSenha.Text = "" Then
        MsgBox("Preencha o campo Senha!", MsgBoxStyle.Exclamation, Nothing)
        Return False
      Else
        Return True
      End If
    Else

    End If
  End Function

  ''' <summary>
  ''' Looks the login up in cd_loguin and checks the password (FSenhaConfere). On a match the user's
  ''' data and the menu of the role go to the main window, which takes Login's place; otherwise
  ''' Login stays.
  ''' </summary>
  Sub PLogarSitema()
    Dim usuario As New DataTable
    Try
      Dim comand As New MySqlCommand("SELECT * FROM cd_loguin WHERE Usuario=@Usuario", db_con)
      comand.Parameters.AddWithValue("@Usuario", Me.TextLoguin.Text)
      Dim adaptador As New MySqlDataAdapter(comand)
      adaptador.Fill(usuario)
      ' Select() returns a separate array of rows, so rows whose password fails FSenhaConfere can
      ' be removed from the table while looping.
      For Each linha As DataRow In usuario.Select()
        If Not FSenhaConfere(Me.TextSenha.Text, linha("Senha")) Then usuario.Rows.Remove(linha)
      Next
    Catch ex As Exception
      MsgBox("Não foi possivel conectar-se ao banco de dados, por favor entre em contato com o suporte!")
      Exit Sub
    End Try
    If usuario.Rows.Count = 0 Then
      MsgBox("Usuário ou senha incorretos!", MsgBoxStyle.Exclamation)
      Exit Sub
    End If
    ' If several rows for the login pass the password check, only the first one supplies the role
    ' and name.
    cargoUsuario = usuario.Rows(0)("Perfil")
    nomeUsuario = usuario.Rows(0)("Nome")
    sobrenomeUsuario = usuario.Rows(0)("Sobrenome")
    ConfiguracaoCargo()
    TextoAjuda()
    ChamarInfor()
    MDIParent1.Show()
    Me.Hide()
  End Sub

  Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
    ' The order is: the developer shortcut first, then the empty-field check, then the database
    ' lookup.
    cnn_mysql()
    Loguin()
    If Not ValidaCampo() Then Exit Sub
    PLogarSitema()
  End Sub
  Private Sub BtnCacelar_Click(sender As Object, e As EventArgs) Handles BtnCacelar.Click
    intPergunta = MsgBox("Tem Certeza que deseja encerra a aplicação?",
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo)
    ' Only a Yes answer closes the form; any other answer leaves Login open.
    If intPergunta = MsgBoxResult.Yes Then
      Try
        Me.Close()
      Catch ex As Exception
        MsgBox(ex.InnerException)
      End Try
    Else
      Exit Sub
    End If
  End Sub
  Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

  End Sub

End Class
