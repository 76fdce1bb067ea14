''' <summary>
''' First and second weighing of a truck. A "Novo" ticket is a first weighing: the scale's weight
''' becomes the gross weight and the release ticket prints. A ticket picked from the open weighings
''' gets its second weighing, which closes it.
''' </summary>
Public Class PesagemEntradaSaida
    Private Sub PesagemEntradaSaida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PlimpaCampoPesagem()
        PListaPesagenAberta()
    End Sub

    Private Sub BtnNovo_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        PlimpaCampoPesagem()
        PListaPesagenAberta()
    End Sub

    Private Sub BtnSalvar_Click(sender As Object, e As EventArgs) Handles BtnSalvar.Click
        If TextTicket.Text = "Novo" Then
            PChecaCampoVazil()
            If Not ChecaCampoOk Then Exit Sub
            TextPesoBruto.Text = Pesagem.TextPeso.Text
            PSalvaPesagem()
            If TextTicket.Text = "Novo" Then Exit Sub
            PListaPesagenAberta()
            PcCarregaPesagem()
            Liberacao_pesagem.getFilterValues(0, TextTicket.Text)
            Liberacao_pesagem.MdiParent = MDIParent1
            Liberacao_pesagem.Show()
            Liberacao_pesagem.Focus()
        Else
            TextPesoReal.Text = Pesagem.TextPeso.Text
            PCauculaLiquido()
        End If
    End Sub

    Private Sub DgvPesagens_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvPesagens.CellClick
        If e.RowIndex < 0 Then Exit Sub
        TextTicket.Text = DgvPesagens.Rows(e.RowIndex).Cells("Codigo").Value
        PcCarregaPesagem()
    End Sub
End Class
