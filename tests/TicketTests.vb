Imports System.Reflection

Public Class TicketTests
    ''' <summary>
    ''' Turns any column values into strings, so codes from database rows and from grid cells
    ''' compare as plain string arrays.
    ''' </summary>
    Private Shared Function Codigos(linhas As IEnumerable(Of Object)) As String()
        Return linhas.Select(Function(c) c.ToString).ToArray()
    End Function

    ' Three weighings on two days: 1/12 ABC-1234 to the factory, 1/12 XYZ-9876 to the warehouse,
    ' 2/12 ABC-1234 to the factory. Returns their codes.
    Private Shared Function TresPesagens() As String()
        ' Ordering by Codigo gives the three codes in insert order, so index 0, 1 and 2 match the
        ' three rows in the loop below.
        BancoLimpo()
        For Each pesagem As String In {"'2026-12-01', 'ABC-1234', 'FÁBRICA'", "'2026-12-01', 'XYZ-9876', 'ARMAZÉM'", "'2026-12-02', 'ABC-1234', 'FÁBRICA'"}
            ' Only date, plate and destination differ between the rows. Tare and net weight are
            ' already filled, so each row is a finished weighing.
            Consulta("INSERT INTO cd_inf_peso (data_entrada, placa, destino, placa_cavalo, motorista, produto, fornecedor_cliente, " &
                     "corretora, lote, transportador, n_nota, cond_veiculo, peso_bruto, tara, peso_liquido) VALUES (" & pesagem &
                     ", 'DEF-5678', 'João', 'Soja', 'Fazenda', 'Corretora', 'LT00', 'Transportes', '123', 'Carregado', 30000, 12000, 18000)")
        Next
        Return Codigos(Consulta("SELECT Codigo FROM cd_inf_peso ORDER BY Codigo").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Function

    <Fact>
    Public Sub PesquisaEmCadaModoEGeraOTicket()
        Dim codigo As String() = TresPesagens()
        NaTela(Sub()
                   Dim tela As FormPesquisaTicket = Programa.Forms.FormPesquisaTicket
                   tela.Show()
                   ' Reads the Ticket column of every real row and skips the grid's blank new row,
                   ' so an empty result means no match.
                   Dim lista = Function() Codigos(tela.DgvTicket.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("Ticket").Value))
                   tela.DateInicio.Value = New Date(2026, 12, 1)
                   tela.DateFinal.Value = New Date(2026, 12, 1)
                   ' RadioButton1 filters by plate within the dates. A one-day range therefore
                   ' returns only codigo(0), because the same plate's second weighing falls on the
                   ' next day.
                   tela.RadioButton1.Checked = True
                   tela.TextPlacTicket.Text = "ABC-1234"
                   tela.Button2.PerformClick()
                   Assert.Equal({codigo(0)}, lista())
                   ' RadioButton3 ignores the plate still in the text box. With the range widened
                   ' to two days, all three codes come back, including XYZ-9876.
                   tela.RadioButton3.Checked = True
                   tela.DateFinal.Value = New Date(2026, 12, 2)
                   tela.Button2.PerformClick()
                   Assert.Equal(codigo, lista())
                   ' RadioButton2 reads the text as a ticket code. "abc" matches no row and must
                   ' leave the grid empty; the check at the end shows it raises no message.
                   tela.RadioButton2.Checked = True
                   tela.TextPlacTicket.Text = codigo(2)
                   tela.Button2.PerformClick()
                   Assert.Equal({codigo(2)}, lista())
                   tela.TextPlacTicket.Text = "abc"
                   tela.Button2.PerformClick()
                   Assert.Empty(lista())

                   tela.TextPlacTicket.Text = codigo(1)
                   tela.Button2.PerformClick()
                   ' The current cell is set before the protected OnCellContentClick is raised by
                   ' reflection. The handler is expected to copy the chosen code into IntTicket.
                   tela.DgvTicket.CurrentCell = tela.DgvTicket.Rows(0).Cells(0)
                   GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tela.DgvTicket, {New DataGridViewCellEventArgs(0, 0)})
                   Assert.Equal(codigo(1), IntTicket)
                   ' Button1 opens the ticket report for IntTicket. Its dataset must hold only
                   ' that one row, and the grid inside its first control must show one line.
                   tela.Button1.PerformClick()
                   Dim relatorio As RelatorioTicket = Programa.Forms.RelatorioTicket
                   Assert.Equal({codigo(1)}, Codigos(relatorio.movedbDataSet.cd_inf_peso.Rows.Cast(Of DataRow).Select(Function(r) r("Codigo"))))
                   Assert.Empty(Mensagens)
                   Dim grade As DataGridView = relatorio.Controls(0).Controls.OfType(Of DataGridView).First()
                   Assert.Equal(1, grade.Rows.Count)
                   relatorio.Close()
                   tela.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub RelatorioMostraSoAsPesagensDaFabricaEntreAsDatas()
        Dim codigo As String() = TresPesagens()
        NaTela(Sub()
                   Dim tela As FormRelPesagem = Programa.Forms.FormRelPesagem
                   tela.Show()
                   ' The date boxes take text as day, month and year digits without separators.
                   ' Start and end on the same day keep only that day's rows.
                   tela.DateInicio.Text = "01122026"
                   tela.DateFinal.Text = "01122026"
                   ' Only FÁBRICA rows are expected. codigo(1) shares the first day but goes to
                   ' ARMAZÉM, so it never appears, even after the range grows to add codigo(2).
                   tela.Button1.PerformClick()
                   Assert.Equal({codigo(0)}, Codigos(tela.MovedbDataSet.cd_inf_peso.Rows.Cast(Of DataRow).Select(Function(r) r("Codigo"))))
                   tela.DateFinal.Text = "02122026"
                   tela.Button1.PerformClick()
                   Assert.Equal({codigo(0), codigo(2)}, Codigos(tela.MovedbDataSet.cd_inf_peso.Rows.Cast(Of DataRow).Select(Function(r) r("Codigo"))))
                   Assert.Empty(Mensagens)
                   tela.Close()
               End Sub)
    End Sub
End Class
