<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.BtnCacelar = New System.Windows.Forms.Button()
    Me.BtnOk = New System.Windows.Forms.Button()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.TextSenha = New System.Windows.Forms.TextBox()
    Me.TextLoguin = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
    Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Panel1.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
    Me.Panel1.Controls.Add(Me.PictureBox1)
    Me.Panel1.Controls.Add(Me.BtnCacelar)
    Me.Panel1.Controls.Add(Me.BtnOk)
    Me.Panel1.Controls.Add(Me.Label3)
    Me.Panel1.Controls.Add(Me.TextSenha)
    Me.Panel1.Controls.Add(Me.TextLoguin)
    Me.Panel1.Controls.Add(Me.Label2)
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Controls.Add(Me.ShapeContainer1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(431, 189)
    Me.Panel1.TabIndex = 0
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(188, 189)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox1.TabIndex = 7
    Me.PictureBox1.TabStop = False
    '
    'BtnCacelar
    '
    Me.BtnCacelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnCacelar.Location = New System.Drawing.Point(274, 148)
    Me.BtnCacelar.Name = "BtnCacelar"
    Me.BtnCacelar.Size = New System.Drawing.Size(75, 23)
    Me.BtnCacelar.TabIndex = 4
    Me.BtnCacelar.Text = "Cancelar"
    Me.BtnCacelar.UseVisualStyleBackColor = True
    '
    'BtnOk
    '
    Me.BtnOk.Location = New System.Drawing.Point(193, 148)
    Me.BtnOk.Name = "BtnOk"
    Me.BtnOk.Size = New System.Drawing.Size(75, 23)
    Me.BtnOk.TabIndex = 3
    Me.BtnOk.Text = "Entrar"
    Me.BtnOk.UseVisualStyleBackColor = True
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Maroon
    Me.Label3.Location = New System.Drawing.Point(222, 10)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(164, 20)
    Me.Label3.TabIndex = 5
    Me.Label3.Text = "Controle de acesso"
    '
    'TextSenha
    '
    Me.TextSenha.Location = New System.Drawing.Point(194, 108)
    Me.TextSenha.Name = "TextSenha"
    Me.TextSenha.Size = New System.Drawing.Size(210, 20)
    Me.TextSenha.TabIndex = 2
    Me.TextSenha.UseSystemPasswordChar = True
    '
    'TextLoguin
    '
    Me.TextLoguin.Location = New System.Drawing.Point(194, 69)
    Me.TextLoguin.Name = "TextLoguin"
    Me.TextLoguin.Size = New System.Drawing.Size(210, 20)
    Me.TextLoguin.TabIndex = 1
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(191, 92)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(47, 16)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "Senha"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(191, 53)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(41, 16)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "Login"
    '
    'ShapeContainer1
    '
    Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
    Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer1.Name = "ShapeContainer1"
    Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
    Me.ShapeContainer1.Size = New System.Drawing.Size(431, 189)
    Me.ShapeContainer1.TabIndex = 6
    Me.ShapeContainer1.TabStop = False
    '
    'LineShape1
    '
    Me.LineShape1.Name = "LineShape1"
    Me.LineShape1.X1 = 194
    Me.LineShape1.X2 = 401
    Me.LineShape1.Y1 = 31
    Me.LineShape1.Y2 = 31
    '
    'Login
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(431, 189)
    Me.Controls.Add(Me.Panel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "Login"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Loguin"
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents BtnCacelar As System.Windows.Forms.Button
  Friend WithEvents BtnOk As System.Windows.Forms.Button
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents TextSenha As System.Windows.Forms.TextBox
  Friend WithEvents TextLoguin As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
  Friend WithEvents PictureBox1 As PictureBox
End Class
