Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Data.Common
Imports MySql.Data.MySqlClient

Public Class Pesagem
    Private VSemaforo As String
    Private Comando As String
    Private Peso As String
    Private Peso1 As String
    Private PesoReal As Decimal
    Private com3 As SerialPort = Nothing
    Private VData1 As String
    Private Leitor As String

    Private UltimoTrecho, Leitura, Val3 As String
    Private TentativasPorta, Val5 As Integer
    Delegate Sub SetTextCallback(ByVal [text] As String)

    Private Sub Pesagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Abre a comunicação com a porta
        Try
            SerialPort1.PortName = ComBalanca
            SerialPort1.BaudRate = BaudRate
            SerialPort1.Open()
        Catch ex As Exception
            MsgBox("Configure corretamente a porta de comunicação", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a serial-port worker thread, not the UI thread. ReadExisting returns whatever bytes
    ''' are buffered, which may be part of a reading or several. An error, in the read or in the
    ''' reopening of the port, is shown to the operator.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            ReceivedText(SerialPort1.ReadExisting())
        Catch ex As Exception
            MsgBox("Ocorreu um erro na comunicação com a balança: " & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Retries by reopening the port, adding one to TentativasPorta each time. On the call after
    ''' the fifth retry it shows the message and resets the counter instead. A successful read never
    ''' resets TentativasPorta.
    ''' </summary>
    Private Sub ResetPort1()
        If TentativasPorta = 5 Then
            MsgBox("Ocorreu um erro na comunicação com a balança" & _
                   "feche a tela de pesagem e abra denovo" & _
                   "Caso o problema percista contacta o adminstrador do sistema.", vbCritical)
            TentativasPorta = 0
        Else
            SerialPort1.Close()
            SerialPort1.Open()
            TentativasPorta = TentativasPorta + 1
        End If
    End Sub

    Private Sub ReceivedText(ByVal [text] As String)
        Try
            ' Controls may only be touched on the UI thread, so the call is re-posted through
            ' Invoke and runs again there.
            If Me.RichTextBox2.InvokeRequired Then
                Dim x As New SetTextCallback(AddressOf ReceivedText)
                Me.Invoke(x, New Object() {(text)})
            Else
                Me.RichTextBox2.Text &= [text]
                UltimoTrecho = [text]
                ' Chunks are appended to TextBox3 and mirrored into TextBox4, where Timer1 looks
                ' for a complete reading.
                Me.TextBox3.Text &= UltimoTrecho
                Me.TextBox4.Text = ""
                Me.TextBox4.Text = Me.TextBox3.Text
            End If
        Catch ex As Exception
            ResetPort1()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' UltimoTrecho holds only the last chunk received, so parsing pauses only while that chunk
        ' is exactly "Pesagem".
        If UltimoTrecho = "Pesagem" Then Exit Sub
        Try
            ' Nothing is parsed until 18 characters have built up. The weight is the first 11 of
            ' them, and anything after the 18th is kept as the start of the next reading.
            If Me.TextBox4.TextLength >= 18 Then
                Leitura = Me.TextBox4.Text.Substring(0, 18)
                TextBox6.Text = Leitura
                Leitura = Me.TextBox6.Text.Substring(0, 11)
                ' The scale writes a dot as the decimal point, whatever the culture; the number
                ' drops leading zeros: "0001234.500" shows as 1234.5 (1234,5 in pt-BR). Text that
                ' is not a number throws, and the Catch below clears every buffer.
                Me.TextPeso.Text = String.Format("{0:##0.000}", Double.Parse(Leitura, Globalization.CultureInfo.InvariantCulture)) * 1
                TextBox3.Text = TextBox4.Text.Substring(18)
                TextBox4.Text = TextBox3.Text
                RichTextBox2.Text = ""
                If VSemaforo = "Automatico" Then SemaforoStatus()
            End If
        Catch ex As Exception
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox6.Text = ""
            TextBox5.Text = ""
            RichTextBox2.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Runs every time the form regains focus, so the saved scale and light mode are read again
    ''' each time.
    ''' </summary>
    Private Sub Pesagem_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        SeleBalnça()
        SemaforoStatus()
        ChekdSemafaro()
    End Sub

    Private Sub SeleBalnça()
        If My.Settings.Balnça = "Bal1" Then
            RadioButton1.Checked = True
            LblSelecaoBalanca.Text = "BALANÇA 1"
        Else
            RadioButton1.Checked = False
        End If
        If My.Settings.Balnça = "Bal2" Then
            RadioButton2.Checked = True
            LblSelecaoBalanca.Text = "BALANÇA 2"
        Else
            RadioButton2.Checked = False
        End If
    End Sub

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        If RadioButton1.Checked = True Then
            My.Settings.Balnça = "Bal1"
            My.Settings.Save() 'Gravando o Arquivo
            My.Settings.Reload() 'Carrenda o arquivo
            MsgBox("Leitura de peso da balança 1")
        End If
        SeleBalnça()
    End Sub

    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        If RadioButton2.Checked = True Then
            My.Settings.Balnça = "Bal2"
            My.Settings.Save() 'Gravando o Arquivo
            My.Settings.Reload() 'Carrenda o arquivo
            MsgBox("Leitura de peso da balança 2")
        End If
        SeleBalnça()
    End Sub

    Private Sub ChekdSemafaro()
        VSemaforo = My.Settings.Semaforo
        If My.Settings.Semaforo = "Automatico" Then
            RadioButton3.Checked = True
        Else
            RadioButton3.Checked = False
        End If
        If My.Settings.Semaforo = "Manual" Then
            RadioButton4.Checked = True
        Else
            RadioButton4.Checked = False
        End If
    End Sub

    Private Sub RadioButton3_Click(sender As Object, e As EventArgs) Handles RadioButton3.Click
        If RadioButton3.Checked = True Then
            VSemaforo = "Automatico"
            My.Settings.Semaforo = VSemaforo
            My.Settings.Save() 'Gravando o Arquivo
            My.Settings.Reload() 'Carrenda o arquivo
            MsgBox("Semáforo em automatico")
            SemaforoStatus()
        End If
    End Sub

    Private Sub RadioButton4_Click(sender As Object, e As EventArgs) Handles RadioButton4.Click
        If RadioButton4.Checked = True Then
            VSemaforo = "Manual"
            My.Settings.Semaforo = VSemaforo
            My.Settings.Save() 'Gravando o Arquivo
            My.Settings.Reload() 'Carrenda o arquivo
            MsgBox("Semáforo em Manual")
            SemaforoStatus()
        End If
    End Sub

    ''' <summary>
    ''' An empty weight or one up to 300 gives green, and over 300 gives red. This runs on activation,
    ''' on mode change and, in automatic mode, after each reading.
    ''' </summary>
    Private Sub SemaforoStatus()
        If TextPeso.Text = "" OrElse (IsNumeric(TextPeso.Text) AndAlso CDbl(TextPeso.Text) <= 300) Then
            SemaforoLiberado()
        End If
        If IsNumeric(TextPeso.Text) AndAlso CDbl(TextPeso.Text) > 300 Then
            SemaforParado()
        End If
    End Sub

    Private Sub SemaforoLiberado()
        'Só liberdo
        OvalLiberado.FillColor = Color.Green
        OvalParado.FillColor = Color.Silver

    End Sub
    Private Sub SemaforParado()
        'So Parado
        OvalLiberado.FillColor = Color.Silver
        OvalParado.FillColor = Color.Red
    End Sub

    Private Sub SemaforoDesligado()
        OvalLiberado.FillColor = Color.Silver
        OvalParado.FillColor = Color.Silver
    End Sub

    ''' <summary>
    ''' VSemaforo holds the saved mode from activation on, and the mode the operator clicks.
    ''' </summary>
    Private Sub OvalLiberado_Click(sender As Object, e As EventArgs) Handles OvalLiberado.Click
        If VSemaforo = "Manual" Then
            SemaforoLiberado()
        Else
            MsgBox("Semaforo em Manual")
        End If

    End Sub

    Private Sub OvalParado_Click(sender As Object, e As EventArgs) Handles OvalParado.Click
        If VSemaforo = "Manual" Then
            SemaforParado()
        Else
            MsgBox("Semaforo em automatico")
        End If
    End Sub

    Private Sub PCompleta_Click(sender As Object, e As EventArgs) Handles PCompleta.Click
        PesagemEntradaSaida.MdiParent = MDIParent1
        PesagemEntradaSaida.Show()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        FormPesquisaTicket.MdiParent = MDIParent1
        FormPesquisaTicket.Show()
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        SerialPort1.Close()
        Try
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GroupBox6_Enter(sender As Object, e As EventArgs) Handles GroupBox6.Enter

    End Sub

    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub
End Class
