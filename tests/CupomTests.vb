Imports CyvoTec.DFW.Declaracoes

''' <summary>The receipt rules that the emission jobs rest on, through the program's declarations.</summary>
Public Class CupomTests
    Inherits ComPrograma

    ''' <summary>
    ''' Each step of the receipt (open, sell, totalize, pay, close) answers with its own code when
    ''' called in the wrong phase.
    ''' </summary>
    <Fact>
    Public Sub ChamadaForaDaFase_DaOCodigoDaFase()
        ' With no receipt open, both selling and closing return -131.
        Assert.Equal(-131, aCFVender_NFCe_Quarodor("", "", "1", "", "", "", "", "Item"))
        Assert.Equal(-131, tCFEncerrar_NFCe_Quarodor(""))
        AbrirNFCe()
        ' A second open during item registration returns -130. Paying before totalizing returns
        ' -134.
        Assert.Equal(-130, aCFAbrir_NFCe_Quarodor("", "", "", "", "", "", "", "", ""))
        Assert.Equal(-134, aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "1"))
        Vender("10,00")
        Assert.Equal(1, aCFTotalizar_NFCe_Quarodor("", ""))
        ' After totalizing, selling returns -132, totalizing again returns -133, and a storno with
        ' nothing paid returns -134.
        Assert.Equal(-132, aCFVender_NFCe_Quarodor("", "", "1", "", "", "", "", "Item"))
        Assert.Equal(-133, aCFTotalizar_NFCe_Quarodor("", ""))
        Assert.Equal(-134, aCFEstornarPagamento_NFCe_Quarodor("Dinheiro", "Cartão", ""))
        ' Paying 5 against 10,00 leaves status 3, which means partly paid, so closing returns
        ' -135.
        Assert.Equal(1, aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "5"))
        Assert.Equal(3, rCFVerificarStatus_NFCe_Quarodor())
        Assert.Equal(-135, tCFEncerrar_NFCe_Quarodor(""))
    End Sub

    ''' <summary>
    ''' Items are numbered in the order they are sold, and "001" and "1" name the same item. A
    ''' cancelled item answers -11 to any further cancel or discount.
    ''' </summary>
    <Fact>
    Public Sub Itens_NumeradosNaOrdemDeVenda_CanceladoNaoAceitaMais()
        AbrirNFCe()
        Vender("1,00")
        Vender("2,00")
        Assert.Equal(1, aCFCancelarItem_NFCe_Quarodor("001"))
        Assert.Equal(-11, aCFCancelarItem_NFCe_Quarodor("1"))
        Assert.Equal(-11, aCFLancarDescontoItem_NFCe_Quarodor("1", "D$", "0,50"))
        ' Item 3 does not exist yet, so this returns -11. After the next sale the same call
        ' succeeds, so numbering keeps counting past the cancelled item 1.
        Assert.Equal(-11, aCFLancarDescontoItem_NFCe_Quarodor("3", "D$", "0,50"))
        Vender("3,00")
        Assert.Equal(1, aCFLancarDescontoItem_NFCe_Quarodor("3", "D$", "0,50"))
        Assert.Equal("-11 - Índice inexistente passado como parâmetro!", QuarodorFramework_Mostrar_Retorno_NFCe(aCFCancelarItem_NFCe_Quarodor("4")))
    End Sub

    ''' <summary>
    ''' Returns -99 for a missing price, a missing description, a non-numeric quantity ("um") or an
    ''' unknown discount type ("X$").
    ''' </summary>
    <Fact>
    Public Sub Vender_SemPrecoOuDescricaoOuComNumeroInvalido_Recusa()
        AbrirNFCe()
        Assert.Equal(-99, aCFVender_NFCe_Quarodor("", "1", "", "", "", "", "", "Item"))
        Assert.Equal(-99, aCFVender_NFCe_Quarodor("", "1", "1,00", "", "", "", "", ""))
        Assert.Equal(-99, aCFVender_NFCe_Quarodor("", "um", "1,00", "", "", "", "", "Item"))
        Assert.Equal(-99, aCFVender_NFCe_Quarodor("", "1", "1,00", "X$", "1", "", "", "Item"))
    End Sub

    ''' <summary>
    ''' An item discount needs a D type and a surcharge needs an A type; otherwise the call returns
    ''' -99. Cancelling an adjustment the item does not hold returns -21, including a second cancel.
    ''' </summary>
    <Fact>
    Public Sub AjusteDoItem_TipoErrado_OuCancelamentoSemAjuste_Recusa()
        AbrirNFCe()
        Vender("5,00")
        Assert.Equal(-99, aCFLancarDescontoItem_NFCe_Quarodor("1", "A$", "1"))
        Assert.Equal(-99, aCFLancarAcrescimoItem_NFCe_Quarodor("1", "D%", "1"))
        Assert.Equal(-21, aCFCancelarAcrescimoItem_NFCe_Quarodor("1"))
        ' A bare "%" is accepted as a discount type.
        Assert.Equal(1, aCFLancarDescontoItem_NFCe_Quarodor("1", "%", "10"))
        Assert.Equal(1, aCFCancelarDescontoItem_NFCe_Quarodor("1"))
        Assert.Equal(-21, aCFCancelarDescontoItem_NFCe_Quarodor("1"))
    End Sub

    ''' <summary>
    ''' Item 1 is 3 × 2,00 = 6,00 and item 2 is 7,00. Cancelling 4 of 3 returns -31. Cancelling 1
    ''' leaves 2 × 2,00 = 4,00. Quantity "0" cancels item 2 whole, so a later partial cancel of item
    ''' 2 returns -11. The total is therefore 4,00.
    ''' </summary>
    <Fact>
    Public Sub CancelamentoParcial_TiraAQuantidade_OuOItemInteiro()
        AbrirNFCe()
        Vender("2,00", "3")
        Vender("7,00")
        Assert.Equal(-31, aCFCancelarItemParcial_NFCe_Quarodor("1", "4"))
        Assert.Equal(1, aCFCancelarItemParcial_NFCe_Quarodor("1", "1"))
        Assert.Equal(1, aCFCancelarItemParcial_NFCe_Quarodor("2", "0"))
        Assert.Equal(-11, aCFCancelarItemParcial_NFCe_Quarodor("2", "1"))
        aCFTotalizar_NFCe_Quarodor("", "")
        aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "4,00")
        Assert.Equal(4, rCFVerificarStatus_NFCe_Quarodor())
        tCFEncerrar_NFCe_Quarodor("")
        Assert.Contains("VALOR TOTAL R$ 4,00", Impresso())
    End Sub

    ''' <summary>
    ''' With every item cancelled, totalizing returns -30 and the receipt stays in item
    ''' registration.
    ''' </summary>
    <Fact>
    Public Sub Totalizar_SemItemVigente_Recusa()
        AbrirNFCe()
        Vender("1,00")
        aCFCancelarItem_NFCe_Quarodor("1")
        Assert.Equal(-30, aCFTotalizar_NFCe_Quarodor("", ""))
        Assert.Equal(1, rCFVerificarStatus_NFCe_Quarodor())
    End Sub

    ''' <summary>
    ''' Item 1 is 2 × 5,25 = 10,50 less 10% = 9,45. Item 2 is 10,00 + 1,50 = 11,50. Item 3 is 3,00
    ''' less 1 = 2,00, and its dot decimal is accepted. The subtotal is 22,95, and less 2,95 the
    ''' total is 20,00. Paying 19,99 leaves status 3; another 0,01 reaches 4 with change 0,00.
    ''' </summary>
    <Fact>
    Public Sub Total_ComDescontosEAcrescimos_PagamentoQueCobreEncerra()
        AbrirNFCe()
        Vender("5,25", "2")
        aCFLancarDescontoItem_NFCe_Quarodor("1", "D%", "10")
        Vender("10,00")
        aCFLancarAcrescimoItem_NFCe_Quarodor("2", "A$", "1,50")
        Assert.Equal(1, aCFVender_NFCe_Quarodor("", "1", "3.00", "D$", "1", "", "", "Item"))
        Assert.Equal(1, aCFTotalizar_NFCe_Quarodor("D$", "2,95"))
        Assert.Equal(1, aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "19,99"))
        Assert.Equal(3, rCFVerificarStatus_NFCe_Quarodor())
        Assert.Equal(1, aCFEfetuarPagamento_NFCe_Quarodor("Cartão", "0,01"))
        Assert.Equal(4, rCFVerificarStatus_NFCe_Quarodor())
        tCFEncerrar_NFCe_Quarodor("")
        Assert.Contains("SUBTOTAL R$ 22,95" & vbLf & "DESCONTO R$ -2,95" & vbLf & "VALOR TOTAL R$ 20,00", Impresso())
        Assert.Contains("TROCO R$ 0,00", Impresso())
    End Sub

    ''' <summary>
    ''' A storno moves paid money from one payment form to another. Moving 15,00 when only 10,00 was
    ''' paid by card returns -12, and Cheque, with nothing paid, also returns -12. An empty amount
    ''' moves the whole 10,00 to Dinheiro; paying 15,00 more then gives Dinheiro 25,00 and change
    ''' 5,00.
    ''' </summary>
    <Fact>
    Public Sub EstornarPagamento_MoveOValorPago()
        AbrirNFCe()
        Vender("20,00")
        aCFTotalizar_NFCe_Quarodor("", "")
        aCFEfetuarPagamento_NFCe_Quarodor("Cartão", "10,00")
        Assert.Equal(-12, aCFEstornarPagamento_NFCe_Quarodor("Cartão", "Dinheiro", "15,00"))
        Assert.Equal(-12, aCFEstornarPagamento_NFCe_Quarodor("Cheque", "Dinheiro", ""))
        Assert.Equal(1, aCFEstornarPagamento_NFCe_Quarodor("Cartão", "Dinheiro", ""))
        Assert.Equal(3, rCFVerificarStatus_NFCe_Quarodor())
        aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "15,00")
        tCFEncerrar_NFCe_Quarodor("")
        Assert.Contains("FORMA DE PAGAMENTO Valor Pago" & vbLf & "Dinheiro 25,00" & vbLf & "TROCO R$ 5,00", Impresso())
    End Sub

    ''' <summary>
    ''' A cancel matches the issued number, series and access key exactly. A wrong series, an
    ''' altered key or the next number returns -1. Series "1" matches "001", and the key may drop
    ''' its spaces. Once cancelled, the same NFC-e returns -1.
    ''' </summary>
    <Fact>
    Public Sub CancelarNFCe_SoUmaEmitidaComNumeroSerieEChave()
        Dim nota = Emitir()
        Assert.Equal(-1, tCFCancelar_NFCe_Quarodor(nota(0), "002", nota(1), "", ""))
        Assert.Equal(-1, tCFCancelar_NFCe_Quarodor(nota(0), "001", "1" & nota(1).Substring(1), "", ""))
        Assert.Equal(-1, tCFCancelar_NFCe_Quarodor(CStr(CInt(nota(0)) + 1), "001", nota(1), "", ""))
        Assert.Equal(1, tCFCancelar_NFCe_Quarodor(nota(0), "1", nota(1).Replace(" ", ""), "", ""))
        Assert.Equal(-1, tCFCancelar_NFCe_Quarodor(nota(0), "001", nota(1), "", ""))
    End Sub
End Class
