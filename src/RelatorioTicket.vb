' Refills the form's weighing table with rows matching a numeric key, then refreshes the report
' viewer; any load or conversion error is shown in a message box before refreshing.
Imports Microsoft.Reporting

Public Class RelatorioTicket
    Private Sub RelatorioTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Shared Sub getFilterValues(type As Integer, value As String)
        Try

            RelatorioTicket.cd_inf_pesoTableAdapter.FillBy(RelatorioTicket.movedbDataSet.cd_inf_peso, CInt(value))
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
        RelatorioTicket.ReportViewer1.RefreshReport()
    End Sub
    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

End Class
