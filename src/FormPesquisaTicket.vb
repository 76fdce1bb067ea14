' Searches weighing records in cd_inf_peso and opens a report for the ticket the user picks. The
' radio buttons set the search mode and enable the matching inputs. Button2 fills DgvTicket with
' the results. Clicking a cell stores that row's ticket in IntTicket. Button1 then passes
' IntTicket to RelatorioTicket and shows the report inside MDIParent1, so it relies on a cell
' click having set IntTicket first.
Imports MySql.Data.MySqlClient

Public Class FormPesquisaTicket


    Private Sub FormPesquisaTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        RelatorioTicket.getFilterValues(CInt(IntTicket), IntTicket)
        RelatorioTicket.MdiParent = MDIParent1

        RelatorioTicket.Show()
        RelatorioTicket.Focus()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PListaTicket()
    End Sub

    Private Sub DgvTicket_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvTicket.CellContentClick
        ' Reads the "Ticket" column of the current row, so clicking any cell in a row picks that
        ' row's ticket.
        IntTicket = CStr(DgvTicket.CurrentRow.Cells("Ticket").Value)
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Label1.Text = "Placa"
        TextPlacTicket.Enabled = True
        DateInicio.Enabled = True
        DateFinal.Enabled = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Label1.Text = "N° Ticket"
        TextPlacTicket.Enabled = True
        ' Ticket-number mode filters by the code alone, so the date pickers are disabled.
        DateInicio.Enabled = False
        DateFinal.Enabled = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        Label1.Text = "Placa"
        TextPlacTicket.Enabled = False
        DateInicio.Enabled = True
        DateFinal.Enabled = True
    End Sub

    ''' <summary>
    ''' Lists the tickets of the search mode chosen: "Por data" by plate and dates, "N° Ticket" by the
    ''' ticket number, "Total Dia" by dates alone.
    ''' </summary>
    Private Sub PListaTicket()
        Dim query As String = "SELECT Codigo, placa, produto, peso_liquido, data_entrada FROM cd_inf_peso WHERE "
        ' With no radio button checked the query would end at WHERE, so the method returns without
        ' opening the connection or clearing the grid.
        If RadioButton1.Checked Then
            query &= "placa=@placa AND data_entrada BETWEEN @inicio AND @final"
        ElseIf RadioButton2.Checked Then
            query &= "Codigo=@Codigo"
        ElseIf RadioButton3.Checked Then
            query &= "data_entrada BETWEEN @inicio AND @final"
        Else
            Exit Sub
        End If
        Try
            db_con.Open()
            Dim comand As New MySqlCommand(query & " ORDER BY Codigo", db_con)
            ' All four parameters are bound in every mode, so each WHERE clause finds the names it
            ' uses; TextPlacTicket supplies either the plate or the ticket number.
            comand.Parameters.AddWithValue("@placa", TextPlacTicket.Text)
            comand.Parameters.AddWithValue("@Codigo", TextPlacTicket.Text)
            ' .Date drops the time of day, so a final date of the 10th is bound as the 10th at
            ' 00:00:00.
            comand.Parameters.AddWithValue("@inicio", DateInicio.Value.Date)
            comand.Parameters.AddWithValue("@final", DateFinal.Value.Date)
            Dim tickets As MySqlDataReader = comand.ExecuteReader()
            ' The grid is cleared only after the reader opens, so a failed search keeps the
            ' previous rows.
            DgvTicket.Rows.Clear()
            While tickets.Read()
                DgvTicket.Rows.Add(tickets("Codigo"), tickets("placa"), tickets("produto"), tickets("peso_liquido"), tickets("data_entrada"))
            End While
            tickets.Close()
        Catch ex As Exception
            MsgBox("Ocorreu um erro ao tentar pesquisar os tickets.:" & ex.Message, MsgBoxStyle.Information)
        Finally
            ' Closing the shared db_con here, even after an error, lets the next search open it
            ' again.
            db_con.Close()
        End Try
    End Sub
End Class
