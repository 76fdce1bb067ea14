Imports System.IO
Imports System.Reflection

Public Class PesagemTests
    Private Shared Sub Preenche(tela As PesagemEntradaSaida)
        tela.TextPlaca.Text = "ABC1234"
        tela.TextPlacaCavalo.Text = "DEF5678"
        tela.TextMotorista.Text = "João"
        tela.CbxProdMaterial.Text = "Soja"
        tela.CbxFornCliente.Text = "Fazenda Boa"
        tela.CbxCorretora.Text = "Corretora"
        tela.CbxTransportador.Text = "Transportes"
        tela.TextNotafiscal.Text = "123"
        tela.TextPesoNotafiscal.Text = "18500"
        tela.TxtDestino.Text = "FÁBRICA"
        tela.RadioCheio.Checked = True
        tela.RadioBalanca1.Checked = True
    End Sub

    <Fact>
    Public Sub CampoVazioNaoSalvaEPrimeiraPesagemImprimeALiberacao()
        BancoLimpo()
        NaTela(Sub()
                   Programa.Forms.MDIParent1.Show()
                   Dim tela As PesagemEntradaSaida = Programa.Forms.PesagemEntradaSaida
                   tela.Show()
                   ' The test puts the scale reading on the separate Pesagem form, not on this
                   ' screen, and expects that value back as peso_bruto, so it is set before any
                   ' save.
                   Programa.Forms.Pesagem.TextPeso.Text = "30000"
                   Preenche(tela)
                   ' Emptying only the plate shows that one missing starred field is enough to
                   ' block the save: one message is shown and cd_inf_peso stays without rows.
                   tela.TextPlaca.Text = ""
                   tela.BtnSalvar.PerformClick()
                   Assert.Equal({"Preencha corretamente todos os campos que estão marcados com *(asterisco)"}, Mensagens)
                   Assert.Equal(0, Consulta("SELECT * FROM cd_inf_peso").Rows.Count)

                   tela.TextPlaca.Text = "ABC1234"
                   ' Messages pile up across clicks, so the list is cleared before the second save
                   ' to prove that this save raises none.
                   Mensagens.Clear()
                   tela.BtnSalvar.PerformClick()
                   Assert.Empty(Mensagens)
                   Dim pesagem As DataRow = Consulta("SELECT * FROM cd_inf_peso").Rows(0)
                   Assert.Equal(pesagem("Codigo").ToString, tela.TextTicket.Text)
                   ' The plate typed as ABC1234 is stored as "ABC-1234". RadioCheio is stored as
                   ' "Carregado" and RadioBalanca1 as "Balança 1". A first weighing is stored as
                   ' "Aberto".
                   Assert.Equal({"ABC-1234", "30000", "Carregado", "Balança 1", "Aberto"},
                                {pesagem("placa"), pesagem("peso_bruto").ToString, pesagem("cond_veiculo"), pesagem("balanca"), pesagem("situacao")})

                   ' Saving a first weighing opens the release form by itself. Its dataset row
                   ' carries the barcode image as bytes in cod_barras.
                   Dim liberacao As Liberacao_pesagem = Programa.Forms.Liberacao_pesagem
                   Assert.True(liberacao.Visible)
                   Dim linha As movedbDataSet.cd_inf_pesoRow = liberacao.movedbDataSet.cd_inf_peso.Rows(0)
                   Dim leitor As New ZXing.BarcodeReader With {.Options = New ZXing.Common.DecodingOptions With {.PossibleFormats = {ZXing.BarcodeFormat.ITF}}}
                   Dim lido As ZXing.Result = leitor.Decode(New Bitmap(New MemoryStream(linha.cod_barras)))
                   Assert.Equal(14, lido.Text.Length)
                   ' The barcode holds the ticket left-padded with zeros to 13 digits, followed by
                   ' one more character. For example, ticket 7 reads "0000000000007" and then a
                   ' 14th character.
                   Assert.StartsWith(tela.TextTicket.Text.PadLeft(13, "0"c), lido.Text)
                   liberacao.Close()
                   tela.Close()
                   Programa.Forms.MDIParent1.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub SegundaPesagemGravaLiquidoEDiferencaEFecha()
        BancoLimpo()
        ' The row is inserted with gross weight 30000 and no tare. situacao is left out, yet the
        ' next assertions expect it to read 'Aberto' and to be listed on the screen.
        Consulta("INSERT INTO cd_inf_peso (data_entrada, placa, placa_cavalo, motorista, produto, fornecedor_cliente, corretora, " &
                 "lote, transportador, n_nota, peso_nota, destino, cond_veiculo, peso_bruto) VALUES (CURDATE(), 'ABC-1234', " &
                 "'DEF-5678', 'João', 'Soja', 'Fazenda', 'Corretora', 'LT00', 'Transportes', '123', 18500, 'FÁBRICA', 'Carregado', 30000)")
        NaTela(Sub()
                   cargoUsuario = "Operador"
                   Dim tela As PesagemEntradaSaida = Programa.Forms.PesagemEntradaSaida
                   tela.Show()
                   Assert.Empty(Mensagens)
                   Assert.Equal(1, Consulta("SELECT * FROM cd_inf_peso WHERE situacao='Aberto'").Rows.Count)
                   Assert.Equal(1, tela.DgvPesagens.Rows.Count)
                   ' DataGridView.OnCellClick is protected, so reflection raises a click on row 0,
                   ' column 0. This runs the form's handler as a user click would.
                   GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tela.DgvPesagens, {New DataGridViewCellEventArgs(0, 0)})
                   Assert.Empty(Mensagens)
                   ' Picking an open row switches the form to a second weighing: the label shows
                   ' "2º pesagem" and the plate can no longer be edited.
                   Assert.Equal("2º pesagem", tela.LblMsg1.Text)
                   Assert.False(tela.TextPlaca.Enabled)
                   Programa.Forms.Pesagem.TextPeso.Text = "12000"
                   tela.BtnSalvar.PerformClick()
                   Assert.Empty(Mensagens)
                   ' Net weight is gross minus tare: 30000 − 12000 = 18000. The difference is
                   ' taken against the invoice weight: (18500 − 18000) / 18500 ≈ 2.70 percent.
                   ' Both are shown with a leading space, dot thousands and comma decimals.
                   Assert.Equal(" 18.000", tela.TextPesoLiquido.Text)
                   Assert.Equal(" 2,70", tela.TextDiferença.Text)
                   Dim pesagem As DataRow = Consulta("SELECT * FROM cd_inf_peso").Rows(0)
                   ' The stored values carry no display format, so diferenca reads "2,7". The row
                   ' becomes "Fechado", and a closed weighing no longer appears in the grid.
                   Assert.Equal({"12000", "18000", "2,7", "Fechado"},
                                {pesagem("tara").ToString, pesagem("peso_liquido").ToString, pesagem("diferenca").ToString, pesagem("situacao")})
                   Assert.Equal(0, tela.DgvPesagens.Rows.Count)
                   tela.Close()
               End Sub)
    End Sub
End Class
