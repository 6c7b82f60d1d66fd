Imports CyvoTec.DFW.Declaracoes

Public Class FR_aCFEfetuarPagamento_NFCe_Quarodor

    ''' <summary>
    ''' The amount uses a decimal comma, as in "10,00". Before totalizing this call returns -134.
    ''' Once the payments cover the total, the status becomes 4.
    ''' </summary>
    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim Retorno As Integer
        Dim FormaPgto As String = TB_FormaPgto.Text
        Dim Valor As String = TB_Valor.Text

        Retorno = aCFEfetuarPagamento_NFCe_Quarodor(FormaPgto, Valor)

        ' Success shows "1 - Operação realizada com sucesso!".
        MessageBox.Show(QuarodorFramework_Mostrar_Retorno_NFCe(Retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub

End Class
