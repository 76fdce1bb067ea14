<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.btnCadastro = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotoristasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdPesagem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdDescarga = New System.Windows.Forms.ToolStripMenuItem()
        Me.PesquisarTiketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnRelatorio = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelatorioPesagemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.infoNome = New System.Windows.Forms.ToolStripMenuItem()
        Me.infoSobrenome = New System.Windows.Forms.ToolStripMenuItem()
        Me.infoCargo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCadastro, Me.Separator2, Me.cmdPesagem, Me.cmdDescarga, Me.PesquisarTiketToolStripMenuItem, Me.Separator3, Me.btnRelatorio, Me.ToolStripMenuItem7, Me.ToolStripMenuItem3, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'btnCadastro
        '
        Me.btnCadastro.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.MotoristasToolStripMenuItem})
        Me.btnCadastro.Name = "btnCadastro"
        Me.btnCadastro.Text = "Cadastro"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Text = "Usuários"
        '
        'MotoristasToolStripMenuItem
        '
        Me.MotoristasToolStripMenuItem.Name = "MotoristasToolStripMenuItem"
        Me.MotoristasToolStripMenuItem.Text = "Motoristas"
        '
        'Separator2
        '
        Me.Separator2.Name = "Separator2"
        '
        'cmdPesagem
        '
        Me.cmdPesagem.Name = "cmdPesagem"
        Me.cmdPesagem.Text = "Pesagem"
        '
        'cmdDescarga
        '
        Me.cmdDescarga.Name = "cmdDescarga"
        Me.cmdDescarga.Text = "Descarga"
        '
        'PesquisarTiketToolStripMenuItem
        '
        Me.PesquisarTiketToolStripMenuItem.Name = "PesquisarTiketToolStripMenuItem"
        Me.PesquisarTiketToolStripMenuItem.Text = "Pesquisar Ticket"
        '
        'Separator3
        '
        Me.Separator3.Name = "Separator3"
        '
        'btnRelatorio
        '
        Me.btnRelatorio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelatorioPesagemToolStripMenuItem})
        Me.btnRelatorio.Name = "btnRelatorio"
        Me.btnRelatorio.Text = "Relatórios"
        '
        'RelatorioPesagemToolStripMenuItem
        '
        Me.RelatorioPesagemToolStripMenuItem.Name = "RelatorioPesagemToolStripMenuItem"
        Me.RelatorioPesagemToolStripMenuItem.Text = "Relatório de pesagem"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "Balança"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "Configuração da balança"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.infoNome, Me.infoSobrenome, Me.infoCargo})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Usuário"
        '
        'infoNome
        '
        Me.infoNome.Name = "infoNome"
        Me.infoNome.Text = "Nome:"
        '
        'infoSobrenome
        '
        Me.infoSobrenome.Name = "infoSobrenome"
        Me.infoSobrenome.Text = "Sobrenome:"
        '
        'infoCargo
        '
        Me.infoCargo.Name = "infoCargo"
        Me.infoCargo.Text = "Cargo:"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "Sistema"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "Ajuda"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDIParent1"
        Me.Text = "Sistema de Balança"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btnCadastro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotoristasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdPesagem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdDescarga As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesquisarTiketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRelatorio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelatorioPesagemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents infoNome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents infoSobrenome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents infoCargo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
End Class
