Public Class FormPesquisaTicket


    Private Sub FormPesquisaTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' CInt throws InvalidCastException unless IntTicket holds numeric text.
        RelatorioTicket.getFilterValues(CInt(IntTicket), IntTicket)
        ' Set before Show so the report opens inside MDIParent1.
        RelatorioTicket.MdiParent = MDIParent1

        RelatorioTicket.Show()
        RelatorioTicket.Focus()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PListaTicket()
    End Sub

    Private Sub DgvTicket_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvTicket.CellContentClick
        ' IntTicket changes only when a cell's content is clicked, so Gerar Ticket uses the last
        ' clicked ticket.
        IntTicket = CStr(DgvTicket.CurrentRow.Cells("Ticket").Value)
    End Sub

    ''' <summary>
    ''' Inputs start disabled; each search mode enables only the fields it reads.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Label1.Text = "Placa"
        TextPlacTicket.Enabled = True
        DateInicio.Enabled = True
        DateFinal.Enabled = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Label1.Text = "N° Ticket"
        TextPlacTicket.Enabled = True
        DateInicio.Enabled = False
        DateFinal.Enabled = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        Label1.Text = "Placa"
        TextPlacTicket.Enabled = False
        DateInicio.Enabled = True
        DateFinal.Enabled = True
    End Sub
End Class
