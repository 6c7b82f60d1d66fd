' Stores one key under CONFIGURACAO\EmpPK through regAlterarValor_NFCe_Quarodor after refusing a
' blank entry. A click on Label2 opens a web page in a browser window.
Imports CyvoTec.DFW.Declaracoes
Public Class FR_ConfigurarChave

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Close()
    End Sub


    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim PAR_Chave As String

        PAR_Chave = TB_Chave.Text


        ' Only the exact empty string is rejected, so whitespace-only input passes and is stored
        ' as typed.
        If TB_Chave.Text = "" Then
            MessageBox.Show("Preencha a chave!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        regAlterarValor_NFCe_Quarodor("CONFIGURACAO\EmpPK", PAR_Chave)
        MessageBox.Show("Configurado para: " + PAR_Chave, "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim IE As Object

        ' The object is created through late-bound COM automation and starts hidden, so Visible
        ' must be set before the window appears.
        IE = CreateObject("InternetExplorer.Application")
        With IE
            .Visible = True
            .Navigate("http://simula.invoicy.com.br/cadastro.aspx")
        End With
    End Sub
End Class
