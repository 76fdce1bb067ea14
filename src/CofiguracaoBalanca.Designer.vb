<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CofiguracaoBalanca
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnSalva = New System.Windows.Forms.Button()
        Me.TextModBalanca = New System.Windows.Forms.TextBox()
        Me.TextFundoEscala = New System.Windows.Forms.TextBox()
        Me.TextEscala = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CbxCom = New System.Windows.Forms.ComboBox()
        Me.CbxVelo = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CbxVelo)
        Me.GroupBox1.Controls.Add(Me.CbxCom)
        Me.GroupBox1.Controls.Add(Me.BtnSalva)
        Me.GroupBox1.Controls.Add(Me.TextModBalanca)
        Me.GroupBox1.Controls.Add(Me.TextFundoEscala)
        Me.GroupBox1.Controls.Add(Me.TextEscala)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 216)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuração de porta e calibragem da balnça"
        '
        'BtnSalva
        '
        Me.BtnSalva.Location = New System.Drawing.Point(91, 173)
        Me.BtnSalva.Name = "BtnSalva"
        Me.BtnSalva.Size = New System.Drawing.Size(75, 23)
        Me.BtnSalva.TabIndex = 6
        Me.BtnSalva.Text = "Salvar"
        Me.BtnSalva.UseVisualStyleBackColor = True
        '
        'TextModBalanca
        '
        Me.TextModBalanca.Location = New System.Drawing.Point(19, 137)
        Me.TextModBalanca.Name = "TextModBalanca"
        Me.TextModBalanca.Size = New System.Drawing.Size(239, 20)
        Me.TextModBalanca.TabIndex = 5
        '
        'TextFundoEscala
        '
        Me.TextFundoEscala.Location = New System.Drawing.Point(149, 93)
        Me.TextFundoEscala.Name = "TextFundoEscala"
        Me.TextFundoEscala.Size = New System.Drawing.Size(76, 20)
        Me.TextFundoEscala.TabIndex = 4
        '
        'TextEscala
        '
        Me.TextEscala.Location = New System.Drawing.Point(19, 93)
        Me.TextEscala.Name = "TextEscala"
        Me.TextEscala.Size = New System.Drawing.Size(76, 20)
        Me.TextEscala.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Modelo das Bamças"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(146, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Fundo de escala"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Escala"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(146, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Velo. Com"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Porta Com"
        '
        'CbxCom
        '
        Me.CbxCom.FormattingEnabled = True
        Me.CbxCom.Location = New System.Drawing.Point(19, 42)
        Me.CbxCom.Name = "CbxCom"
        Me.CbxCom.Size = New System.Drawing.Size(74, 21)
        Me.CbxCom.TabIndex = 7
        '
        'CbxVelo
        '
        Me.CbxVelo.FormattingEnabled = True
        Me.CbxVelo.Items.AddRange(New Object() {"9600", "38400", "57600", "115200"})
        Me.CbxVelo.Location = New System.Drawing.Point(149, 42)
        Me.CbxVelo.Name = "CbxVelo"
        Me.CbxVelo.Size = New System.Drawing.Size(74, 21)
        Me.CbxVelo.TabIndex = 8
        '
        'CofiguracaoBalanca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(278, 221)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CofiguracaoBalanca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cofiguracao Da Balanca"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnSalva As System.Windows.Forms.Button
    Friend WithEvents TextModBalanca As System.Windows.Forms.TextBox
    Friend WithEvents TextFundoEscala As System.Windows.Forms.TextBox
    Friend WithEvents TextEscala As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CbxCom As System.Windows.Forms.ComboBox
    Friend WithEvents CbxVelo As System.Windows.Forms.ComboBox
End Class
