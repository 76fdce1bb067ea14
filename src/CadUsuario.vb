Imports MySql.Data.MySqlClient
Public Class CadUsuario
    ' The password of the user loaded last, as cd_loguin keeps it (see FHashSenha).
    Private SenhaGuardada As String
    ''' <summary>
    ''' Loading the form puts it straight into new-user mode, with empty fields and the first
    ''' profile selected.
    ''' </summary>
    Private Sub CadUsuario_Load(sender As Object, e As EventArgs) Handles Me.Load
        PLimpaCampos()
    End Sub
    ''' <summary>
    ''' The text "Novo" in TextCodigo marks that no record is loaded. BtnSalvaEditar_Click reads it
    ''' to choose insert over update, BtnExcluir_Click refuses to delete with it, and
    ''' TextCodigo_TextChanged skips the database read for it.
    ''' </summary>
    Private Sub PLimpaCampos()
        TextCodigo.Text = "Novo"
        TextLoguin.Text = ""
        TextSenha.Text = ""
        CbxTipoUsuario.SelectedIndex = 0
        TextLoguin.Focus()

    End Sub
    ''' <summary>
    ''' Checks the login first and then the password, stopping at the first empty field and moving
    ''' focus there. Only an empty string fails, so a value of spaces passes.
    ''' </summary>
    Private Function FValidaCampos() As Boolean
        If TextLoguin.Text = "" Then
            MsgBox("Peencha o Campo Loguin", MsgBoxStyle.Information)
            TextLoguin.Focus()
            Return False
        End If
        If TextSenha.Text = "" Then
            MsgBox("Peencha o Campo Senha", MsgBoxStyle.Information)
            TextSenha.Focus()
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Returns True only when the DELETE runs without an exception. On an error the message is
    ''' shown and the function ends without a Return, so it yields False and the caller leaves the
    ''' fields as they are.
    ''' </summary>
    Private Function PExcluir() As Boolean
        Using Con As New MySql.Data.MySqlClient.MySqlConnection(db_con.ConnectionString)
            Try
                Con.Open()
                Dim query As String = "DELETE FROM cd_loguin WHERE Codigo=@Codigo"
                Dim comand As New MySqlCommand(query, Con)
                comand.Parameters.Add(New MySqlParameter("@Codigo", TextCodigo.Text))
                comand.ExecuteNonQuery()
                Return True
            Catch ex As Exception
                MsgBox("Ocorreu um erro ao temtar Excluir o usuário.:" & ex.Message, MsgBoxStyle.Information)
            Finally
                Con.Close()
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Inserts a new row, storing the output of FHashSenha for the typed password. The three
    ''' parameters are added in the same order as the columns and placeholders in the query.
    ''' </summary>
    Private Function PSalva() As Boolean
        Using Con As New MySql.Data.MySqlClient.MySqlConnection(db_con.ConnectionString)
            Try
                Con.Open()
                Dim query As String = "INSERT INTO cd_loguin (Usuario,Senha,Perfil) VALUES (?,?,?)"
                Dim comand As MySqlCommand
                comand = New MySqlCommand(query, Con)
                comand.Parameters.Add(New MySqlParameter("@Usuario", TextLoguin.Text))
                comand.Parameters.Add(New MySqlParameter("@Senha", FHashSenha(TextSenha.Text)))
                comand.Parameters.Add(New MySqlParameter("@Perfil", CbxTipoUsuario.Text))
                comand.ExecuteNonQuery()
                Return True
            Catch ex As Exception
                MsgBox("Ocorreu um erro ao temtar gravar o usuário.:" & ex.Message, MsgBoxStyle.Information)
            Finally
                Con.Close()
            End Try
        End Using
    End Function

    Private Function PEdita() As Boolean

        Using Con As New MySql.Data.MySqlClient.MySqlConnection(db_con.ConnectionString)
            Try
                Con.Open()
                ' The row changed is the one whose code is currently shown in TextCodigo, which
                ' PLerdados loaded.
                Dim query As String = "UPDATE cd_loguin SET Usuario=?,Senha=?,Perfil=? WHERE Codigo=" & TextCodigo.Text
                Dim comand As MySqlCommand
                comand = New MySqlCommand(query, Con)
                comand.Parameters.Add(New MySqlParameter("@Usuario", TextLoguin.Text))
                ' If the password box still holds exactly the stored value that PLerdados put
                ' there, that value is written back unchanged so it is not hashed a second time.
                ' Any other text is hashed as a new password. For example, a stored value X left
                ' untouched saves X, while typing "abc" saves FHashSenha("abc").
                comand.Parameters.Add(New MySqlParameter("@Senha", If(TextSenha.Text = SenhaGuardada, SenhaGuardada, FHashSenha(TextSenha.Text))))
                comand.Parameters.Add(New MySqlParameter("@Perfil", CbxTipoUsuario.Text))
                comand.ExecuteNonQuery()
                Return True
            Catch ex As Exception
                MsgBox("Ocorreu um erro ao temtar auterar o usuário.:" & ex.Message, MsgBoxStyle.Information)
            Finally
                Con.Close()
            End Try
        End Using
    End Function

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PLimpaCampos()
    End Sub

    ''' <summary>
    ''' The fields are cleared only after a successful save or update. On a failure they stay filled
    ''' so the user can retry.
    ''' </summary>
    Private Sub BtnSalvaEditar_Click(sender As Object, e As EventArgs) Handles BtnSalvaEditar.Click
        If FValidaCampos() = False Then
            Exit Sub
        End If

        If TextCodigo.Text = "Novo" Then
                If Not PSalva() Then Exit Sub
                PLimpaCampos()
                MsgBox("Novo usuário inserido com sucesso", MsgBoxStyle.Information)
            Else
                If Not PEdita() Then Exit Sub
                PLimpaCampos()
            MsgBox("Usuário Auterado com sucesso", MsgBoxStyle.Information)
        End If


    End Sub

    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        If TextCodigo.Text = "Novo" Then
            MsgBox("Insirao o Novo Usuário", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' This protection compares the login text shown on the form, not the row in the database.
        If TextLoguin.Text = "Admin" Then
            MsgBox("O Usuário Adidministrador não pode ser excluido", MsgBoxStyle.Information)
            Exit Sub
        End If
        If Not PExcluir() Then Exit Sub
        PLimpaCampos()
        MsgBox("Usuario excluido com sucesso", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Loads the row whose code is in TextCodigo. SenhaGuardada is set here and copied into the
    ''' password box, and PEdita depends on that pairing.
    ''' </summary>
    Private Sub PLerdados()
        Dim lerprodut As MySqlDataReader = Nothing
        Using Con As New MySql.Data.MySqlClient.MySqlConnection(db_con.ConnectionString)
            Try
                Con.Open()
                Dim query As String = "SELECT * FROM cd_loguin WHERE Codigo=@Codigo"
                Dim comand As New MySqlCommand(query, Con)
                comand.Parameters.Add(New MySqlParameter("@Codigo", TextCodigo.Text))
                lerprodut = comand.ExecuteReader
                ' When no row matches, every field keeps whatever it held before.
                If lerprodut.HasRows Then
                    lerprodut.Read()
                    TextLoguin.Text = lerprodut("Usuario")
                    SenhaGuardada = lerprodut("Senha")
                    TextSenha.Text = SenhaGuardada
                    CbxTipoUsuario.Text = lerprodut("Perfil")
                End If
            Catch ex As Exception
                MsgBox("Iforme corretamente o código do usuário.:" & ex.Message, MsgBoxStyle.Information)
            Finally
                Con.Close()
            End Try
        End Using
    End Sub

    Private Sub BtnNovo_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        PLimpaCampos()
    End Sub

    ''' <summary>
    ''' Writing the chosen code into TextCodigo raises TextChanged, which loads that user into the
    ''' form.
    ''' </summary>
    Private Sub BtnListaUsuario_Click(sender As Object, e As EventArgs) Handles BtnListaUsuario.Click
        ListaUsuario.ShowDialog()
        TextCodigo.Text = IntCodigoUsuario
    End Sub

    ''' <summary>
    ''' Each change to any text other than "Novo" triggers a read, including keystrokes. Typing "12"
    ''' by hand reads code 1 and then code 12.
    ''' </summary>
    Private Sub TextCodigo_TextChanged(sender As Object, e As EventArgs) Handles TextCodigo.TextChanged
        If TextCodigo.Text <> "Novo" Then
            PLerdados()
        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
