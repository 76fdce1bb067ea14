Public Class Descarga
    Public teste As String

    Private Sub Descarga_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'CARREGA LISTA DE ORDENS
        Lista_descarga()
        txt_Ticket.Focus()
        txt_Ticket.Select()

    End Sub

    Private Sub Txt_Ticket_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ticket.KeyPress
        ' Only Enter starts the lookup, so partial ticket input is not searched.
        If e.KeyChar = Chr(Keys.Return) Then
            pesquisa_ordem()
            txt_Ticket.Focus()
            txt_Ticket.Select()

            If teste = "Descarregado" Then
                MsgBox("Por favor faça a leitura de outro ticket, pois o que você está lendo já foi fechado", MsgBoxStyle.Exclamation)
                limpar_ordem()

            End If

        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Timer2 is enabled in the designer with a 5000 ms interval, so the order list reloads every
    ''' five seconds.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick


        'FUNÇÃO QUE ATUALIZA A LISTA DE ORDENS QUANDO SÃO CRIADAS
        Lista_descarga()

    End Sub

    ''' <summary>
    ''' The update runs before the reload so the grid already shows the closed ticket.
    ''' </summary>
    Private Sub BtnDescarregado_Click(sender As Object, e As EventArgs) Handles BtnDescarregado.Click

        update_descarga()
        Lista_descarga()
        MsgBox("Você acabou de fechar a descarga desse produto!")
        txt_Ticket.Text = ""
        txt_Ticket.Select()
    End Sub
End Class
