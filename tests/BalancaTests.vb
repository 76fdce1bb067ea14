Imports System.IO
Imports System.Reflection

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

    ''' <summary>
    ''' Fills the scale settings form as an operator would and saves it. It then closes the form, so
    ''' the next use of the default instance starts again from the saved values.
    ''' </summary>
    Private Shared Sub ConfiguraPorta(porta As String)
        Dim configuracao As CofiguracaoBalanca = Programa.Forms.CofiguracaoBalanca
        configuracao.Show()
        configuracao.CbxCom.Text = porta
        configuracao.CbxVelo.Text = "9600"
        configuracao.BtnSalva.PerformClick()
        configuracao.Close()
    End Sub

    ' The light's shapes, private to the form.
    Private Shared Function Parte(pesagem As Pesagem, nome As String) As Object
        ' Returns Object, so Luzes and Clica reach FillColor and Location on it by late binding.
        Return GetType(Pesagem).GetProperty(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pesagem)
    End Function

    ''' <summary>
    ''' Returns the colours in the order {released oval, stopped oval}. The lit oval takes its
    ''' colour and the other is Silver, so {Green, Silver} means released and {Silver, Red} means
    ''' stopped.
    ''' </summary>
    Private Shared Function Luzes(pesagem As Pesagem) As Color()
        Return {Parte(pesagem, "OvalLiberado").FillColor, Parte(pesagem, "OvalParado").FillColor}
    End Function

    ' Clicks the oval as the mouse does, through the shapes' container.
    Private Shared Sub Clica(pesagem As Pesagem, oval As String)
        Dim forma As PowerPacks.OvalShape = Parte(pesagem, oval)
        ' Aims at the centre of the oval's bounds: for example, Location (10,20) and Size (30,30)
        ' give the point (25,35). OnMouseClick is protected, so it is invoked by reflection on the
        ' container, whose override tests each shape's Contains and raises Click on the one hit.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Parte(pesagem, "ShapeContainer2"),
            {New MouseEventArgs(MouseButtons.Left, 1, forma.Location.X + forma.Size.Width \ 2, forma.Location.Y + forma.Size.Height \ 2, 0)})
    End Sub

    <Fact>
    Public Sub PesagemAbreAPortaSalvaELeOPesoDaBalanca()
        ' The reading is set before the form opens, so the first value that arrives is 18500.
        Balanca("peso 18500")
        NaTela(Sub()
                   ' Start returns at once when its timer already exists, so calling it in every
                   ' test does nothing after the first call.
                   SerialPortEvents.Start()
                   ' A port that does not exist makes Pesagem show an error box on opening.
                   ' Apoio's timer answers that box and records its text in Mensagens.
                   ConfiguraPorta("/tmp/nao-existe")
                   Dim pesagem As Pesagem = Programa.Forms.Pesagem
                   pesagem.Show()
                   Assert.Contains("Configure corretamente a porta de comunicação", Mensagens)
                   pesagem.BtnSair.PerformClick()

                   ConfiguraPorta(Porta)
                   Assert.Equal(Porta, Configuracao.Default.PortaComBalança)
                   ' The form is taken again from Programa.Forms rather than through the old
                   ' reference.
                   pesagem = Programa.Forms.Pesagem
                   pesagem.Show()
                   Assert.Equal(Porta, pesagem.SerialPort1.PortName)
                   ' Espera pumps events for up to 10 seconds, and on failure the assertion
                   ' reports what the box showed instead.
                   Assert.True(Espera(Function() pesagem.TextPeso.Text = "18500", 10), pesagem.TextPeso.Text)
                   ' The reading changes while the form stays open, which shows that the form
                   ' keeps reading the port and does not read it only once.
                   Balanca("peso 12000")
                   Assert.True(Espera(Function() pesagem.TextPeso.Text = "12000", 10), pesagem.TextPeso.Text)

                   ' Automatic light: each reading sets it, red over 300 kg, green up to 300.
                   pesagem.RadioButton3.PerformClick()
                   ' A reading of 0 kg is not over 300, so the light must turn green; 18500 below
                   ' is over 300 and must turn red.
                   Balanca("peso 0")
                   Assert.True(Espera(Function() pesagem.TextPeso.Text = "0", 10), pesagem.TextPeso.Text)
                   Assert.Equal({Color.Green, Color.Silver}, Luzes(pesagem))
                   Balanca("peso 18500")
                   Assert.True(Espera(Function() pesagem.TextPeso.Text = "18500", 10), pesagem.TextPeso.Text)
                   Assert.Equal({Color.Silver, Color.Red}, Luzes(pesagem))

                   ' Manual light, as saved and read again when the main window's menu opens the form:
                   ' the operator's clicks on either oval set it.
                   pesagem.RadioButton4.PerformClick()
                   pesagem.BtnSair.PerformClick()
                   Dim principal As MDIParent1 = Programa.Forms.MDIParent1
                   principal.Show()
                   ' The form is reopened through the main window's menu, as the operator would
                   ' open it, so the manual mode comes from what was saved.
                   principal.cmdPesagem.PerformClick()
                   pesagem = Programa.Forms.Pesagem
                   ' The list is emptied here so that Assert.Empty below checks only the two
                   ' clicks, which must raise no message box.
                   Mensagens.Clear()
                   Clica(pesagem, "OvalLiberado")
                   Assert.Equal({Color.Green, Color.Silver}, Luzes(pesagem))
                   Clica(pesagem, "OvalParado")
                   Assert.Equal({Color.Silver, Color.Red}, Luzes(pesagem))
                   Assert.Empty(Mensagens)
                   pesagem.BtnSair.PerformClick()
                   principal.Hide()
                   ' Setting the default instance to Nothing disposes of it, so other tests, such
                   ' as LoginTests' check that MDIParent1 is hidden, get a new main window.
                   Programa.Forms.MDIParent1 = Nothing
               End Sub)
    End Sub
End Class
