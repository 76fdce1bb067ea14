<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CadUsuario
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CbxTipoUsuario = New System.Windows.Forms.ComboBox()
        Me.TextSenha = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextCodigo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextLoguin = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnNovo = New System.Windows.Forms.Button()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnSalvaEditar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnListaUsuario = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CbxTipoUsuario)
        Me.Panel1.Controls.Add(Me.TextSenha)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextCodigo)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextLoguin)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 217)
        Me.Panel1.TabIndex = 0
        '
        'CbxTipoUsuario
        '
        Me.CbxTipoUsuario.FormattingEnabled = True
        Me.CbxTipoUsuario.Items.AddRange(New Object() {"Administrador", "Padrão", "Operador", "Cdn", "Fabrica"})
        Me.CbxTipoUsuario.Location = New System.Drawing.Point(13, 188)
        Me.CbxTipoUsuario.Name = "CbxTipoUsuario"
        Me.CbxTipoUsuario.Size = New System.Drawing.Size(121, 21)
        Me.CbxTipoUsuario.TabIndex = 3
        '
        'TextSenha
        '
        Me.TextSenha.Location = New System.Drawing.Point(13, 140)
        Me.TextSenha.Name = "TextSenha"
        Me.TextSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextSenha.Size = New System.Drawing.Size(145, 20)
        Me.TextSenha.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Tipo de usuário"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Senha"
        '
        'TextCodigo
        '
        Me.TextCodigo.BackColor = System.Drawing.SystemColors.Control
        Me.TextCodigo.Enabled = False
        Me.TextCodigo.Location = New System.Drawing.Point(13, 56)
        Me.TextCodigo.Name = "TextCodigo"
        Me.TextCodigo.Size = New System.Drawing.Size(73, 20)
        Me.TextCodigo.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Código"
        '
        'TextLoguin
        '
        Me.TextLoguin.Location = New System.Drawing.Point(13, 98)
        Me.TextLoguin.Name = "TextLoguin"
        Me.TextLoguin.Size = New System.Drawing.Size(224, 20)
        Me.TextLoguin.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Loguin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cadastro de usuário"
        '
        'BtnNovo
        '
        Me.BtnNovo.Location = New System.Drawing.Point(12, 233)
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Size = New System.Drawing.Size(100, 25)
        Me.BtnNovo.TabIndex = 1
        Me.BtnNovo.Text = "Novo"
        Me.BtnNovo.UseVisualStyleBackColor = True
        '
        'BtnExcluir
        '
        Me.BtnExcluir.Location = New System.Drawing.Point(12, 264)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(100, 25)
        Me.BtnExcluir.TabIndex = 2
        Me.BtnExcluir.Text = "Excluir"
        Me.BtnExcluir.UseVisualStyleBackColor = True
        '
        'BtnSalvaEditar
        '
        Me.BtnSalvaEditar.Location = New System.Drawing.Point(118, 233)
        Me.BtnSalvaEditar.Name = "BtnSalvaEditar"
        Me.BtnSalvaEditar.Size = New System.Drawing.Size(100, 25)
        Me.BtnSalvaEditar.TabIndex = 3
        Me.BtnSalvaEditar.Text = "Salvar/Editar"
        Me.BtnSalvaEditar.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(118, 264)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(100, 25)
        Me.BtnCancelar.TabIndex = 2
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnListaUsuario
        '
        Me.BtnListaUsuario.Location = New System.Drawing.Point(222, 233)
        Me.BtnListaUsuario.Name = "BtnListaUsuario"
        Me.BtnListaUsuario.Size = New System.Drawing.Size(70, 56)
        Me.BtnListaUsuario.TabIndex = 3
        Me.BtnListaUsuario.Text = "Lista de Usuários"
        Me.BtnListaUsuario.UseVisualStyleBackColor = True
        '
        'CadUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(297, 299)
        Me.Controls.Add(Me.BtnListaUsuario)
        Me.Controls.Add(Me.BtnSalvaEditar)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.BtnNovo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CadUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Usuário"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents CbxTipoUsuario As ComboBox
    Friend WithEvents TextSenha As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextLoguin As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnNovo As Button
    Friend WithEvents BtnExcluir As Button
    Friend WithEvents BtnSalvaEditar As Button
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents BtnListaUsuario As Button
    Friend WithEvents TextCodigo As TextBox
    Friend WithEvents Label5 As Label
End Class
