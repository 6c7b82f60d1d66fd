''' <summary>
''' Form that sells one item on an NFC-e coupon: the send handler reads each input control's text
''' and passes it, unconverted and unvalidated, to DFW.Declaracoes.aCFVender_NFCe_Quarodor. It then
''' turns the integer it gets back into a message through QuarodorFramework_Mostrar_Retorno_NFCe.
''' The form keeps no state between clicks.
''' </summary>
Public Class FR_aCFVender_NFCe_Quarodor
   
    Private Sub BT_Fechar_Click(sender As Object, e As EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empty boxes reach the call as empty strings, and the discount or surcharge type is the combo
    ''' box's displayed text.
    ''' </summary>
    Private Sub BT_Enviar_Click(sender As Object, e As EventArgs) Handles BT_Enviar.Click
        ' Receives the call's status code, which is only used for the message below.
        Dim iRetorno As Integer

        '=====================================================================================
        'ALIQUOTAS
        Dim sAliquota As String = TB_cargatribut.Text
        '=====================================================================================

        '=====================================================================================
        ' função para venda de item do cupom 
        ' Quantidade 
        Dim sQtd As String = TB_Quantidade.Text
        ' Valor
        Dim sValor As String = TB_Preco.Text
        ' Tipo desconto e acrescimo
        Dim sTpDescAcresc As String = CB_TipoDescAcresc.Text
        ' Valor desconto e acrescimo
        Dim sVlrDescAcresc As String = TB_ValorDescAcresc.Text
        ' Código
        Dim sCodigo As String = TB_CodigoItem.Text
        ' Unidade
        Dim sUnidade As String = TB_UN.Text
        ' Descrição
        Dim sDescricao As String = TB_Descricao.Text
        '=====================================================================================

        '=====================================================================================
        iRetorno = DFW.Declaracoes.aCFVender_NFCe_Quarodor(sAliquota, sQtd, sValor, sTpDescAcresc, sVlrDescAcresc, sCodigo, sUnidade, sDescricao)
        ' Uses the Information icon for every return code, success or not.
        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(iRetorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
        '=====================================================================================

    End Sub

End Class
