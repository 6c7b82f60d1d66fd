''' <summary>
''' Sends a surcharge for one sold item to aCFLancarAcrescimoItem_NFCe_Quarodor, made of the typed
''' item number, the surcharge type picked in CB_TipoAcres (such as A$) and the amount, and shows
''' the text of the return code. A discount type such as D% is refused with -99. The file has no
''' Imports line, so the declarations are reached through the DFW.Declaracoes qualifier.
''' </summary>
Public Class FR_aCFLancarAcrescimoItem_NFCe_Quarodor

    Private Sub BT_Enviar_Click(sender As System.Object, e As System.EventArgs) Handles BT_Enviar.Click

        Dim Numero As String = TB_NumItem.Text
        Dim Tipo As String = CB_TipoAcres.Text
        Dim Valor As String = TB_ValorAcres.Text

        Dim Retorno As Int32

        Retorno = DFW.Declaracoes.aCFLancarAcrescimoItem_NFCe_Quarodor(Numero, Tipo, Valor)

        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(Retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub BT_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles BT_Fechar.Click
        Close()
    End Sub
End Class
