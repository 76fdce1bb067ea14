''' <summary>
''' Asks for the database when none is configured, saves it to My.Settings and to the connection
''' values that cnn_mysql uses.
''' </summary>
Public Class LocalizaBancoDados
    Private Sub LocalizaBancoDados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextHost.Text = My.Settings.Mysql_host
        TextUsuario.Text = My.Settings.Mysql_user
        TextSenha.Text = My.Settings.Mysql_pass
        TextBanco.Text = My.Settings.Mysql_db
    End Sub

    Private Sub BtnSalvar_Click(sender As Object, e As EventArgs) Handles BtnSalvar.Click
        My.Settings.Mysql_host = TextHost.Text
        My.Settings.Mysql_user = TextUsuario.Text
        My.Settings.Mysql_pass = TextSenha.Text
        My.Settings.Mysql_db = TextBanco.Text
        My.Settings.Save()
        dbhost = TextHost.Text
        user = TextUsuario.Text
        pass = TextSenha.Text
        dbname = TextBanco.Text
        Me.Close()
    End Sub
End Class
