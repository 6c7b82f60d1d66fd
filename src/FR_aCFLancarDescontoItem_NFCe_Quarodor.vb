''' <summary>
''' Form that sends an item number, discount type and value, exactly as typed, to the NFC-e item
''' discount call and shows the returned code as a message.
''' </summary>
Public Class FR_aCFLancarDescontoItem_NFCe_Quarodor

    Private Sub BT_Enviar_Click(sender As System.Object, e As System.EventArgs) Handles BT_Enviar.Click

        Dim Numero As String = TB_NumItem.Text
        Dim Tipo As String = CB_TipoDesc.Text
        Dim Valor As String = TB_ValorDesc.Text

        Dim Retorno As Int32

        Retorno = DFW.Declaracoes.aCFLancarDescontoItem_NFCe_Quarodor(Numero, Tipo, Valor)

        ' The integer code is turned into readable text by the library before display.
        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(Retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub BT_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles BT_Fechar.Click
        Close()
    End Sub
End Class
