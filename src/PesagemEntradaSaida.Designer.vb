<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PesagemEntradaSaida
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnNovo = New System.Windows.Forms.ToolStripButton()
        Me.BtnSalvar = New System.Windows.Forms.ToolStripButton()
        Me.LblMsg1 = New System.Windows.Forms.Label()
        Me.Lbl_situação = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextTicket = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextPlaca = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextPlacaCavalo = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextMotorista = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CbxProdMaterial = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CbxFornCliente = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CbxCorretora = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CbxLote = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CbxTransportador = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtDestino = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextNotafiscal = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextPesoNotafiscal = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextPesoBruto = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextTara = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextPesoReal = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextPesoLiquido = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextPesoLiquidoCorrigido = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextDiferença = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextObs = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioCheio = New System.Windows.Forms.RadioButton()
        Me.RadioVazil = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioBalanca1 = New System.Windows.Forms.RadioButton()
        Me.RadioBalanca2 = New System.Windows.Forms.RadioButton()
        Me.DgvPesagens = New System.Windows.Forms.DataGridView()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DgvPesagens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNovo, Me.BtnSalvar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(900, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'BtnNovo
        '
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Text = "Novo"
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Text = "Salvar"
        '
        'LblMsg1
        '
        Me.LblMsg1.AutoSize = True
        Me.LblMsg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LblMsg1.Location = New System.Drawing.Point(250, 32)
        Me.LblMsg1.Name = "LblMsg1"
        Me.LblMsg1.Text = "1º pesagem"
        '
        'Lbl_situação
        '
        Me.Lbl_situação.AutoSize = True
        Me.Lbl_situação.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Lbl_situação.ForeColor = System.Drawing.Color.Red
        Me.Lbl_situação.Location = New System.Drawing.Point(450, 32)
        Me.Lbl_situação.Name = "Lbl_situação"
        Me.Lbl_situação.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Ticket"
        '
        'TextTicket
        '
        Me.TextTicket.ReadOnly = True
        Me.TextTicket.Location = New System.Drawing.Point(137, 65)
        Me.TextTicket.Name = "TextTicket"
        Me.TextTicket.Size = New System.Drawing.Size(150, 20)
        Me.TextTicket.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Data entrada"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(137, 95)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Data saída"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(137, 125)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Placa *"
        '
        'TextPlaca
        '
        Me.TextPlaca.Mask = "AAA-0000"
        Me.TextPlaca.Location = New System.Drawing.Point(137, 155)
        Me.TextPlaca.Name = "TextPlaca"
        Me.TextPlaca.Size = New System.Drawing.Size(150, 20)
        Me.TextPlaca.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 188)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Placa cavalo *"
        '
        'TextPlacaCavalo
        '
        Me.TextPlacaCavalo.Mask = "AAA-0000"
        Me.TextPlacaCavalo.Location = New System.Drawing.Point(137, 185)
        Me.TextPlacaCavalo.Name = "TextPlacaCavalo"
        Me.TextPlacaCavalo.Size = New System.Drawing.Size(150, 20)
        Me.TextPlacaCavalo.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Motorista *"
        '
        'TextMotorista
        '
        Me.TextMotorista.Location = New System.Drawing.Point(137, 215)
        Me.TextMotorista.Name = "TextMotorista"
        Me.TextMotorista.Size = New System.Drawing.Size(150, 20)
        Me.TextMotorista.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Produto/Material *"
        '
        'CbxProdMaterial
        '
        Me.CbxProdMaterial.Location = New System.Drawing.Point(137, 245)
        Me.CbxProdMaterial.Name = "CbxProdMaterial"
        Me.CbxProdMaterial.Size = New System.Drawing.Size(150, 20)
        Me.CbxProdMaterial.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 278)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Fornecedor/Cliente *"
        '
        'CbxFornCliente
        '
        Me.CbxFornCliente.Location = New System.Drawing.Point(137, 275)
        Me.CbxFornCliente.Name = "CbxFornCliente"
        Me.CbxFornCliente.Size = New System.Drawing.Size(150, 20)
        Me.CbxFornCliente.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 308)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Corretora *"
        '
        'CbxCorretora
        '
        Me.CbxCorretora.Location = New System.Drawing.Point(137, 305)
        Me.CbxCorretora.Name = "CbxCorretora"
        Me.CbxCorretora.Size = New System.Drawing.Size(150, 20)
        Me.CbxCorretora.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 338)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Lote"
        '
        'CbxLote
        '
        Me.CbxLote.Location = New System.Drawing.Point(137, 335)
        Me.CbxLote.Name = "CbxLote"
        Me.CbxLote.Size = New System.Drawing.Size(150, 20)
        Me.CbxLote.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(312, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Transportador *"
        '
        'CbxTransportador
        '
        Me.CbxTransportador.Location = New System.Drawing.Point(437, 65)
        Me.CbxTransportador.Name = "CbxTransportador"
        Me.CbxTransportador.Size = New System.Drawing.Size(150, 20)
        Me.CbxTransportador.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(312, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Destino *"
        '
        'TxtDestino
        '
        Me.TxtDestino.Items.AddRange(New Object() {"FÁBRICA", "ARMAZÉM"})
        Me.TxtDestino.Location = New System.Drawing.Point(437, 95)
        Me.TxtDestino.Name = "TxtDestino"
        Me.TxtDestino.Size = New System.Drawing.Size(150, 20)
        Me.TxtDestino.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(312, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Nota fiscal *"
        '
        'TextNotafiscal
        '
        Me.TextNotafiscal.Location = New System.Drawing.Point(437, 125)
        Me.TextNotafiscal.Name = "TextNotafiscal"
        Me.TextNotafiscal.Size = New System.Drawing.Size(150, 20)
        Me.TextNotafiscal.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(312, 158)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Peso nota fiscal"
        '
        'TextPesoNotafiscal
        '
        Me.TextPesoNotafiscal.Location = New System.Drawing.Point(437, 155)
        Me.TextPesoNotafiscal.Name = "TextPesoNotafiscal"
        Me.TextPesoNotafiscal.Size = New System.Drawing.Size(150, 20)
        Me.TextPesoNotafiscal.TabIndex = 14
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(312, 188)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Peso bruto"
        '
        'TextPesoBruto
        '
        Me.TextPesoBruto.ReadOnly = True
        Me.TextPesoBruto.Location = New System.Drawing.Point(437, 185)
        Me.TextPesoBruto.Name = "TextPesoBruto"
        Me.TextPesoBruto.Size = New System.Drawing.Size(150, 20)
        Me.TextPesoBruto.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(312, 218)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Tara"
        '
        'TextTara
        '
        Me.TextTara.ReadOnly = True
        Me.TextTara.Location = New System.Drawing.Point(437, 215)
        Me.TextTara.Name = "TextTara"
        Me.TextTara.Size = New System.Drawing.Size(150, 20)
        Me.TextTara.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(312, 248)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Peso da 2º pesagem"
        '
        'TextPesoReal
        '
        Me.TextPesoReal.ReadOnly = True
        Me.TextPesoReal.Location = New System.Drawing.Point(437, 245)
        Me.TextPesoReal.Name = "TextPesoReal"
        Me.TextPesoReal.Size = New System.Drawing.Size(150, 20)
        Me.TextPesoReal.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(312, 278)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Peso líquido"
        '
        'TextPesoLiquido
        '
        Me.TextPesoLiquido.ReadOnly = True
        Me.TextPesoLiquido.Location = New System.Drawing.Point(437, 275)
        Me.TextPesoLiquido.Name = "TextPesoLiquido"
        Me.TextPesoLiquido.Size = New System.Drawing.Size(150, 20)
        Me.TextPesoLiquido.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(312, 308)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Peso líq. corrigido"
        '
        'TextPesoLiquidoCorrigido
        '
        Me.TextPesoLiquidoCorrigido.ReadOnly = True
        Me.TextPesoLiquidoCorrigido.Location = New System.Drawing.Point(437, 305)
        Me.TextPesoLiquidoCorrigido.Name = "TextPesoLiquidoCorrigido"
        Me.TextPesoLiquidoCorrigido.Size = New System.Drawing.Size(150, 20)
        Me.TextPesoLiquidoCorrigido.TabIndex = 19
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(312, 338)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Diferença (%)"
        '
        'TextDiferença
        '
        Me.TextDiferença.ReadOnly = True
        Me.TextDiferença.Location = New System.Drawing.Point(437, 335)
        Me.TextDiferença.Name = "TextDiferença"
        Me.TextDiferença.Size = New System.Drawing.Size(150, 20)
        Me.TextDiferença.TabIndex = 20
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(612, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Observação"
        '
        'TextObs
        '
        Me.TextObs.Location = New System.Drawing.Point(612, 88)
        Me.TextObs.Multiline = True
        Me.TextObs.Name = "TextObs"
        Me.TextObs.Size = New System.Drawing.Size(270, 80)
        Me.TextObs.TabIndex = 30
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioCheio)
        Me.GroupBox1.Controls.Add(Me.RadioVazil)
        Me.GroupBox1.Location = New System.Drawing.Point(612, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 60)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Veículo *"
        '
        'RadioCheio
        '
        Me.RadioCheio.AutoSize = True
        Me.RadioCheio.Location = New System.Drawing.Point(15, 25)
        Me.RadioCheio.Name = "RadioCheio"
        Me.RadioCheio.Text = "Cheio"
        '
        'RadioVazil
        '
        Me.RadioVazil.AutoSize = True
        Me.RadioVazil.Location = New System.Drawing.Point(135, 25)
        Me.RadioVazil.Name = "RadioVazil"
        Me.RadioVazil.Text = "Vazio"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioBalanca1)
        Me.GroupBox2.Controls.Add(Me.RadioBalanca2)
        Me.GroupBox2.Location = New System.Drawing.Point(612, 250)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 60)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Balança"
        '
        'RadioBalanca1
        '
        Me.RadioBalanca1.AutoSize = True
        Me.RadioBalanca1.Location = New System.Drawing.Point(15, 25)
        Me.RadioBalanca1.Name = "RadioBalanca1"
        Me.RadioBalanca1.Text = "Balança 1"
        '
        'RadioBalanca2
        '
        Me.RadioBalanca2.AutoSize = True
        Me.RadioBalanca2.Location = New System.Drawing.Point(135, 25)
        Me.RadioBalanca2.Name = "RadioBalanca2"
        Me.RadioBalanca2.Text = "Balança 2"
        '
        'DgvPesagens
        '
        Me.DgvPesagens.AllowUserToAddRows = False
        Me.DgvPesagens.AllowUserToDeleteRows = False
        Me.DgvPesagens.Location = New System.Drawing.Point(12, 375)
        Me.DgvPesagens.Name = "DgvPesagens"
        Me.DgvPesagens.ReadOnly = True
        Me.DgvPesagens.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvPesagens.Size = New System.Drawing.Size(870, 200)
        Me.DgvPesagens.TabIndex = 40
        '
        'PesagemEntradaSaida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 590)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.LblMsg1)
        Me.Controls.Add(Me.Lbl_situação)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextTicket)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextPlaca)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextPlacaCavalo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextMotorista)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CbxProdMaterial)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CbxFornCliente)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CbxCorretora)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CbxLote)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CbxTransportador)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtDestino)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextNotafiscal)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextPesoNotafiscal)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextPesoBruto)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextTara)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextPesoReal)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextPesoLiquido)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextPesoLiquidoCorrigido)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextDiferença)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextObs)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DgvPesagens)
        Me.Name = "PesagemEntradaSaida"
        Me.Text = "Pesagem de entrada e saída"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DgvPesagens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnNovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents LblMsg1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_situação As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextTicket As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextPlaca As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextPlacaCavalo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextMotorista As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CbxProdMaterial As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CbxFornCliente As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CbxCorretora As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CbxLote As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CbxTransportador As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtDestino As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextNotafiscal As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextPesoNotafiscal As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextPesoBruto As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextTara As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextPesoReal As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextPesoLiquido As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextPesoLiquidoCorrigido As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextDiferença As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextObs As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioCheio As System.Windows.Forms.RadioButton
    Friend WithEvents RadioVazil As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioBalanca1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBalanca2 As System.Windows.Forms.RadioButton
    Friend WithEvents DgvPesagens As System.Windows.Forms.DataGridView
End Class
