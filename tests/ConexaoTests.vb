''' <summary>
''' Checks that a wrong database password makes cnn_mysql leave conn_db at 1 and show the connection
''' error. It also checks that putting back the saved password makes it connect, setting conn_db to
''' 0.
''' </summary>
Public Class ConexaoTests
    <Fact>
    Public Sub SenhaDoBancoErradaNaoConecta()
        NaTela(Sub()
                   pass = "errada"
                   cnn_mysql()
                   Assert.Equal(1, conn_db)
                   Assert.Contains(Mensagens, Function(m) m.StartsWith("Não foi possivel conectar-se ao banco de dados"))
                   pass = Configuracao.Default.Mysql_pass
                   cnn_mysql()
                   Assert.Equal(0, conn_db)
               End Sub)
    End Sub
End Class
