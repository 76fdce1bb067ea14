''' <summary>
''' Loads every row of cd_loguin into the grid when the form opens. When the button is clicked, it
''' copies the current row's first cell into IntCodigoUsuario and closes the form, so the caller can
''' read the chosen code afterwards.
''' </summary>
Public Class ListaUsuario
    Private Sub ListaUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call PCarregaDados()
    End Sub
    Private Sub PCarregaDados()

        Try
            db_con.Open()
            Dim _Sql As String = "SELECT * FROM cd_loguin"
            Dim _cmd As New MySql.Data.MySqlClient.MySqlCommand(_Sql, db_con)
            Dim _da As New MySql.Data.MySqlClient.MySqlDataAdapter(_cmd)
            Dim _dt As New DataTable
            _da.Fill(_dt)
            DgvUsuarios.DataSource = _dt

        Catch ex As Exception
            MsgBox("Ocorreu um Erro ao tentar carregar a lista de usuários:" & ex.Message, MsgBoxStyle.Information)
        Finally
            ' The Finally block closes the shared db_con even when the query fails, so the next
            ' use can open it again.
            db_con.Close()
        End Try

    End Sub
    Private Sub PSelecionaUsuario()

        ' With an empty grid there is no current row, so IntCodigoUsuario keeps its old value and
        ' the form stays open.
        If DgvUsuarios.CurrentRow Is Nothing Then Exit Sub

        ' Uses whatever column SELECT * returns first.
        IntCodigoUsuario = DgvUsuarios.CurrentRow.Cells(0).Value

        Close()

    End Sub

    Private Sub BtnVilUsuarios_Click(sender As Object, e As EventArgs) Handles BtnVilUsuarios.Click
        Call PSelecionaUsuario()
    End Sub
End Class
