''' <summary>
''' The main window: each menu entry opens its screen inside it. Closing it ends the program.
''' </summary>
Public Class MDIParent1
    ''' <summary>
    ''' Every menu handler below passes a form's default instance here. A second click therefore
    ''' shows and brings to the front the same open window rather than a new one, and a default
    ''' instance that was closed is created afresh on its next use. MdiParent is set before Show,
    ''' which places the screen inside this window rather than as a separate top-level window.
    ''' </summary>
    Private Sub Abrir(tela As Form)
        tela.MdiParent = Me
        tela.Show()
        tela.Activate()
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        Abrir(CadUsuario)
    End Sub

    Private Sub MotoristasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MotoristasToolStripMenuItem.Click
        Abrir(Cad_Motorista)
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        Abrir(CofiguracaoBalanca)
    End Sub

    Private Sub cmdPesagem_Click(sender As Object, e As EventArgs) Handles cmdPesagem.Click
        Abrir(Pesagem)
    End Sub

    Private Sub cmdDescarga_Click(sender As Object, e As EventArgs) Handles cmdDescarga.Click
        Abrir(Descarga)
    End Sub

    Private Sub PesquisarTiketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PesquisarTiketToolStripMenuItem.Click
        Abrir(FormPesquisaTicket)
    End Sub

    Private Sub RelatorioPesagemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelatorioPesagemToolStripMenuItem.Click
        Abrir(FormRelPesagem)
    End Sub

    ''' <summary>
    ''' Application.Exit ends the message loop even while other forms are still open but only
    ''' hidden.
    ''' </summary>
    Private Sub MDIParent1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub
End Class
