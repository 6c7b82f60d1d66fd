' Closes the open NFC-e receipt, printing the message typed in the form, then shows the library's
' return code in a message box, translated by the NFC-e code table.
Imports CyvoTec.DFW.Declaracoes

Public Class FR_tCFEncerrar_NFCe_Quarodor

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub

    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim StrMsgPromocional As String
        Dim iRetorno As Integer

        StrMsgPromocional = TB_Mensagem.Text

        ' An empty text box sends an empty message, which the declaration marks as optional.
        iRetorno = tCFEncerrar_NFCe_Quarodor(StrMsgPromocional)

        MessageBox.Show(QuarodorFramework_Mostrar_Retorno_NFCe(iRetorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
