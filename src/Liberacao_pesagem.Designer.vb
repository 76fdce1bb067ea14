<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Liberacao_pesagem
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.cd_inf_pesoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.movedbDataSet = New Sistema_de_Balança__PRINEZO_.movedbDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.cd_inf_pesoTableAdapter = New Sistema_de_Balança__PRINEZO_.movedbDataSetTableAdapters.cd_inf_pesoTableAdapter()
        CType(Me.cd_inf_pesoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.movedbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cd_inf_pesoBindingSource
        '
        Me.cd_inf_pesoBindingSource.DataMember = "cd_inf_peso"
        Me.cd_inf_pesoBindingSource.DataSource = Me.movedbDataSet
        '
        'movedbDataSet
        '
        Me.movedbDataSet.DataSetName = "movedbDataSet"
        Me.movedbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.cd_inf_pesoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sistema_de_Balança__PRINEZO_.Liberação_descarga.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(638, 564)
        Me.ReportViewer1.TabIndex = 0
        '
        'cd_inf_pesoTableAdapter
        '
        Me.cd_inf_pesoTableAdapter.ClearBeforeFill = True
        '
        'Liberacao_pesagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(638, 564)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Liberacao_pesagem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RelatorioTicket"
        CType(Me.cd_inf_pesoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.movedbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cd_inf_pesoBindingSource As BindingSource
    Friend WithEvents movedbDataSet As movedbDataSet
    Friend WithEvents cd_inf_pesoTableAdapter As movedbDataSetTableAdapters.cd_inf_pesoTableAdapter
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
