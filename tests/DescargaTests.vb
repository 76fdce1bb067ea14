Imports System.Reflection

Public Class DescargaTests
    ''' <summary>
    ''' Types the ticket, then raises KeyPress with Enter through reflection because OnKeyPress is
    ''' protected; this is how a reading is submitted to the form.
    ''' </summary>
    Private Shared Sub Le(tela As Descarga, ticket As String)
        tela.txt_Ticket.Text = ticket
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tela.txt_Ticket, {New KeyPressEventArgs(Chr(Keys.Return))})
    End Sub

    <Fact>
    Public Sub ListaPesquisaDescarregaERecusaSegundaLeitura()
        BancoLimpo()
        ' Each string fills destino and status: two weighings are waiting, at FÁBRICA and at
        ' ARMAZÉM, and one at FÁBRICA is already unloaded. The grid must list only the waiting
        ' FÁBRICA one.
        For Each pesagem As String In {"'FÁBRICA', 'Aguardando'", "'ARMAZÉM', 'Aguardando'", "'FÁBRICA', 'Descarregado'"}
            Consulta("INSERT INTO cd_inf_peso (data_entrada, placa, placa_cavalo, motorista, produto, fornecedor_cliente, corretora, " &
                     "lote, transportador, n_nota, destino, status, cond_veiculo, peso_bruto) VALUES (CURDATE(), 'ABC-1234', " &
                     "'DEF-5678', 'João', 'Soja', 'Fazenda', 'Corretora', 'LT00', 'Transportes', '123', " & pesagem & ", 'Carregado', 30000)")
        Next
        ' The lowest code, which the assertion below expects to be the only row listed.
        Dim codigo As String = Consulta("SELECT MIN(Codigo) FROM cd_inf_peso").Rows(0)(0).ToString
        NaTela(Sub()
                   Dim tela As Descarga = Programa.Forms.Descarga
                   tela.Show()
                   Assert.Equal({codigo}, tela.DgvDescarga.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Codigo").Value.ToString))

                   Le(tela, codigo)
                   Assert.Equal({"João", "ABC-1234", "Soja"}, {tela.txt_Motorista.Text, tela.txt_Placa.Text, tela.txt_Produto.Text})
                   tela.txt_Motorista.Text = ""
                   ' A 14-digit reading, made of the code padded to 13 with zeros plus a final
                   ' digit, must load the same ticket as the bare code. The name is cleared first
                   ' so that only this reading can refill it.
                   Le(tela, codigo.PadLeft(13, "0"c) & "7")
                   Assert.Equal("João", tela.txt_Motorista.Text)
                   Assert.Equal("Aguardando", tela.StatusOrdem)

                   ' Marking the ticket unloaded must write the new status to the table and drop
                   ' the ticket from the waiting list.
                   tela.BtnDescarregado.PerformClick()
                   Assert.Equal("Descarregado", Consulta("SELECT status FROM cd_inf_peso WHERE Codigo=" & codigo).Rows(0)(0))
                   Assert.Equal(0, tela.DgvDescarga.Rows.Count)

                   ' Reading the now closed ticket again must be refused with the message and must
                   ' leave the ticket and driver boxes empty.
                   Le(tela, codigo)
                   Assert.Contains("Por favor faça a leitura de outro ticket, pois o que você está lendo já foi fechado", Mensagens)
                   Assert.Equal({"", ""}, {tela.txt_Ticket.Text, tela.txt_Motorista.Text})
                   tela.Close()
               End Sub)
    End Sub
End Class
