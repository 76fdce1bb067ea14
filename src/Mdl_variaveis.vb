Imports MySql.Data.MySqlClient

''' <summary>
''' The program's shared values. The connection values start from My.Settings, and the scale
''' values hold what CofiguracaoBalanca saved last.
''' </summary>
Module Mdl_variaveis
    Public db_con As New MySqlConnection
    ' 0 means connected, 1 means not connected (yet).
    Public conn_db As Integer = 1
    Public dbhost As String = My.Settings.Mysql_host
    Public user As String = My.Settings.Mysql_user
    Public pass As String = My.Settings.Mysql_pass
    Public dbname As String = My.Settings.Mysql_db

    Public strPerfil As String
    Public intPergunta As Integer
    Public cargoUsuario As String
    Public nomeUsuario As String
    Public sobrenomeUsuario As String
    Public IntCodigoUsuario As Integer

    Public doc_valid As Integer

    Public ComBalanca As String = My.Settings.PortaComBalança
    Public EscalaPrimaria As String = My.Settings.EscalaPrimaria
    Public FundoEscala As String = My.Settings.FundoEscala
    Public BaudRate As String = My.Settings.BaudRate
    Public ModBalan1 As String = My.Settings.ModBalanca1

    Public PesoLiquido As Double
    Public Diferensareal As Double
    Public CondVeiculo As String
    Public Balanca As String
    Public ChecaCampoOk As Boolean

    Public IntTicket As String
End Module
