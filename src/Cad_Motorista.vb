''' <summary>
''' Routes form events to routines that take no arguments: loading the form runs carrega_moto2, and
''' the buttons run a CPF search, a field check followed by carrega_moto, an edit and a delete.
''' Picking a name in TxtNome runs a search by name.
''' </summary>
Public Class Cad_Motorista
    Dim myCam As iCam

    Private Sub TmrUpdate_Tick(sender As Object, e As EventArgs) Handles tmrUpdate.Tick
    End Sub

    Private Sub Cad_Motorista_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call carrega_moto2()
    End Sub

    Private Sub TxtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCPF.KeyPress

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Call pesquisar_mot_cpf()

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        Call ChecarCampoCadMotorista()
        ' carrega_moto runs whenever ChecarCampoCadMotorista returns normally, because no result
        ' from the check is read here.
        Call carrega_moto()

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        EditarMotorista()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Del_Motorista()

    End Sub

    ''' <summary>
    ''' This fires on every selection change in TxtNome, so each new pick runs the name search
    ''' again.
    ''' </summary>
    Private Sub TxtNome_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TxtNome.SelectedIndexChanged

        Call pesquisar_mot_nome()
    
    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtValAntt.MaskInputRejected

    End Sub

End Class
