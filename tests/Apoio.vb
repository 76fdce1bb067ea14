' Test helpers: one UI thread for every test (the program's forms, timers and message boxes live
' there), the texts of the message boxes that the program shows (each is answered with its first
' button), and the program's database.
Imports System.Reflection
Imports System.Threading
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Apoio
    Public ReadOnly Mensagens As New List(Of String)
    Private Tela As Control
    Private WithEvents Fechador As Windows.Forms.Timer

    ''' <summary>
    ''' Runs the action on the UI thread and waits for it.
    ''' </summary>
    Public Sub NaTela(acao As Action)
        If Tela Is Nothing Then
            Dim pronta As New ManualResetEvent(False)
            Dim linha As New Thread(Sub()
                                        Tela = New Control()
                                        Tela.CreateControl()
                                        Fechador = New Windows.Forms.Timer With {.Interval = 50}
                                        Fechador.Start()
                                        pronta.Set()
                                        Application.Run()
                                    End Sub)
            linha.SetApartmentState(ApartmentState.STA)
            linha.IsBackground = True
            linha.Start()
            pronta.WaitOne()
        End If
        Mensagens.Clear()
        Tela.Invoke(acao)
    End Sub

    ''' <summary>
    ''' On the UI thread: lets the events run until the condition holds or the seconds pass.
    ''' </summary>
    Public Function Espera(condicao As Func(Of Boolean), segundos As Integer) As Boolean
        Dim fim As Date = Now.AddSeconds(segundos)
        Do Until condicao() OrElse Now > fim
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condicao()
    End Function

    Private Sub Fechador_Tick(sender As Object, e As EventArgs) Handles Fechador.Tick
        For Each caixa As Form In Application.OpenForms.Cast(Of Form).ToList()
            If caixa.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim campo = Function(nome As String) caixa.GetType().GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caixa)
            Mensagens.Add(campo("msgbox_text"))
            CType(campo("buttons"), Button())(0).PerformClick()
        Next
    End Sub

    Public Function Consulta(sql As String) As DataTable
        Dim tabela As New DataTable
        Using adaptador As New MySqlDataAdapter(sql, Configuracao.Default.movedbDataSet)
            adaptador.Fill(tabela)
        End Using
        Return tabela
    End Function

    ''' <summary>
    ''' Empties the tables, but for the first login, and connects the program as Login does.
    ''' </summary>
    Public Sub BancoLimpo()
        Consulta("DELETE FROM cd_inf_peso; DELETE FROM cd_motorista; DELETE FROM cd_loguin WHERE Usuario <> 'Admin'")
        NaTela(Sub() cnn_mysql())
    End Sub
End Module
