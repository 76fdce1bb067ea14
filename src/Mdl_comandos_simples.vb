Imports MySql.Data.MySqlClient
Module Mdl_comandos_simples

    Public Sub PCauculaLiquido()
        Dim Liquido As String
        Dim validacao As Boolean

        If PesagemEntradaSaida.TextPesoReal.Text > PesagemEntradaSaida.TextPesoBruto.Text Then
            ' Net weight is the absolute gap between gross and the second reading. For example,
            ' 30,000 and 12,000 give 18,000 whichever is larger.
            PesoLiquido = CDbl(CStr(PesagemEntradaSaida.TextPesoBruto.Text)) - CDbl(CStr(PesagemEntradaSaida.TextPesoReal.Text))
            PesoLiquido = Math.Abs(PesoLiquido)
            PesagemEntradaSaida.TextPesoLiquido.Text = String.Format("{0: ##0,000}", Math.Abs(PesoLiquido))
            ' The net is read back from the formatted text box, not from PesoLiquido, so the
            ' percentage is computed from the value as displayed.
            Liquido = CDbl(CStr(PesagemEntradaSaida.TextPesoLiquido.Text)) - CDbl(CStr(PesagemEntradaSaida.TextPesoNotafiscal.Text))
            ' Percentage gap from the invoice weight is |net − invoice| / invoice × 100. For
            ' example, a net of 18,000 against an invoice of 18,500 gives −500 / 18,500 × 100 ≈
            ' 2.70. An invoice weight of 0 gives Infinity in Double arithmetic, or NaN when the
            ' net is also 0, rather than an error.
            Diferensareal = CDbl(Liquido) / CDbl(PesagemEntradaSaida.TextPesoNotafiscal.Text) * 100
            Diferensareal = Math.Abs(Diferensareal)
            PesagemEntradaSaida.TextDiferença.Text = String.Format("{0: #0,00}", Math.Abs(Diferensareal))
            ' These run only after the net and difference boxes hold their new values, so anything
            ' they read from the form sees the updated figures.
            Call PEditaPesagem()
            Call PListaPesagenAberta()
            Call PcCarregaPesagem()
        Else
            PesoLiquido = CDbl(CStr(PesagemEntradaSaida.TextPesoBruto.Text)) - CDbl(CStr(PesagemEntradaSaida.TextPesoReal.Text))
            PesagemEntradaSaida.TextPesoLiquido.Text = String.Format("{0: ##0,000}", Math.Abs(PesoLiquido))
            Liquido = CDbl(CStr(PesagemEntradaSaida.TextPesoLiquido.Text)) - CDbl(CStr(PesagemEntradaSaida.TextPesoNotafiscal.Text))
            Diferensareal = CDbl(Liquido) / CDbl(PesagemEntradaSaida.TextPesoNotafiscal.Text) * 100
            Diferensareal = Math.Abs(Diferensareal)
            PesagemEntradaSaida.TextDiferença.Text = String.Format("{0: #0,00}", Math.Abs(Diferensareal))
            Call PEditaPesagem()
            Call PListaPesagenAberta()
            Call PcCarregaPesagem()
        End If
    End Sub

    Public Sub desabilitacampos()

        ' Cdn_operador may still change the plates, and every other role has them locked. The
        ' invoice number stays editable for all roles.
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
    ''' Locks the same fields as the non-operator branch of desabilitacampos, whatever the role.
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
    ''' Resets the form for a fresh first weighing, marks the ticket as "Novo" and re-enables every
    ''' locked field.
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
    ''' Same reset as PlimpaCampoPesagem, but the ticket number is left as it is.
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

    Public Sub PChecaCampoVazil()
        ' If neither radio in a pair is checked, CondVeiculo or Balanca keeps its previous value.
        ' The scale choice is not part of the required-field check below.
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

        ' An empty masked plate box reads as three spaces and a dash, so that text counts as
        ' blank. And binds tighter than Or, so the last clause fails only when neither load radio
        ' is checked.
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
            ChecaCampoOk = False
        Else
            ChecaCampoOk = True
        End If

    End Sub

    ''' <summary>
    ''' Each block sets only the items it names, and anything else keeps its current visibility.
    ''' Administrador and unlisted roles change nothing, and admin_fabrica leaves btnRelatorio as it
    ''' is.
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
            MDIParent1.cmdPesagem.Visible = False
            MDIParent1.PesquisarTiketToolStripMenuItem.Visible = True
            MDIParent1.ToolStripMenuItem9.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Reads nomeUsuario when called, so call it after the user's data is loaded.
    ''' </summary>
    Public Function TextoAjuda()
        MDIParent1.ToolStripMenuItem3.ToolTipText = "Olá " & nomeUsuario & ", Essas são suas informações pessoais."
        MDIParent1.ToolStripMenuItem7.ToolTipText = "Aqui você encontra informações sobre a balança."
        MDIParent1.ToolStripMenuItem12.ToolTipText = "Aqui você encontra informações sobre o sistema."
        MDIParent1.ToolStripMenuItem13.ToolTipText = "Aqui você encontrar ajuda, sobre as funções do software."
    End Function
    ''' <summary>
    ''' Reads the user globals when called, so call it after login has filled them.
    ''' </summary>
    Public Function ChamarInfor()
        MDIParent1.infoNome.Text = "Nome: " & nomeUsuario
        MDIParent1.infoSobrenome.Text = "Sobrenome: " & sobrenomeUsuario
        MDIParent1.infoCargo.Text = "Cargo: " & cargoUsuario
    End Function

    Public Sub ChecarCampoCadMotorista()
        ' Only an empty value or a single space counts as blank. Longer runs of spaces pass.
        If Cad_Motorista.TxtNome.Text = "" Or Cad_Motorista.TxtNome.Text = " " Or _
        Cad_Motorista.TxtCNH.Text = "" Or Cad_Motorista.TxtCNH.Text = " " Or _
        Cad_Motorista.TxtCPF.Text = "" Or Cad_Motorista.TxtCPF.Text = " " Or _
        Cad_Motorista.TxtTelefone.Text = "" Or Cad_Motorista.TxtTelefone.Text = " " Or Cad_Motorista.cmResticao.Text = "" Then
            MsgBox("Por favor preencha todos os campos com informações validas do motorista que você quer cadastrar!", vbOK)
        Else
            Call verifica_doc()
            ' doc_valid must be set by verifica_doc just before this. 0 means no CPF or CNH clash,
            ' and any other value is treated as a duplicate.
            If doc_valid = 0 Then
                Call S_Motorista()
                Call limpar_mot()
            Else
                MsgBox("Esse CPF ou CNH está sendo utilizado!", vbOK)
                ' Only the clashing documents are cleared, and the other fields are kept for a
                ' retry.
                Cad_Motorista.TxtCPF.Text = ""
                Cad_Motorista.TxtCNH.Text = ""
            End If
        End If
    End Sub
End Module
