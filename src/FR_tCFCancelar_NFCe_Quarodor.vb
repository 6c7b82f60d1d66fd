''' <summary>
''' Form that passes five text-box values to CyvoTec.DFW.Declaracoes.tCFCancelar_NFCe_Quarodor when
''' Enviar is clicked, then shows the text for the returned code.
''' </summary>
Public Class FR_tCFCancelar_NFCe_Quarodor
    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        ' Values are read as typed, with no trimming or checks.
        Dim NumNota As String = TB_NumNota.Text
        Dim NumSerie As String = TB_NumSerie.Text
        Dim ChaveAcesso As String = TB_ChaveAcesso.Text
        Dim Protocolo As String = TB_Protocolo.Text
        Dim Justificativa As String = TB_Mensagem.Text
        Dim Retorno As Integer

        ' Arguments are positional, so they must stay in this order.
        Retorno = CyvoTec.DFW.Declaracoes.tCFCancelar_NFCe_Quarodor(NumNota, NumSerie, ChaveAcesso, Protocolo, Justificativa)
        ' The integer is only turned into message text here, never tested.
        MessageBox.Show(CyvoTec.DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(Retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub
End Class
