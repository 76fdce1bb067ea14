<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListaUsuario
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
        Me.DgvUsuarios = New System.Windows.Forms.DataGridView()
        Me.BtnVilUsuarios = New System.Windows.Forms.Button()
        CType(Me.DgvUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgvUsuarios
        '
        Me.DgvUsuarios.AllowUserToAddRows = False
        Me.DgvUsuarios.AllowUserToDeleteRows = False
        Me.DgvUsuarios.BackgroundColor = System.Drawing.Color.White
        Me.DgvUsuarios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgvUsuarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvUsuarios.EnableHeadersVisualStyles = False
        Me.DgvUsuarios.Location = New System.Drawing.Point(1, 12)
        Me.DgvUsuarios.MultiSelect = False
        Me.DgvUsuarios.Name = "DgvUsuarios"
        Me.DgvUsuarios.ReadOnly = True
        Me.DgvUsuarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvUsuarios.Size = New System.Drawing.Size(392, 203)
        Me.DgvUsuarios.TabIndex = 0
        '
        'BtnVilUsuarios
        '
        Me.BtnVilUsuarios.Location = New System.Drawing.Point(203, 227)
        Me.BtnVilUsuarios.Name = "BtnVilUsuarios"
        Me.BtnVilUsuarios.Size = New System.Drawing.Size(110, 23)
        Me.BtnVilUsuarios.TabIndex = 1
        Me.BtnVilUsuarios.Text = "Visualizar Usuários"
        Me.BtnVilUsuarios.UseVisualStyleBackColor = True
        '
        'ListaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 262)
        Me.Controls.Add(Me.BtnVilUsuarios)
        Me.Controls.Add(Me.DgvUsuarios)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ListaUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de usuário"
        CType(Me.DgvUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DgvUsuarios As DataGridView
    Friend WithEvents BtnVilUsuarios As Button
End Class
