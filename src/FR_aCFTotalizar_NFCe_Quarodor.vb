''' <summary>
''' Window that sends the discount or surcharge type and value typed on it to the NFC-e totalizing
''' call, then shows the result as readable text.
''' </summary>
Public Class FR_aCFTotalizar_NFCe_Quarodor

    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click

        Dim TipoDescAcresc = CB_TipoDescAcresc.Text
        Dim ValorDescAcresc = TB_ValorDescAcresc.Text
        Dim iRetorno As Integer

        ' Both inputs are passed as raw, unchecked text, and the integer code that comes back is
        ' turned into a message on the next line.
        iRetorno = CyvoTec.DFW.Declaracoes.aCFTotalizar_NFCe_Quarodor(TipoDescAcresc, ValorDescAcresc)
        MessageBox.Show(CyvoTec.DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(iRetorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub BT_Fechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub
End Class
