''' <summary>
''' Form for editing the scale's serial settings: on load it lists the machine's serial port names
''' and fills its fields from shared variables, and on save it writes the fields to My.Settings,
''' persists and reloads them, then copies the settings back into those shared variables.
''' </summary>
Public Class CofiguracaoBalanca

  Dim myPort As Array

  Private Sub BtnSalva_Click(sender As Object, e As EventArgs) Handles BtnSalva.Click
    My.Settings.PortaComBalança = CbxCom.Text
    My.Settings.BaudRate = CbxVelo.Text
    My.Settings.EscalaPrimaria = TextEscala.Text
    My.Settings.FundoEscala = TextFundoEscala.Text
    My.Settings.ModBalanca1 = TextModBalanca.Text

    My.Settings.Save()
    My.Settings.Reload()

    ' Pushes the just-saved settings into the shared variables that the load handler reads when
    ' the form next opens.
    AtualizaBala()

  End Sub

  Private Sub AtualizaBala()
    ComBalanca = My.Settings.PortaComBalança
    EscalaPrimaria = My.Settings.EscalaPrimaria
    FundoEscala = My.Settings.FundoEscala
    BaudRate = My.Settings.BaudRate
    ModBalan1 = My.Settings.ModBalanca1

  End Sub

  Private Sub CofiguracaoBalanca_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    myPort = IO.Ports.SerialPort.GetPortNames()
    CbxCom.Items.AddRange(myPort)

    CbxCom.Text = ComBalanca
    TextEscala.Text = EscalaPrimaria
    TextFundoEscala.Text = FundoEscala
    CbxVelo.Text = BaudRate
    TextModBalanca.Text = ModBalan1

  End Sub
End Class
