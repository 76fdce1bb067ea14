' Shared routines for the weighing form PesagemEntradaSaida, the main MDIParent1 menu, the driver
' form Cad_Motorista, and password hashing. A weighing is recorded in two steps. First,
' PChecaCampoVazil validates the form and sets CondVeiculo and Balanca, and PSalvaPesagem inserts
' the row and puts its Codigo in TextTicket. Later, PCauculaLiquido computes net weight and
' difference, saves them through PEditaPesagem, and reloads the list and the record. Driver
' searches keep the found row in MotoristaAtual, which EditarMotorista and Del_Motorista use to
' locate it. Direct commands open and close the shared db_con around themselves, while
' MySqlDataAdapter reads leave the connection to Fill.
Imports MySql.Data.MySqlClient
Module Mdl_comandos_simples

    ''' <summary>
    ''' Computes the net weight and the percent gap to the invoice weight, then saves, refreshes and
    ''' reloads the ticket. TextPesoReal is the second weight and is saved as tara. Example: bruto
    ''' 30000, real 12000 and nota 18500 give a net weight of 18000 and Liquido of -500, so the
    ''' difference is 500 / 18500 * 100 = 2.70.
    ''' </summary>
    Public Sub PCauculaLiquido()
        Dim Liquido As String
        Dim validacao As Boolean

        ' The test compares the two Text values. In either branch the net weight shown is the
        ' absolute difference. Only this branch also stores PesoLiquido as absolute.
        If PesagemEntradaSaida.TextPesoReal.Text > PesagemEntradaSaida.TextPesoBruto.Text Then
            PesoLiquido = CDbl(PesagemEntradaSaida.TextPesoBruto.Text) - CDbl(PesagemEntradaSaida.TextPesoReal.Text)
            PesoLiquido = Math.Abs(PesoLiquido)
            ' In "##0,000" the comma between digit placeholders is the group separator and there
            ' are no decimals. So 18000 shows as 18,000 with the culture's group symbol, and
            ' values under 1000 are padded to four digits.
            PesagemEntradaSaida.TextPesoLiquido.Text = String.Format("{0: ##0,000}", Math.Abs(PesoLiquido))
            ' The net weight is read back from the formatted text, so the difference uses the
            ' displayed whole value. Liquido is a String, so this result passes through text
            ' before the division below.
            Liquido = CDbl(PesagemEntradaSaida.TextPesoLiquido.Text) - CDbl(PesagemEntradaSaida.TextPesoNotafiscal.Text)
            ' An invoice weight of zero makes this floating-point division give an infinite or NaN
            ' value rather than an exception.
            Diferensareal = CDbl(Liquido) / CDbl(PesagemEntradaSaida.TextPesoNotafiscal.Text) * 100
            Diferensareal = Math.Abs(Diferensareal)
            PesagemEntradaSaida.TextDiferença.Text = String.Format("{0: #0.00}", Math.Abs(Diferensareal))
            ' The save must come first because it reads the values just written to the form. The
            ' list refresh then drops the ticket, now Fechado. The reload replaces the form with
            ' the stored values and locks fields. Reloading before saving would put the old values
            ' back.
            Call PEditaPesagem()
            Call PListaPesagenAberta()
            Call PcCarregaPesagem()
        Else
            ' Unlike the other branch, PesoLiquido stays signed here.
            PesoLiquido = CDbl(PesagemEntradaSaida.TextPesoBruto.Text) - CDbl(PesagemEntradaSaida.TextPesoReal.Text)
            PesagemEntradaSaida.TextPesoLiquido.Text = String.Format("{0: ##0,000}", Math.Abs(PesoLiquido))
            Liquido = CDbl(PesagemEntradaSaida.TextPesoLiquido.Text) - CDbl(PesagemEntradaSaida.TextPesoNotafiscal.Text)
            Diferensareal = CDbl(Liquido) / CDbl(PesagemEntradaSaida.TextPesoNotafiscal.Text) * 100
            Diferensareal = Math.Abs(Diferensareal)
            PesagemEntradaSaida.TextDiferença.Text = String.Format("{0: #0.00}", Math.Abs(Diferensareal))
            Call PEditaPesagem()
            Call PListaPesagenAberta()
            Call PcCarregaPesagem()
        End If
    End Sub

    ''' <summary>
    ''' Saves the first weighing as a new open cd_inf_peso row and shows its ticket number.
    ''' </summary>
    Public Sub PSalvaPesagem()
        Try
            db_con.Open()
            ' The second-weighing columns (data_saida, tara, peso_liquido, diferenca, situacao)
            ' are not set here; PEditaPesagem writes them.
            Dim query As String = "INSERT INTO cd_inf_peso (data_entrada, placa, placa_cavalo, motorista, produto, " &
                "fornecedor_cliente, corretora, lote, transportador, n_nota, peso_nota, destino, cond_veiculo, balanca, " &
                "peso_bruto, peso_liquido_corrigido, obs, usuario) VALUES (@data_entrada, @placa, @placa_cavalo, @motorista, " &
                "@produto, @fornecedor_cliente, @corretora, @lote, @transportador, @n_nota, @peso_nota, @destino, " &
                "@cond_veiculo, @balanca, @peso_bruto, @peso_liquido_corrigido, @obs, @usuario)"
            Dim comand As New MySqlCommand(query, db_con)
            With PesagemEntradaSaida
                comand.Parameters.AddWithValue("@data_entrada", .DateTimePicker1.Value.Date)
                comand.Parameters.AddWithValue("@placa", .TextPlaca.Text)
                comand.Parameters.AddWithValue("@placa_cavalo", .TextPlacaCavalo.Text)
                comand.Parameters.AddWithValue("@motorista", .TextMotorista.Text)
                comand.Parameters.AddWithValue("@produto", .CbxProdMaterial.Text)
                comand.Parameters.AddWithValue("@fornecedor_cliente", .CbxFornCliente.Text)
                comand.Parameters.AddWithValue("@corretora", .CbxCorretora.Text)
                comand.Parameters.AddWithValue("@lote", .CbxLote.Text)
                comand.Parameters.AddWithValue("@transportador", .CbxTransportador.Text)
                comand.Parameters.AddWithValue("@n_nota", .TextNotafiscal.Text)
                ' The CDbl conversions run before ExecuteNonQuery. A non-numeric weight throws
                ' into the Catch, and no row is inserted.
                comand.Parameters.AddWithValue("@peso_nota", CDbl(.TextPesoNotafiscal.Text))
                comand.Parameters.AddWithValue("@destino", .TxtDestino.Text)
                ' CondVeiculo and Balanca are module variables set by PChecaCampoVazil, so that
                ' routine has to run before this one.
                comand.Parameters.AddWithValue("@cond_veiculo", CondVeiculo)
                comand.Parameters.AddWithValue("@balanca", Balanca)
                comand.Parameters.AddWithValue("@peso_bruto", CDbl(.TextPesoBruto.Text))
                comand.Parameters.AddWithValue("@peso_liquido_corrigido", CDbl(.TextPesoLiquidoCorrigido.Text))
                comand.Parameters.AddWithValue("@obs", .TextObs.Text)
                comand.Parameters.AddWithValue("@usuario", nomeUsuario)
                comand.ExecuteNonQuery()
                ' LastInsertedId is the generated Codigo. From here on TextTicket identifies the
                ' row for PEditaPesagem and PcCarregaPesagem.
                .TextTicket.Text = comand.LastInsertedId
            End With
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar gravar a pesagem.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            ' Finally closes db_con whether the insert succeeded or not, so later routines find it
            ' closed.
            db_con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the second weighing of the loaded ticket (its weight, the net weight and the difference
    ''' as shown) with the fields that stay editable, and closes the weighing.
    ''' </summary>
    Public Sub PEditaPesagem()
        Try
            db_con.Open()
            ' Besides the second-weighing results, only plates, invoice number and obs are
            ' written. These are the fields desabilitacampos can leave editable; the
            ' first-weighing values such as peso_bruto stay as inserted.
            Dim query As String = "UPDATE cd_inf_peso SET data_saida=@data_saida, placa=@placa, placa_cavalo=@placa_cavalo, " &
                "n_nota=@n_nota, obs=@obs, tara=@tara, peso_liquido=@peso_liquido, diferenca=@diferenca, situacao=@situacao " &
                "WHERE Codigo=@Codigo"
            Dim comand As New MySqlCommand(query, db_con)
            With PesagemEntradaSaida
                ' .Date keeps only the day, as the insert does for data_entrada.
                comand.Parameters.AddWithValue("@data_saida", .DateTimePicker2.Value.Date)
                comand.Parameters.AddWithValue("@placa", .TextPlaca.Text)
                comand.Parameters.AddWithValue("@placa_cavalo", .TextPlacaCavalo.Text)
                comand.Parameters.AddWithValue("@n_nota", .TextNotafiscal.Text)
                comand.Parameters.AddWithValue("@obs", .TextObs.Text)
                ' tara comes from TextPesoReal, the same box PCauculaLiquido subtracts, not from
                ' TextTara.
                comand.Parameters.AddWithValue("@tara", CDbl(.TextPesoReal.Text))
                comand.Parameters.AddWithValue("@peso_liquido", CDbl(.TextPesoLiquido.Text))
                comand.Parameters.AddWithValue("@diferenca", CDbl(.TextDiferença.Text))
                ' Fechado takes the ticket out of the list that PListaPesagenAberta builds, since
                ' that list filters on Aberto.
                comand.Parameters.AddWithValue("@situacao", "Fechado")
                comand.Parameters.AddWithValue("@Codigo", .TextTicket.Text)
            End With
            ' The row count is not checked, so a TextTicket that matches no Codigo changes nothing
            ' and shows no message.
            comand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar gravar a 2º pesagem.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            db_con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists the weighings still waiting for their second weighing.
    ''' </summary>
    Public Sub PListaPesagenAberta()
        Try
            Dim comand As New MySqlCommand("SELECT Codigo, placa, motorista, produto, peso_bruto, data_entrada " &
                "FROM cd_inf_peso WHERE situacao=@situacao ORDER BY Codigo", db_con)
            comand.Parameters.AddWithValue("@situacao", "Aberto")
            Dim tabela As New DataTable
            Dim adaptador As New MySqlDataAdapter(comand)
            ' Fill opens db_con itself when it is closed and closes it again afterwards, which is
            ' why no Open appears here.
            adaptador.Fill(tabela)
            ' Each call binds a fresh table, replacing the grid's previous rows rather than
            ' merging with them.
            PesagemEntradaSaida.DgvPesagens.DataSource = tabela
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar carregar as pesagens em aberto.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the weighing whose number is in TextTicket for its second weighing, and locks the fields
    ''' that the user's role may not change.
    ''' </summary>
    Public Sub PcCarregaPesagem()
        Try
            Dim comand As New MySqlCommand("SELECT * FROM cd_inf_peso WHERE Codigo=@Codigo", db_con)
            comand.Parameters.AddWithValue("@Codigo", PesagemEntradaSaida.TextTicket.Text)
            Dim tabela As New DataTable
            Dim adaptador As New MySqlDataAdapter(comand)
            ' With no matching ticket the routine returns silently and leaves the form exactly as
            ' it was.
            If adaptador.Fill(tabela) = 0 Then Exit Sub
            Dim pesagem As DataRow = tabela.Rows(0)
            With PesagemEntradaSaida
                .LblMsg1.Text = "2º pesagem"
                .DateTimePicker1.Value = pesagem("data_entrada")
                ' Only data_saida is null-checked, and obs uses ToString. A null in any other
                ' column read here throws into the Catch, leaving the fields already filled in
                ' place.
                If Not IsDBNull(pesagem("data_saida")) Then .DateTimePicker2.Value = pesagem("data_saida")
                .TextPlaca.Text = pesagem("placa")
                .TextPlacaCavalo.Text = pesagem("placa_cavalo")
                .TextMotorista.Text = pesagem("motorista")
                .CbxProdMaterial.Text = pesagem("produto")
                .CbxFornCliente.Text = pesagem("fornecedor_cliente")
                .CbxCorretora.Text = pesagem("corretora")
                .CbxLote.Text = pesagem("lote")
                .CbxTransportador.Text = pesagem("transportador")
                .TextNotafiscal.Text = pesagem("n_nota")
                .TextPesoNotafiscal.Text = pesagem("peso_nota")
                .TxtDestino.Text = pesagem("destino")
                ' The two tests are independent. A stored value matching neither text leaves both
                ' radios unchecked, and the same applies to the scale radios below.
                .RadioCheio.Checked = pesagem("cond_veiculo") = "Carregado"
                .RadioVazil.Checked = pesagem("cond_veiculo") = "Vazio"
                .RadioBalanca1.Checked = pesagem("balanca").ToString = "Balança 1"
                .RadioBalanca2.Checked = pesagem("balanca").ToString = "Balança 2"
                .TextPesoBruto.Text = pesagem("peso_bruto")
                ' The stored tara goes to TextTara, while PCauculaLiquido reads its second weight
                ' from TextPesoReal.
                .TextTara.Text = pesagem("tara")
                ' This uses the same grouping format as PCauculaLiquido, so a reloaded value looks
                ' the same as a freshly computed one.
                .TextPesoLiquido.Text = String.Format("{0: ##0,000}", pesagem("peso_liquido"))
                .TextPesoLiquidoCorrigido.Text = pesagem("peso_liquido_corrigido")
                .TextDiferença.Text = String.Format("{0: #0.00}", pesagem("diferenca"))
                .TextObs.Text = pesagem("obs").ToString
                .Lbl_situação.Text = pesagem("situacao")
                .Lbl_situação.Visible = True
            End With
            ' Locking runs after the fill so the role rules apply to the loaded ticket.
            desabilitacampos()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar carregar a pesagem.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The two branches differ only in the plates: Cdn_operador may still edit TextPlaca and
    ''' TextPlacaCavalo. Every role keeps TextNotafiscal editable, and CbxLote and TextObs are never
    ''' touched.
    ''' </summary>
    Public Sub desabilitacampos()

        If cargoUsuario = "Cdn_operador" Then
            PesagemEntradaSaida.TextPlaca.Enabled = True
            PesagemEntradaSaida.TextPlacaCavalo.Enabled = True
            PesagemEntradaSaida.TextMotorista.Enabled = False
            PesagemEntradaSaida.CbxProdMaterial.Enabled = False
            PesagemEntradaSaida.CbxFornCliente.Enabled = False
            PesagemEntradaSaida.CbxCorretora.Enabled = False
            PesagemEntradaSaida.CbxTransportador.Enabled = False
            PesagemEntradaSaida.TextNotafiscal.Enabled = True
            PesagemEntradaSaida.TextPesoNotafiscal.Enabled = False
            PesagemEntradaSaida.TextDiferença.Enabled = False
            PesagemEntradaSaida.TxtDestino.Enabled = False
            PesagemEntradaSaida.TxtDestino.Enabled = False
        Else
            PesagemEntradaSaida.TextPlaca.Enabled = False
            PesagemEntradaSaida.TextPlacaCavalo.Enabled = False
            PesagemEntradaSaida.TextMotorista.Enabled = False
            PesagemEntradaSaida.CbxProdMaterial.Enabled = False
            PesagemEntradaSaida.CbxFornCliente.Enabled = False
            PesagemEntradaSaida.CbxCorretora.Enabled = False
            PesagemEntradaSaida.CbxTransportador.Enabled = False
            PesagemEntradaSaida.TextNotafiscal.Enabled = True
            PesagemEntradaSaida.TextPesoNotafiscal.Enabled = False
            PesagemEntradaSaida.TextDiferença.Enabled = False
            PesagemEntradaSaida.TxtDestino.Enabled = False
            PesagemEntradaSaida.TxtDestino.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same settings as the non-operator branch of desabilitacampos, whatever the
    ''' user's role.
    ''' </summary>
    Public Sub desabilitacampos_restricao()
        PesagemEntradaSaida.TextPlaca.Enabled = False
        PesagemEntradaSaida.TextPlacaCavalo.Enabled = False
        PesagemEntradaSaida.TextMotorista.Enabled = False
        PesagemEntradaSaida.CbxProdMaterial.Enabled = False
        PesagemEntradaSaida.CbxFornCliente.Enabled = False
        PesagemEntradaSaida.CbxCorretora.Enabled = False
        PesagemEntradaSaida.CbxTransportador.Enabled = False
        PesagemEntradaSaida.TextNotafiscal.Enabled = True
        PesagemEntradaSaida.TextPesoNotafiscal.Enabled = False
        PesagemEntradaSaida.TextDiferença.Enabled = False
        PesagemEntradaSaida.TxtDestino.Enabled = False
        PesagemEntradaSaida.TxtDestino.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets the form for a new first weighing. TextTicket gets "Novo", which is not a Codigo, so
    ''' nothing is loaded until a save or a pick sets a real number.
    ''' </summary>
    Public Sub PlimpaCampoPesagem()

        PesagemEntradaSaida.TextTicket.Text = "Novo"
        PesagemEntradaSaida.LblMsg1.Text = "1º pesagem"
        PesagemEntradaSaida.DateTimePicker1.Text = DateTime.Now.ToShortDateString
        PesagemEntradaSaida.DateTimePicker2.Text = DateTime.Now.ToShortDateString
        PesagemEntradaSaida.TextPlaca.Text = ""
        PesagemEntradaSaida.TextPlacaCavalo.Text = ""
        PesagemEntradaSaida.TextMotorista.Text = ""
        PesagemEntradaSaida.CbxProdMaterial.Text = ""
        PesagemEntradaSaida.CbxFornCliente.Text = ""
        PesagemEntradaSaida.CbxCorretora.Text = ""
        PesagemEntradaSaida.CbxLote.Text = "LT00"
        PesagemEntradaSaida.CbxTransportador.Text = ""
        PesagemEntradaSaida.TextPesoBruto.Text = "0.000"
        PesagemEntradaSaida.TextTara.Text = "0.000"
        PesagemEntradaSaida.TextPesoLiquido.Text = "0.000"
        PesagemEntradaSaida.TextPesoLiquidoCorrigido.Text = "0.000"
        PesagemEntradaSaida.TextPesoNotafiscal.Text = ""
        PesagemEntradaSaida.TextDiferença.Text = "0,00"
        PesagemEntradaSaida.TextObs.Text = ""
        ' This overrides the blank set a few lines above, so the invoice weight ends as "0" and
        ' the CDbl calls on it get a number.
        PesagemEntradaSaida.TextPesoNotafiscal.Text = "0"
        PesagemEntradaSaida.TxtDestino.Text = "<Selecione>"
        ' Re-enables what desabilitacampos turned off, except TextDiferença, which stays disabled
        ' once locked.
        PesagemEntradaSaida.TextPlaca.Enabled = True
        PesagemEntradaSaida.TextPlacaCavalo.Enabled = True
        PesagemEntradaSaida.TextMotorista.Enabled = True
        PesagemEntradaSaida.CbxProdMaterial.Enabled = True
        PesagemEntradaSaida.CbxFornCliente.Enabled = True
        PesagemEntradaSaida.CbxCorretora.Enabled = True
        PesagemEntradaSaida.CbxTransportador.Enabled = True
        PesagemEntradaSaida.TextNotafiscal.Enabled = True
        PesagemEntradaSaida.TextPesoNotafiscal.Enabled = True
        PesagemEntradaSaida.TxtDestino.Enabled = True
        PesagemEntradaSaida.Lbl_situação.Visible = False
    End Sub

    ''' <summary>
    ''' Identical to PlimpaCampoPesagem except that TextTicket keeps its current value.
    ''' </summary>
    Public Sub PlimpaCampoPesagem2()
        PesagemEntradaSaida.LblMsg1.Text = "1º pesagem"
        PesagemEntradaSaida.DateTimePicker1.Text = DateTime.Now.ToShortDateString
        PesagemEntradaSaida.DateTimePicker2.Text = DateTime.Now.ToShortDateString
        PesagemEntradaSaida.TextPlaca.Text = ""
        PesagemEntradaSaida.TextPlacaCavalo.Text = ""
        PesagemEntradaSaida.TextMotorista.Text = ""
        PesagemEntradaSaida.CbxProdMaterial.Text = ""
        PesagemEntradaSaida.CbxFornCliente.Text = ""
        PesagemEntradaSaida.CbxCorretora.Text = ""
        PesagemEntradaSaida.CbxLote.Text = "LT00"
        PesagemEntradaSaida.CbxTransportador.Text = ""
        PesagemEntradaSaida.TextPesoBruto.Text = "0.000"
        PesagemEntradaSaida.TextTara.Text = "0.000"
        PesagemEntradaSaida.TextPesoLiquido.Text = "0.000"
        PesagemEntradaSaida.TextPesoLiquidoCorrigido.Text = "0.000"
        PesagemEntradaSaida.TextPesoNotafiscal.Text = ""
        PesagemEntradaSaida.TextDiferença.Text = "0,00"
        PesagemEntradaSaida.TextObs.Text = ""
        PesagemEntradaSaida.TextPesoNotafiscal.Text = "0"
        PesagemEntradaSaida.TxtDestino.Text = "<Selecione>"
        PesagemEntradaSaida.TextPlaca.Enabled = True
        PesagemEntradaSaida.TextPlacaCavalo.Enabled = True
        PesagemEntradaSaida.TextMotorista.Enabled = True
        PesagemEntradaSaida.CbxProdMaterial.Enabled = True
        PesagemEntradaSaida.CbxFornCliente.Enabled = True
        PesagemEntradaSaida.CbxCorretora.Enabled = True
        PesagemEntradaSaida.CbxTransportador.Enabled = True
        PesagemEntradaSaida.TextNotafiscal.Enabled = True
        PesagemEntradaSaida.TextPesoNotafiscal.Enabled = True
        PesagemEntradaSaida.TxtDestino.Enabled = True
        PesagemEntradaSaida.Lbl_situação.Visible = False
    End Sub

    ''' <summary>
    ''' Each variable is set only when one of its radios is checked. With none checked, it keeps the
    ''' value from an earlier call.
    ''' </summary>
    Public Sub PChecaCampoVazil()
        If PesagemEntradaSaida.RadioCheio.Checked Then
            CondVeiculo = "Carregado"
        End If
        If PesagemEntradaSaida.RadioVazil.Checked Then
            CondVeiculo = "Vazio"
        End If
        If PesagemEntradaSaida.RadioBalanca1.Checked Then
            Balanca = "Balança 1"
        End If
        If PesagemEntradaSaida.RadioBalanca2.Checked Then
            Balanca = "Balança 2"
        End If

        ' A plate counts as empty when its text is "   -". And binds tighter than Or, so the last
        ' clause is true only when neither load radio is checked. The scale radios are not
        ' validated.
        If PesagemEntradaSaida.TextPlaca.Text = "   -" _
        Or PesagemEntradaSaida.TextPlacaCavalo.Text = "   -" _
        Or PesagemEntradaSaida.TextMotorista.Text = "" _
        Or PesagemEntradaSaida.CbxProdMaterial.Text = "" _
        Or PesagemEntradaSaida.CbxFornCliente.Text = "" _
        Or PesagemEntradaSaida.CbxCorretora.Text = "" _
        Or PesagemEntradaSaida.CbxTransportador.Text = "" _
        Or PesagemEntradaSaida.TextNotafiscal.Text = "" _
        Or PesagemEntradaSaida.TxtDestino.Text = "<Selecione>" _
        Or PesagemEntradaSaida.RadioCheio.Checked = False And PesagemEntradaSaida.RadioVazil.Checked = False Then
            MsgBox("Preencha corretamente todos os campos que estão marcados com *(asterisco)", vbInformation)
            ' Callers read ChecaCampoOk after this call, since the routine returns nothing itself.
            ChecaCampoOk = False
        Else
            ChecaCampoOk = True
        End If

    End Sub

    ''' <summary>
    ''' Each block matches the role text exactly and only sets the items it names. The Administrador
    ''' block and any unlisted role change nothing, and unnamed items keep their current visibility.
    ''' </summary>
    Public Sub ConfiguracaoCargo()
        If cargoUsuario = "Administrador" Then

        End If

        If cargoUsuario = "Cdn" Then
            MDIParent1.btnCadastro.Visible = False
            MDIParent1.Separator2.Visible = False
            MDIParent1.Separator3.Visible = False
            MDIParent1.btnRelatorio.Visible = False
            MDIParent1.cmdDescarga.Visible = False
            MDIParent1.PesquisarTiketToolStripMenuItem.Visible = False
            MDIParent1.ToolStripMenuItem9.Visible = False
        End If

        If cargoUsuario = "Cdn_operador" Then
            MDIParent1.btnCadastro.Visible = True
            MDIParent1.ToolStripMenuItem18.Visible = False
            MDIParent1.Separator2.Visible = False
            MDIParent1.Separator3.Visible = True
            MDIParent1.btnRelatorio.Visible = False
            MDIParent1.cmdDescarga.Visible = False
            MDIParent1.PesquisarTiketToolStripMenuItem.Visible = False
            MDIParent1.ToolStripMenuItem9.Visible = False
        End If

        If cargoUsuario = "admin_fabrica" Then
            MDIParent1.btnCadastro.Visible = True
            MDIParent1.ToolStripMenuItem18.Visible = False
            MDIParent1.Separator2.Visible = True
            MDIParent1.Separator3.Visible = True
            MDIParent1.cmdDescarga.Visible = False
            MDIParent1.PesquisarTiketToolStripMenuItem.Visible = False
            MDIParent1.ToolStripMenuItem9.Visible = False
        End If

        If cargoUsuario = "Fabrica" Then
            MDIParent1.btnCadastro.Visible = False
            MDIParent1.Separator2.Visible = False
            MDIParent1.Separator3.Visible = True
            MDIParent1.btnRelatorio.Visible = False
            MDIParent1.cmdDescarga.Visible = True
            ' Fabrica is the only role here that hides cmdPesagem.
            MDIParent1.cmdPesagem.Visible = False
            MDIParent1.PesquisarTiketToolStripMenuItem.Visible = True
            MDIParent1.ToolStripMenuItem9.Visible = False
        End If

    End Sub
    Public Function TextoAjuda()
        ' The tooltip takes nomeUsuario as it is at call time, so call this after the login has
        ' set it.
        MDIParent1.ToolStripMenuItem3.ToolTipText = "Olá " & nomeUsuario & ", Essas são suas informações pessoais."
        MDIParent1.ToolStripMenuItem7.ToolTipText = "Aqui você encontra informações sobre a balança."
        MDIParent1.ToolStripMenuItem12.ToolTipText = "Aqui você encontra informações sobre o sistema."
        MDIParent1.ToolStripMenuItem13.ToolTipText = "Aqui você encontrar ajuda, sobre as funções do software."
    End Function
    Public Function ChamarInfor()
        ' The labels take the user globals at call time, so they show whoever was logged in when
        ' this ran.
        MDIParent1.infoNome.Text = "Nome: " & nomeUsuario
        MDIParent1.infoSobrenome.Text = "Sobrenome: " & sobrenomeUsuario
        MDIParent1.infoCargo.Text = "Cargo: " & cargoUsuario
    End Function

    Public Sub ChecarCampoCadMotorista()
        ' A field counts as blank only when it is empty or exactly one space; longer runs of
        ' spaces pass.
        If Cad_Motorista.TxtNome.Text = "" Or Cad_Motorista.TxtNome.Text = " " Or _
        Cad_Motorista.TxtCNH.Text = "" Or Cad_Motorista.TxtCNH.Text = " " Or _
        Cad_Motorista.TxtCPF.Text = "" Or Cad_Motorista.TxtCPF.Text = " " Or _
        Cad_Motorista.TxtTelefone.Text = "" Or Cad_Motorista.TxtTelefone.Text = " " Or Cad_Motorista.cmResticao.Text = "" Then
            MsgBox("Por favor preencha todos os campos com informações validas do motorista que você quer cadastrar!", vbOKOnly)
        Else
            ' verifica_doc sets doc_valid. If it fails, doc_valid keeps whatever value it held
            ' before.
            Call verifica_doc()
            ' Zero means no existing driver shares this CPF or this CNH.
            If doc_valid = 0 Then
                Call S_Motorista()
                Call limpar_mot()
            Else
                MsgBox("Esse CPF ou CNH está sendo utilizado!", vbOKOnly)
                ' Both fields are cleared even if only one of them matched.
                Cad_Motorista.TxtCPF.Text = ""
                Cad_Motorista.TxtCNH.Text = ""
            End If
        End If
    End Sub

    ' The driver loaded by the last search, with its values as saved; Nothing when none is loaded.
    Private MotoristaAtual As DataRow

    ''' <summary>
    ''' Fills the name list of Cad_Motorista with every driver.
    ''' </summary>
    Public Sub carrega_moto2()
        Try
            Cad_Motorista.TxtNome.Items.Clear()
            ' Every call reads the whole driver table through the typed TableAdapter and refills
            ' the list from scratch.
            For Each motorista As movedbDataSet.cd_motoristaRow In New movedbDataSetTableAdapters.cd_motoristaTableAdapter().GetData().Rows
                Cad_Motorista.TxtNome.Items.Add(motorista.nome_motorista)
            Next
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar carregar os motoristas.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the name list again and keeps the name typed.
    ''' </summary>
    Public Sub carrega_moto()
        Dim nome As String = Cad_Motorista.TxtNome.Text
        carrega_moto2()
        Cad_Motorista.TxtNome.Text = nome
    End Sub

    Public Sub pesquisar_mot_nome()
        PesquisaMotorista("nome_motorista", Cad_Motorista.TxtNome.Text)
    End Sub

    Public Sub pesquisar_mot_cpf()
        PesquisaMotorista("cpf", Cad_Motorista.TxtCPF.Text)
    End Sub

    ''' <summary>
    ''' Fills Cad_Motorista with the driver whose column holds the value; nothing changes when no
    ''' driver does.
    ''' </summary>
    Private Sub PesquisaMotorista(coluna As String, valor As String)
        Try
            ' The column name is placed straight into the SQL text, so it must be one of the names
            ' fixed in code, as both wrappers pass. The value travels as a parameter.
            Dim comand As New MySqlCommand("SELECT * FROM cd_motorista WHERE " & coluna & "=@valor", db_con)
            comand.Parameters.AddWithValue("@valor", valor)
            Dim tabela As New DataTable
            Dim adaptador As New MySqlDataAdapter(comand)
            ' With no match, MotoristaAtual keeps the previously found driver, so a later edit or
            ' delete still targets that one.
            If adaptador.Fill(tabela) = 0 Then Exit Sub
            ' When several drivers match, only the first row returned is used.
            MotoristaAtual = tabela.Rows(0)
            With Cad_Motorista
                .TxtNome.Text = MotoristaAtual("nome_motorista")
                .TxtTelefone.Text = MotoristaAtual("telefone")
                .TxtCPF.Text = MotoristaAtual("cpf")
                .TxtCNH.Text = MotoristaAtual("cnh")
                .cmResticao.Text = MotoristaAtual("restricao")
                .quant_adv.Value = MotoristaAtual("advertencias")
                .obs_moto.Text = MotoristaAtual("obs").ToString
                .TxtANTT.Text = MotoristaAtual("antt")
                .TxtValCnh.Text = MotoristaAtual("validade_cnh")
                .TxtValAntt.Text = MotoristaAtual("validade_antt")
            End With
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar pesquisar o motorista.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' doc_valid gets the number of drivers that already have the CPF or the CNH of the form.
    ''' </summary>
    Public Sub verifica_doc()
        Try
            db_con.Open()
            ' A single count covers both documents, so a match on either one counts.
            Dim comand As New MySqlCommand("SELECT COUNT(*) FROM cd_motorista WHERE cpf=@cpf OR cnh=@cnh", db_con)
            comand.Parameters.AddWithValue("@cpf", Cad_Motorista.TxtCPF.Text)
            comand.Parameters.AddWithValue("@cnh", Cad_Motorista.TxtCNH.Text)
            doc_valid = CInt(comand.ExecuteScalar())
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar verificar os documentos.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            db_con.Close()
        End Try
    End Sub

    Public Sub S_Motorista()
        Try
            With Cad_Motorista
                Dim adaptador As New movedbDataSetTableAdapters.cd_motoristaTableAdapter
                ' The typed Insert takes only name, CPF, phone, CNH and Nothing.
                ' PGravaDadosMotorista then writes the remaining fields.
                adaptador.Insert(.TxtNome.Text, .TxtCPF.Text, .TxtTelefone.Text, .TxtCNH.Text, Nothing)
                ' The row is found by CPF because verifica_doc just found no other driver with it,
                ' so this update reaches the new row. If it throws, the inserted row stays and the
                ' error message shows.
                PGravaDadosMotorista("cpf", .TxtCPF.Text)
            End With
            MsgBox("Motorista cadastrado com sucesso!", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar cadastrar o motorista.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the changes of the driver loaded by the last search.
    ''' </summary>
    Public Sub EditarMotorista()
        Try
            With Cad_Motorista
                Dim adaptador As New movedbDataSetTableAdapters.cd_motoristaTableAdapter
                ' New values come first, then the id, CPF, phone and CNH from MotoristaAtual as
                ' loaded, not from the form. With no driver loaded, MotoristaAtual is Nothing and
                ' the Catch reports the exception.
                adaptador.Update(.TxtNome.Text, .TxtCPF.Text, .TxtTelefone.Text, .TxtCNH.Text, Nothing, MotoristaAtual("id"),
                                 MotoristaAtual("cpf"), MotoristaAtual("telefone"), MotoristaAtual("cnh"))
                ' Matching by id keeps this update on the same row even when the CPF was just
                ' changed.
                PGravaDadosMotorista("id", MotoristaAtual("id"))
            End With
            MsgBox("Motorista alterado com sucesso!", MsgBoxStyle.Information)
            carrega_moto()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar alterar o motorista.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Public Sub Del_Motorista()
        Try
            Dim adaptador As New movedbDataSetTableAdapters.cd_motoristaTableAdapter
            ' All arguments come from the row as loaded, so edits typed in the form do not change
            ' which row is deleted.
            adaptador.Delete(MotoristaAtual("id"), MotoristaAtual("cpf"), MotoristaAtual("telefone"), MotoristaAtual("cnh"))
            MsgBox("Motorista excluído com sucesso!", MsgBoxStyle.Information)
            ' limpar_mot clears MotoristaAtual, so another edit or delete needs a new search
            ' first.
            limpar_mot()
            carrega_moto2()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar excluir o motorista.:" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the fields that cd_motoristaTableAdapter does not hold, for the driver whose column
    ''' holds the value.
    ''' </summary>
    Private Sub PGravaDadosMotorista(coluna As String, valor As Object)
        ' There is no Catch, so errors reach the caller's Catch after Finally closes db_con.
        Try
            db_con.Open()
            ' The column name is concatenated into the SQL; callers pass only "cpf" or "id". The
            ' value is sent as a parameter.
            Dim comand As New MySqlCommand("UPDATE cd_motorista SET restricao=@restricao, advertencias=@advertencias, obs=@obs, " &
                "antt=@antt, validade_cnh=@validade_cnh, validade_antt=@validade_antt WHERE " & coluna & "=@valor", db_con)
            With Cad_Motorista
                comand.Parameters.AddWithValue("@restricao", .cmResticao.Text)
                comand.Parameters.AddWithValue("@advertencias", .quant_adv.Value)
                comand.Parameters.AddWithValue("@obs", .obs_moto.Text)
                comand.Parameters.AddWithValue("@antt", .TxtANTT.Text)
                comand.Parameters.AddWithValue("@validade_cnh", .TxtValCnh.Text)
                comand.Parameters.AddWithValue("@validade_antt", .TxtValAntt.Text)
            End With
            comand.Parameters.AddWithValue("@valor", valor)
            comand.ExecuteNonQuery()
        Finally
            db_con.Close()
        End Try
    End Sub

    Public Sub limpar_mot()
        ' Clearing the row means EditarMotorista and Del_Motorista fail into their Catch until a
        ' new search loads a driver.
        MotoristaAtual = Nothing
        With Cad_Motorista
            .TxtNome.Text = ""
            .TxtTelefone.Text = ""
            .TxtCPF.Text = ""
            .TxtCNH.Text = ""
            .cmResticao.Text = ""
            .quant_adv.Value = 0
            .obs_moto.Text = ""
            .TxtANTT.Text = ""
            .TxtValCnh.Text = ""
            .TxtValAntt.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' The password as cd_loguin keeps it: "salt:hash" in base64 (49 characters), the hash made by
    ''' PBKDF2 with SHA-256 from the password and a new random salt, or from the salt given.
    ''' </summary>
    Public Function FHashSenha(senha As String, Optional sal As Byte() = Nothing) As String
        If sal Is Nothing Then
            ' A 16-byte salt, filled with cryptographic random bytes when no salt is passed.
            sal = New Byte(15) {}
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(sal)
        End If
        ' 10000 iterations of PBKDF2 over SHA-256, producing 18 bytes of hash.
        Using derivacao As New Security.Cryptography.Rfc2898DeriveBytes(senha, sal, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            ' 16 bytes encode to 24 base64 characters with padding, and 18 bytes to 24 without. So
            ' 24 + 1 + 24 = 49, and the colon sits at index 24.
            Return Convert.ToBase64String(sal) & ":" & Convert.ToBase64String(derivacao.GetBytes(18))
        End Using
    End Function

    ''' <summary>
    ''' True when the password typed is the one kept. A password kept before FHashSenha, in plain
    ''' text, is compared as it is.
    ''' </summary>
    Public Function FSenhaConfere(senha As String, guardada As String) As Boolean
        ' Anything not shaped like 49 characters with a colon at index 24 is compared as plain
        ' text. A plain password that happens to have that shape goes on to base64 decoding, which
        ' throws to the caller if its first 24 characters are not valid base64.
        If guardada.Length <> 49 OrElse guardada(24) <> ":"c Then Return senha = guardada
        ' Hashing the typed password with the stored salt reproduces the exact stored string only
        ' when the derived bytes are equal.
        Return FHashSenha(senha, Convert.FromBase64String(guardada.Substring(0, 24))) = guardada
    End Function
End Module
