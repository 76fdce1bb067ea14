' Runs the factory unloading screen. A grid lists weighing records bound for FÁBRICA that are
' still Aguardando, and it is refreshed on load, on each Timer2 tick and after a close. A ticket
' entered in txt_Ticket and confirmed with Enter fills driver, plate and product, and keeps the
' order's status in StatusOrdem. The close button then writes Descarregado for the same code.
' Every query shares db_con, which each method opens and closes itself, so no method may run while
' another holds it open.
Imports MySql.Data.MySqlClient

Public Class Descarga
    Public StatusOrdem As String

    Private Sub Descarga_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'CARREGA LISTA DE ORDENS
        Lista_descarga()
        txt_Ticket.Focus()
        txt_Ticket.Select()

    End Sub

    Private Sub Txt_Ticket_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ticket.KeyPress
        ' Enter ends a typed or scanned ticket. pesquisa_ordem must run before the status check
        ' because it is what sets StatusOrdem.
        If e.KeyChar = Chr(Keys.Return) Then
            pesquisa_ordem()
            txt_Ticket.Focus()
            txt_Ticket.Select()

            If StatusOrdem = "Descarregado" Then
                MsgBox("Por favor faça a leitura de outro ticket, pois o que você está lendo já foi fechado", MsgBoxStyle.Exclamation)
                ' Clearing txt_Ticket also empties the code that CodigoOrdem would give the close
                ' button.
                limpar_ordem()

            End If

        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick


        'FUNÇÃO QUE ATUALIZA A LISTA DE ORDENS QUANDO SÃO CRIADAS
        Lista_descarga()

    End Sub

    Private Sub BtnDescarregado_Click(sender As Object, e As EventArgs) Handles BtnDescarregado.Click

        ' The update comes before the reload so the closed order, no longer Aguardando, drops out
        ' of the grid.
        update_descarga()
        Lista_descarga()
        MsgBox("Você acabou de fechar a descarga desse produto!")
        txt_Ticket.Text = ""
        txt_Ticket.Select()
    End Sub

    ''' <summary>
    ''' Lists the orders for the factory whose load waits to be unloaded.
    ''' </summary>
    Private Sub Lista_descarga()
        Try
            db_con.Open()
            Dim comand As New MySqlCommand("SELECT Codigo, motorista, placa, produto, peso_bruto, n_nota, status FROM cd_inf_peso " &
                "WHERE destino=@destino AND status=@status ORDER BY Codigo", db_con)
            comand.Parameters.AddWithValue("@destino", "FÁBRICA")
            comand.Parameters.AddWithValue("@status", "Aguardando")
            Dim ordens As MySqlDataReader = comand.ExecuteReader()
            ' The rows are cleared only after the reader opens, so a failed query leaves the
            ' previous rows on screen.
            DgvDescarga.Rows.Clear()
            While ordens.Read()
                DgvDescarga.Rows.Add(ordens("Codigo"), ordens("motorista"), ordens("placa"), ordens("produto"),
                                     ordens("peso_bruto"), ordens("n_nota"), ordens("status"))
            End While
            ordens.Close()
        Catch ex As Exception
            ' Stopping the timer keeps a lasting error from showing this message on every tick,
            ' and nothing here starts it again.
            Timer2.Stop()
            MsgBox("Ocorreu um erro ao tentar carregar as ordens de descarga.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            db_con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The ticket number in txt_Ticket: as typed, or the 13 digits before the check digit when the
    ''' release ticket's ITF-14 barcode was read.
    ''' </summary>
    Private Function CodigoOrdem() As String
        ' For example, 14 characters "12345678901234" give "1234567890123". Any other length,
        ' empty included, is used unchanged.
        If txt_Ticket.Text.Length = 14 Then Return txt_Ticket.Text.Substring(0, 13)
        Return txt_Ticket.Text
    End Function

    ''' <summary>
    ''' Shows the order of the ticket and keeps its unloading status in StatusOrdem.
    ''' </summary>
    Private Sub pesquisa_ordem()
        Try
            db_con.Open()
            Dim comand As New MySqlCommand("SELECT motorista, placa, produto, status FROM cd_inf_peso WHERE Codigo=@Codigo", db_con)
            comand.Parameters.AddWithValue("@Codigo", CodigoOrdem())
            Dim ordem As MySqlDataReader = comand.ExecuteReader()
            If ordem.Read() Then
                txt_Motorista.Text = ordem("motorista")
                txt_Placa.Text = ordem("placa")
                txt_Produto.Text = ordem("produto")
                StatusOrdem = ordem("status")
            Else
                ' Resetting StatusOrdem keeps an earlier Descarregado from blocking or passing the
                ' next ticket.
                limpar_ordem()
                StatusOrdem = ""
            End If
            ordem.Close()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar pesquisar a ordem.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            db_con.Close()
        End Try
    End Sub

    Private Sub limpar_ordem()
        txt_Ticket.Text = ""
        txt_Motorista.Text = ""
        txt_Placa.Text = ""
        txt_Produto.Text = ""
    End Sub

    Private Sub update_descarga()
        Try
            db_con.Open()
            Dim comand As New MySqlCommand("UPDATE cd_inf_peso SET status=@status WHERE Codigo=@Codigo", db_con)
            comand.Parameters.AddWithValue("@status", "Descarregado")
            comand.Parameters.AddWithValue("@Codigo", CodigoOrdem())
            ' Sets every row with this Codigo to Descarregado, whatever its current status.
            comand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar fechar a descarga.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            db_con.Close()
        End Try
    End Sub
End Class
