Imports CyvoTec.DFW.Declaracoes

''' <summary>The two helpers that turn return codes into the text the user reads.</summary>
Public Class RetornoTests

    ''' <summary>
    ''' A listed code becomes "code - text". An unlisted code such as -27 gives an empty string,
    ''' which the forms show as a blank message.
    ''' </summary>
    <Fact>
    Public Sub RetornoNFCe_CodigoDaLista_TemTexto_ForaDaLista_Vazio()
        Assert.Equal("-31 - Quantidade informada não pode ser maior que a quantidade vendida!", QuarodorFramework_Mostrar_Retorno_NFCe(-31))
        Assert.Equal("-123 - Tag obrigatória não tem valor preenchido!", QuarodorFramework_Mostrar_Retorno_NFCe(-123))
        Assert.Equal("", QuarodorFramework_Mostrar_Retorno_NFCe(-27))
    End Sub

    <Fact>
    Public Sub RetornoDUAL_CodigoDaLista_TemTexto_ForaDaLista_Vazio()
        Assert.Equal("-99 - Método não executado, parâmetro inválido!", QuarodorFramework_Mostrar_Retorno_DUAL(-99))
        Assert.Equal("", QuarodorFramework_Mostrar_Retorno_DUAL(-53))
    End Sub

    ''' <summary>
    ''' The same code -52 means different things in each family, so a caller must use the helper
    ''' that matches the call: DUAL for printer calls, NFCe for receipt calls.
    ''' </summary>
    <Fact>
    Public Sub MesmoCodigo_LidoPelaFamiliaDaChamada()
        Assert.Equal("-52 - Impressora inicializando!", QuarodorFramework_Mostrar_Retorno_DUAL(-52))
        Assert.Equal("-52 - Erro ao gravar em arquivo temporário!", QuarodorFramework_Mostrar_Retorno_NFCe(-52))
    End Sub
End Class
