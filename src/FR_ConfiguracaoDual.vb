' Saves a communication port and a speed for the DUAL settings. The send button reads both text
' boxes and stops with an error message if either is blank. Otherwise it writes each value under
' its own DUAL key through regAlterarValor_Quarodor and echoes the result.
Imports CyvoTec.DFW.Declaracoes
Public Class FR_ConfiguracaoDual


    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Close()
    End Sub

    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim PAR_Porta As String
        Dim PAR_Velocidade As String

        PAR_Porta = TB_Porta.Text
        PAR_Velocidade = TB_Velocidade.Text

        ' Or evaluates both sides, not short-circuiting. The test reads the boxes directly, which
        ' still hold the same text as the copies taken above.
        If TB_Porta.Text = "" Or TB_Velocidade.Text = "" Then
            MessageBox.Show("Preencha todos os campos!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        regAlterarValor_Quarodor("DUAL\PortaComunicacao", PAR_Porta)
        regAlterarValor_Quarodor("DUAL\Velocidade", PAR_Velocidade)
        MessageBox.Show("Configurado para: " + PAR_Porta + ", " + PAR_Velocidade, "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
