<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cad_Motorista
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cad_Motorista))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtCNH = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtValAntt = New System.Windows.Forms.MaskedTextBox()
        Me.TxtValCnh = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtANTT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.label_obs = New System.Windows.Forms.Label()
        Me.obs_moto = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.quant_adv = New System.Windows.Forms.NumericUpDown()
        Me.cmResticao = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TxtNome = New System.Windows.Forms.ComboBox()
        Me.TxtCPF = New System.Windows.Forms.MaskedTextBox()
        Me.TxtTelefone = New System.Windows.Forms.MaskedTextBox()
        Me.tmrUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Button1 = New System.Windows.Forms.ToolStripButton()
        Me.Button2 = New System.Windows.Forms.ToolStripButton()
        Me.Button3 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.quant_adv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome do Motorista"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Telefone"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "CPF"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "CNH"
        '
        'TxtCNH
        '
        Me.TxtCNH.Location = New System.Drawing.Point(9, 172)
        Me.TxtCNH.Name = "TxtCNH"
        Me.TxtCNH.Size = New System.Drawing.Size(130, 20)
        Me.TxtCNH.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtValAntt)
        Me.GroupBox1.Controls.Add(Me.TxtValCnh)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtANTT)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.label_obs)
        Me.GroupBox1.Controls.Add(Me.obs_moto)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.quant_adv)
        Me.GroupBox1.Controls.Add(Me.cmResticao)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TxtNome)
        Me.GroupBox1.Controls.Add(Me.TxtCPF)
        Me.GroupBox1.Controls.Add(Me.TxtTelefone)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtCNH)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(445, 448)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informações do motorista"
        '
        'TxtValAntt
        '
        Me.TxtValAntt.Enabled = False
        Me.TxtValAntt.Location = New System.Drawing.Point(9, 309)
        Me.TxtValAntt.Mask = "00/00/0000"
        Me.TxtValAntt.Name = "TxtValAntt"
        Me.TxtValAntt.Size = New System.Drawing.Size(91, 20)
        Me.TxtValAntt.TabIndex = 20
        Me.TxtValAntt.ValidatingType = GetType(Date)
        '
        'TxtValCnh
        '
        Me.TxtValCnh.Location = New System.Drawing.Point(9, 220)
        Me.TxtValCnh.Mask = "00/00/0000"
        Me.TxtValCnh.Name = "TxtValCnh"
        Me.TxtValCnh.Size = New System.Drawing.Size(91, 20)
        Me.TxtValCnh.TabIndex = 19
        Me.TxtValCnh.ValidatingType = GetType(Date)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Val. ANTT"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 18)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Val. CNH"
        '
        'TxtANTT
        '
        Me.TxtANTT.Enabled = False
        Me.TxtANTT.Location = New System.Drawing.Point(9, 265)
        Me.TxtANTT.Name = "TxtANTT"
        Me.TxtANTT.Size = New System.Drawing.Size(130, 20)
        Me.TxtANTT.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 244)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "ANTT"
        '
        'label_obs
        '
        Me.label_obs.AutoSize = True
        Me.label_obs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_obs.Location = New System.Drawing.Point(227, 72)
        Me.label_obs.Name = "label_obs"
        Me.label_obs.Size = New System.Drawing.Size(48, 18)
        Me.label_obs.TabIndex = 12
        Me.label_obs.Text = "OBS.:"
        '
        'obs_moto
        '
        Me.obs_moto.Location = New System.Drawing.Point(230, 93)
        Me.obs_moto.Multiline = True
        Me.obs_moto.Name = "obs_moto"
        Me.obs_moto.Size = New System.Drawing.Size(206, 349)
        Me.obs_moto.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 332)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Quant. Adv"
        '
        'quant_adv
        '
        Me.quant_adv.Location = New System.Drawing.Point(9, 353)
        Me.quant_adv.Name = "quant_adv"
        Me.quant_adv.Size = New System.Drawing.Size(31, 20)
        Me.quant_adv.TabIndex = 9
        '
        'cmResticao
        '
        Me.cmResticao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmResticao.FormattingEnabled = True
        Me.cmResticao.Items.AddRange(New Object() {"Advertência", "Restrição de entrada", "Não"})
        Me.cmResticao.Location = New System.Drawing.Point(9, 397)
        Me.cmResticao.Name = "cmResticao"
        Me.cmResticao.Size = New System.Drawing.Size(130, 21)
        Me.cmResticao.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 376)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 18)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Restrição"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(106, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(21, 20)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TxtNome
        '
        Me.TxtNome.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TxtNome.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TxtNome.FormattingEnabled = True
        Me.TxtNome.Location = New System.Drawing.Point(9, 39)
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(208, 21)
        Me.TxtNome.TabIndex = 5
        '
        'TxtCPF
        '
        Me.TxtCPF.Location = New System.Drawing.Point(9, 128)
        Me.TxtCPF.Mask = "999,999,999-99"
        Me.TxtCPF.Name = "TxtCPF"
        Me.TxtCPF.Size = New System.Drawing.Size(91, 20)
        Me.TxtCPF.TabIndex = 3
        '
        'TxtTelefone
        '
        Me.TxtTelefone.Location = New System.Drawing.Point(9, 84)
        Me.TxtTelefone.Mask = "(99) 00000-0000"
        Me.TxtTelefone.Name = "TxtTelefone"
        Me.TxtTelefone.Size = New System.Drawing.Size(91, 20)
        Me.TxtTelefone.TabIndex = 2
        '
        'tmrUpdate
        '
        Me.tmrUpdate.Enabled = True
        Me.tmrUpdate.Interval = 500
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Button1, Me.Button2, Me.Button3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(478, 25)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 22)
        Me.Button1.Text = "Salvar"
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 22)
        Me.Button2.Text = "Editar"
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 22)
        Me.Button3.Text = "Excluir"
        '
        'Cad_Motorista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 488)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Cad_Motorista"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Motorista"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.quant_adv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtCNH As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TxtCPF As MaskedTextBox
    Friend WithEvents TxtTelefone As MaskedTextBox
    Friend WithEvents tmrUpdate As Timer
    Friend WithEvents TxtNome As ComboBox
    Friend WithEvents Button4 As Button
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents Button1 As ToolStripButton
    Friend WithEvents Button2 As ToolStripButton
    Friend WithEvents Button3 As ToolStripButton
    Friend WithEvents cmResticao As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents quant_adv As NumericUpDown
    Friend WithEvents label_obs As Label
    Friend WithEvents obs_moto As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtANTT As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtValAntt As MaskedTextBox
    Friend WithEvents TxtValCnh As MaskedTextBox
End Class
