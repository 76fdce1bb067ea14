''' <summary>
''' Drives Cad_Motorista through a record's whole life on an emptied database, with Preenche typing
''' every field as an operator would. Two drivers saved with Button1 appear in the name list, and
''' dates typed as 01022030 come back from the table as 01/02/2030. A third driver with a CPF
''' already in use is refused with the message, which clears only TxtCNH and adds no row. Picking a
''' name loads its record, and Button4 finds one by the typed CPF. Button2 saves edits to the name
''' and notes, and Button3 deletes the record and drops it from the list.
''' </summary>
Public Class MotoristaTests
    Private Shared Sub Preenche(tela As Cad_Motorista, nome As String, cpf As String, cnh As String)
        tela.TxtNome.Text = nome
        tela.TxtTelefone.Text = "11912345678"
        tela.TxtCPF.Text = cpf
        tela.TxtCNH.Text = cnh
        tela.cmResticao.Text = "Advertência"
        tela.quant_adv.Value = 2
        tela.obs_moto.Text = "atrasou"
        tela.TxtANTT.Text = "A1"
        tela.TxtValCnh.Text = "01022030"
        tela.TxtValAntt.Text = "03042031"
    End Sub

    <Fact>
    Public Sub SalvaRecusaDuplicadoPesquisaEditaEExclui()
        BancoLimpo()
        NaTela(Sub()
                   Dim tela As Cad_Motorista = Programa.Forms.Cad_Motorista
                   tela.Show()
                   Preenche(tela, "João", "11122233344", "900")
                   tela.Button1.PerformClick()
                   Preenche(tela, "Maria", "55566677788", "901")
                   tela.Button1.PerformClick()
                   Assert.Equal({"João", "Maria"}, tela.TxtNome.Items.Cast(Of String))
                   Dim joao As DataRow = Consulta("SELECT * FROM cd_motorista WHERE nome_motorista='João'").Rows(0)
                   Assert.Equal({"Advertência", "2", "atrasou", "A1", "01/02/2030", "03/04/2031"},
                                {joao("restricao"), joao("advertencias").ToString, joao("obs"), joao("antt"), joao("validade_cnh"), joao("validade_antt")})

                   Preenche(tela, "Pedro", "11122233344", "902")
                   tela.Button1.PerformClick()
                   Assert.Contains("Esse CPF ou CNH está sendo utilizado!", Mensagens)
                   Assert.Equal("", tela.TxtCNH.Text)
                   Assert.Equal("Pedro", tela.TxtNome.Text)
                   Assert.Equal(2, Consulta("SELECT * FROM cd_motorista").Rows.Count)

                   tela.TxtNome.SelectedItem = "João"
                   Assert.Equal("900", tela.TxtCNH.Text)
                   tela.TxtCPF.Text = "55566677788"
                   tela.Button4.PerformClick()
                   Assert.Equal("Maria", tela.TxtNome.Text)
                   Assert.Equal("901", tela.TxtCNH.Text)

                   tela.TxtNome.Text = "Maria Souza"
                   tela.obs_moto.Text = "ok"
                   tela.Button2.PerformClick()
                   Dim maria As DataRow = Consulta("SELECT * FROM cd_motorista WHERE cnh='901'").Rows(0)
                   Assert.Equal({"Maria Souza", "ok"}, {maria("nome_motorista"), maria("obs")})

                   tela.Button3.PerformClick()
                   Assert.Equal(0, Consulta("SELECT * FROM cd_motorista WHERE cnh='901'").Rows.Count)
                   Assert.Equal({"João"}, tela.TxtNome.Items.Cast(Of String))
                   tela.Close()
               End Sub)
    End Sub
End Class
