Imports System.IO

Public Class BalancaTests
    ' The scale stand-in (stubs/balanca.sh), started by the test command with LD_PRELOAD set.
    Private Shared ReadOnly Porta As String = Path.Combine(If(Environment.GetEnvironmentVariable("BALANCA_DIR"), "/tmp/balanca"), "porta")

    Private Shared Sub Balanca(argumentos As String)
        Dim raiz As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(raiz, "stubs", "balanca.sh"))
            raiz = Path.GetDirectoryName(raiz.TrimEnd("/"c))
        Loop
        Process.Start("bash", Path.Combine(raiz, "stubs", "balanca.sh") & " " & argumentos).WaitForExit()
    End Sub

    Private Shared Sub ConfiguraPorta(porta As String)
        Dim configuracao As CofiguracaoBalanca = Programa.Forms.CofiguracaoBalanca
        configuracao.Show()
        configuracao.CbxCom.Text = porta
        configuracao.CbxVelo.Text = "9600"
        configuracao.BtnSalva.PerformClick()
        configuracao.Close()
    End Sub

    <Fact>
    Public Sub PesagemAbreAPortaSalvaELeOPesoDaBalanca()
        Balanca("peso 18500")
        NaTela(Sub()
                   SerialPortEvents.Start()
                   ConfiguraPorta("/tmp/nao-existe")
                   Dim pesagem As Pesagem = Programa.Forms.Pesagem
                   pesagem.Show()
                   Assert.Contains("Configure corretamente a porta de comunicação", Mensagens)
                   pesagem.BtnSair.PerformClick()

                   ConfiguraPorta(Porta)
                   Assert.Equal(Porta, Configuracao.Default.PortaComBalança)
                   pesagem = Programa.Forms.Pesagem
                   pesagem.Show()
                   Assert.Equal(Porta, pesagem.SerialPort1.PortName)
                   Assert.True(Espera(Function() pesagem.TextPeso.Text = "18500", 10), pesagem.TextPeso.Text)
                   Balanca("peso 12000")
                   Assert.True(Espera(Function() pesagem.TextPeso.Text = "12000", 10), pesagem.TextPeso.Text)
                   pesagem.BtnSair.PerformClick()
               End Sub)
    End Sub
End Class
