''' <summary>
''' Fills the report from cd_inf_peso rows. Load puts the current date and time in both date boxes,
''' and the button fills the table for the typed range with type "FÁBRICA".
''' </summary>
Public Class FormRelPesagem

    Private Sub FormRelPesagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim x As Date = Date.Now
        DateInicio.Text = x.ToString()

        DateFinal.Text = x.ToString()

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim tipo As String = "FÁBRICA"


        Try
            ' Dates pass as raw box text. If the fill fails, the error is shown and the report
            ' still refreshes.
            Me.cd_inf_pesoTableAdapter.FillBy1(Me.MovedbDataSet.cd_inf_peso, DateInicio.Text, DateFinal.Text, tipo)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
