Imports CyvoTec.DFW.Declaracoes

Public Class FR_aCFCancelarItemParcial_NFCe_Quarodor

    ''' <summary>
    ''' Both values go as typed strings. The receipt tests show that a quantity above the amount
    ''' sold returns -31, and an item already cancelled returns -11.
    ''' </summary>
    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim Retorno As Integer
        Dim NumItem As String = TB_NumItem.Text
        ' Optional: empty, 0 or the whole quantity cancels the item.
        Dim Quantidade As String = TB_Quantidade.Text

        Retorno = aCFCancelarItemParcial_NFCe_Quarodor(NumItem, Quantidade)

        ' QuarodorFramework_Mostrar_Retorno_NFCe turns the code into "code - text". A code it has
        ' no text for shows an empty message.
        MessageBox.Show(QuarodorFramework_Mostrar_Retorno_NFCe(Retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub

End Class
