' Checks that the configured MySQL database can be reached, storing the outcome in conn_db and
' leaving db_con closed.
Imports MySql.Data.MySqlClient

Module Mdl
    Dim com As Integer
    Dim conn As MySqlConnection

    Public Sub cnn_mysql()
        ' With no host set, the LocalizaBancoDados form is shown instead of connecting.
        If My.Settings.Mysql_host = "" Then
            MsgBox("Banco de dados não configurado")
            LocalizaBancoDados.Show()
        Else
            If db_con IsNot Nothing Then
                db_con.Close()
            End If
            db_con.ConnectionString = String.Format("server={0}; user id={1}; password={2}; database={3}; pooling=false; persist security info=true", dbhost, _
                                                    user, pass, dbname)
            Try
                db_con.Open()
                ' conn_db is 0 on success and 1 after a MySqlException.
                conn_db = 0
            Catch myerror As MySqlException
                conn_db = 1
                MsgBox("Não foi possivel conectar-se ao banco de dados, por favor entre em contato com o suporte!")
            End Try
            db_con.Close()
        End If
    End Sub

End Module
