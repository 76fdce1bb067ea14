' Loads weighing rows matching a numeric key into the form's dataset, encodes each row's Codigo as
' an ITF-14 JPEG barcode stored in its cod_barras column, then refreshes the report viewer so it
' shows the rows and images.
Imports Microsoft.Reporting
Imports KeepAutomation.Barcode
Imports KeepAutomation.Barcode.Symbology


Public Class Liberacao_pesagem
    Private Sub Liberacao_pesagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Shared Sub getFilterValues(type As Integer, value As String)
        Try

            ' If value is not a whole number, CInt throws, the Catch shows the error, and the
            ' report still refreshes.
            Liberacao_pesagem.cd_inf_pesoTableAdapter.FillBy(Liberacao_pesagem.movedbDataSet.cd_inf_peso, CInt(value))


            Dim barcode As KeepAutomation.Barcode.RDLC.BarCode = New KeepAutomation.Barcode.RDLC.BarCode()
            barcode.Symbology = KeepAutomation.Barcode.Symbology.ITF14
            For Each row As movedbDataSet.cd_inf_pesoRow In Liberacao_pesagem.movedbDataSet.cd_inf_peso.Rows
                barcode.CodeToEncode = row.Codigo.ToString()
                barcode.ImageFormat = Imaging.ImageFormat.Jpeg
                barcode.X = 1
                barcode.Y = 17
                barcode.WideNarrowRatio = 2.0F
                barcode.I = 0.9F
                barcode.LeftMargin = 0.0F
                barcode.RightMargin = 0.0F
                barcode.TopMargin = 0.0F
                barcode.BottomMargin = 0.0F
                barcode.DisplayText = False


                ' One BarCode object is reused for every row, and its bytes go straight into the
                ' bound row.
                row.cod_barras = barcode.generateBarcodeToByteArray
            Next row

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
        Liberacao_pesagem.ReportViewer1.RefreshReport()
    End Sub
    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
