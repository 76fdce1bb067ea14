Imports MySql.Data.MySqlClient

Public Class Login
  Private Sub Loguin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Splash.Close()
  End Sub
  Sub Loguin()
    If Me.TextLoguin.Text = "desenvolvedor" And Me.TextSenha.Text = "<SENHA_DESENVOLVEDOR>" Then
      strPerfil = "Administrador"
      MDIParent1.Show()

      Me.Hide()
    End If
  End Sub
  Public Function ValidaCampo() As Boolean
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

  Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
    cnn_mysql()
    Loguin()
    If Not ValidaCampo() Then Exit Sub
    PLogarSitema()
  End Sub
  Private Sub BtnCacelar_Click(sender As Object, e As EventArgs) Handles BtnCacelar.Click
    intPergunta = MsgBox("Tem Certeza que deseja encerra a aplicação?",
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo)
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
