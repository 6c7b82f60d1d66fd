''' <summary>
''' Test menu form that runs NFC-e and DUAL printer calls through DFW.Declaracoes. Most menu items
''' only show another form through its Visual Basic default instance, so repeated clicks reuse that
''' form while it is open. The other handlers call a DFW.Declaracoes function, take its integer
''' return code and show it in a message box, usually turned into text by
''' QuarodorFramework_Mostrar_Retorno_DUAL or QuarodorFramework_Mostrar_Retorno_NFCe. Text results
''' come back through StringBuilder buffers padded to 100 characters, which the called function
''' fills. No field keeps state between handlers, so each click stands on its own.
''' </summary>
Public Class FR_QuarodorFramework_NFCe

    Private Sub DetectarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetectarToolStripMenuItem.Click
        Dim retorno As Integer
        ' Each builder starts as a single space with capacity 100. Setting Length to 100 pads it
        ' with null characters, so the called function gets a 100-character buffer to write the
        ' port or speed into.
        Dim strPorta, strVelocidade As New System.Text.StringBuilder(" ", 100)
        strPorta.Length = 100 : strVelocidade.Length = 100

        ' The port and speed are read from the stored DUAL keys only after detection returns 1.
        ' Any other detection code skips those reads and is shown as text in the Else branch.
        retorno = DFW.Declaracoes.eBuscarPortaVelocidade_DUAL_QuarodorFramework()
        If retorno = 1 Then
            'Deu certo execução verificando a Porta e a Velocidade
            retorno = DFW.Declaracoes.regRetornaValorChave_QuarodorFramework("DUAL", "PortaComunicacao", strPorta)
            ' This result replaces the one from the port read, so only the Velocidade read decides
            ' whether the values or the error message is shown.
            retorno = DFW.Declaracoes.regRetornaValorChave_QuarodorFramework("DUAL", "Velocidade", strVelocidade)

            If retorno = 1 Then
                'Deu certo
                MessageBox.Show("Porta: " + strPorta.ToString() + ", Velocidade: " + strVelocidade.ToString(), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                'Erro ao retornar porta e velocidade
                MessageBox.Show("Erro ao retornar Porta e Velocidade!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            ' The message uses the DUAL text function because the failing call was the DUAL
            ' detection.
            MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_DUAL(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ConfigurarMiniImpressoraDUALToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarMiniImpressoraDUALToolStripMenuItem.Click
        ' The forms opened by this handler and the similar ones below do the work of their
        ' dialogs. This handler does nothing else.
        FR_ConfiguracaoDual.Show()
    End Sub

    Private Sub ConfigurarChaveDesenvolvedorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarChaveDesenvolvedorToolStripMenuItem.Click
        FR_ConfigurarChave.Show()
    End Sub

    Private Sub MétodoACFAbrirNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFAbrirNFCeQuarodorToolStripMenuItem.Click
        FR_aCFAbrir_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFVenderNFCeQuarodorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFVenderNFCeQuarodorToolStripMenuItem1.Click
        FR_aCFVender_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1.Click
        FR_aCFTotalizar_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1.Click
        FR_aCFEfetuarPagamento_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem.Click
        FR_tCFEncerrar_NFCe_Quarodor.Show()
    End Sub

    Private Sub TestaServidorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestaServidorToolStripMenuItem.Click
        Dim retorno As Integer
        ' Every code from the web service status check, success included, goes through the NFC-e
        ' text function and is shown with the same information icon.
        retorno = DFW.Declaracoes.rStatusWS_NFCe_Quarodor()

        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub TestarImpressoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestarImpressoraToolStripMenuItem.Click
        Dim retorno As Integer
        Dim strImprimeBitmap As String
        Dim strCancelamento As String = ""
        ' The bitmap tag goes at the very start of the printed text. strCancelamento stays empty
        ' and adds nothing where it is joined in below.
        strImprimeBitmap = "<bmp></bmp>"
        ' Fixed sample receipt body. Every value is a literal and none is computed from another,
        ' so editing one line changes no other line. Each segment ends in <l></l>, and the
        ' printing function reads the tags inside the text.
        Dim strTexto As String = "Loja Exemplo<l></l>" & _
        "CNPJ-00.000.000/0000-00   I.E-000000000000<l></l>" & _
        "Rua Exemplo, 100, Centro, Cidade Exemplo-SP<l></l>" & _
        "------------------------------------------------<l></l>" & _
        "DANFE NFC-e - Documento Auxiliar<l></l>" & _
        "DOCUMENTO DE TESTE<l></l>" & _
        "<b>Não permite aproveitamento de crédito de ICMS</b><l></l>" & _
        "------------------------------------------------<l></l>" & _
        "<c>Item  Cod.   Descricao         Qtde Un   VlrUnit   VlrTot</c><l></l>" & _
        "------------------------------------------------<l></l>" & _
        "<c>001 123456776  Bolacha         53.56 C X  5.25     281.19</c><l></l>" & _
        "<c>002 123456  Chinelo de dedo    500   Kg X 62.30  31150.00</c><l></l>" & _
        "------------------------------------------------<l></l>" & _
        "QTD. TOTAL DE ITENS                          002<l></l>" & _
        "VALOR TOTAL R$                           5143.56<l></l>" & _
        "                                                <l></l>" & _
        "FORMA DE PAGAMENTO                    Valor Pago<l></l>" & _
        "Cheque 35.75<l></l>" & _
        "------------------------------------------------<l></l>" & _
        "Informação dos Tributos Totais Incidentes(Lei Federal 12.741/2012)                          1,00<l></l>" & _
        "------------------------------------------------<l></l>" & _
        "<ce>AREA DE MENSAGEM FISCAL</ce><l></l>"

        ' Text is joined in this order: bitmap tag, receipt body, the empty cancellation text,
        ' then the footer with number, access key, consumer, QR code and protocol. The whole
        ' string goes out in one call, with 0 as the last argument.
        retorno = DFW.Declaracoes.iImprimirTexto_DUAL_QuarodorFramework(strImprimeBitmap & strTexto & strCancelamento & _
        "<c>Número:00000089 Série:0 Emissão:00/00/2000 00:00:00</c><l></l>" & _
        "<ce>Via Consumidor</ce><l></l>" & _
        "Consulte pela Chave de Acesso em: http://www.nfce-consulta.example<l></l>" & _
        "<ce>CHAVE DE ACESSO</ce><l></l>" & _
        "<c>  0000 0000 0000 0000 0000 0000 0000 0000 0000 0000 0000</c><l></l>" & _
        "------------------------------------------------<l></l>" & _
        "CONSUMIDOR<l></l>" & _
        "CNPJ/CPF/ID Estrangeiro - 00000000000<l></l>" & _
        "------------------------------------------------<l></l>" & _
        "<ce>Consulta via leitor de QR Code</ce><l></l>" & _
        "<ce><qrcode>http://www.nfce-consulta.example</qrcode></ce><l></l>" & _
        "<c> Protocolo de Autorização: 99999999 00/00/0000 00:00:00</c><sl>4</sl><gui></gui><l></l>", 0)

        ' The print result is shown as DUAL text whether it succeeded or failed.
        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_DUAL(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    Private Sub ConfigurarDadosClienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarDadosClienteToolStripMenuItem.Click
        FR_ConfigurarCliente.Show()
    End Sub

    Private Sub MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem.Click
        Dim retorno As Integer
        Dim strValor As System.Text.StringBuilder
        ' The box offers CONFIGURACAO\EmpPK as the default key. Unlike the item handlers further
        ' down, this handler does not check for an empty answer, so cancelling still passes an
        ' empty key to the call.
        Dim resposta As String = InputBox("Entre com a chave:", "Método regRetornarValor_NFCe_Quarodor", "CONFIGURACAO\EmpPK")

        ' Same 100-character buffer setup as the detection handler, so the called function has
        ' room to write the value for the key.
        strValor = New System.Text.StringBuilder(" ", 100)
        strValor.Length = 100
        retorno = DFW.Declaracoes.regRetornarValor_NFCe_Quarodor(resposta, strValor)

        ' The return code's text is shown, followed by the value written into strValor when the call succeeds.
        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(retorno) + If(retorno = 1, vbCrLf + "Valor: " + strValor.ToString(), ""), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem.Click
        Dim retorno As Integer
        Dim strStatus As String = String.Empty

        ' This return code is also the state. Values 0 to 4 name the stage of the current NFC-e,
        ' and any other value is an error code. In this handler 1 means item registration, not
        ' success.
        retorno = DFW.Declaracoes.rCFVerificarStatus_NFCe_Quarodor()

        ' The check is the same as testing 0 <= retorno <= 4. For example, 2 shows "2 - NFC-e em
        ' totalização!", while -1 or 5 goes to the Else branch and is turned into text by the
        ' NFC-e function.
        If retorno = 0 Or retorno = 1 Or retorno = 2 Or retorno = 3 Or retorno = 4 Then
            Select Case retorno
                Case 0
                    strStatus = "0 - Cupom Fechado!"
                Case 1
                    strStatus = "1 - NFC-e em registro de item!"
                Case 2
                    strStatus = "2 - NFC-e em totalização!"
                Case 3
                    strStatus = "3 - NFC-e em pagamento!"
                Case 4
                    strStatus = "4 - NFC-e em finalização!"
            End Select
            MessageBox.Show(strStatus, "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem.Click
        FR_aCFLancarAcrescimoItem_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem.Click
        FR_aCFLancarDescontoItem_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem.Click
        FR_aCFCancelarItemParcial_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem.Click
        FR_aCFEstornarPagamento_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoTCFCancelarNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoTCFCancelarNFCeQuarodorToolStripMenuItem.Click
        FR_tCFCancelar_NFCe_Quarodor.Show()
    End Sub

    Private Sub MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem.Click
        Dim retorno As Integer
        Dim resposta As String

        ' Item number as text, with a default of 001. InputBox returns an empty string when the
        ' user presses Cancel or clears the box.
        resposta = InputBox("Método aCFCancelarAcrescimoItem_NFCe_Quarodor", "Digite o Número do Item:", "001")

        ' An empty answer stops the handler before the call, so no cancellation is sent without an
        ' item number.
        If resposta = "" Then
            MessageBox.Show("Operação cancelada pelo usuário!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The answer is passed as typed, with no numeric check. Any range or format rule is up to
        ' the called function, whose code is turned into text below.
        retorno = DFW.Declaracoes.aCFCancelarAcrescimoItem_NFCe_Quarodor(resposta)

        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem.Click
        Dim retorno As Integer
        Dim resposta As String

        ' Same prompt, default and empty-answer handling as the addition-cancel handler above,
        ' here for the item discount.
        resposta = InputBox("Método aCFCancelarDescontoItem_NFCe_Quarodor", "Digite o Número do Item:", "001")

        If resposta = "" Then
            MessageBox.Show("Operação cancelada pelo usuário!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The typed text goes to the discount cancellation unchanged, and its return code is shown
        ' with the NFC-e text function.
        retorno = DFW.Declaracoes.aCFCancelarDescontoItem_NFCe_Quarodor(resposta)

        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem.Click
        Dim retorno As Integer
        Dim resposta As String

        ' Same input pattern, here to cancel the whole item rather than an addition or discount on
        ' it.
        resposta = InputBox("Método aCFCancelarItem_NFCe_Quarodor", "Digite o Número do Item:", "001")

        If resposta = "" Then
            MessageBox.Show("Operação cancelada pelo usuário!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' As in the two handlers above, no check is made on the item text before the call, and the
        ' result is only reported, never acted on.
        retorno = DFW.Declaracoes.aCFCancelarItem_NFCe_Quarodor(resposta)

        MessageBox.Show(DFW.Declaracoes.QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
