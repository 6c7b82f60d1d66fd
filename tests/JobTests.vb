Imports System.IO
Imports System.Reflection
Imports CyvoTec.DFW.Declaracoes

''' <summary>One test for each job of the job list, run through the program's own menus and forms.</summary>
Public Class JobTests
    Inherits ComPrograma

    ''' <summary>
    ''' Builds the main window as the application framework does, through OnCreateMainForm. It
    ''' checks the title, the four top menus in order and an 840×472 background image.
    ''' </summary>
    <Fact>
    Public Sub Job01_Iniciar_MostraAJanelaPrincipal()
        NaTela(Sub()
                   ' OnCreateMainForm and MainForm are non-public, so both are reached by
                   ' reflection.
                   Dim tipo = GetType(FR_QuarodorFramework_NFCe).Assembly.GetType("CyvoTec.My.MyApplication")
                   Dim aplicacao = Activator.CreateInstance(tipo, True)
                   tipo.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(aplicacao, Nothing)
                   Dim janela = CType(tipo.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(aplicacao), Form)
                   Assert.Equal("QuarodorFramework - NFCe", janela.Text)
                   Assert.Equal({"Método Configuração", "Método Emissão", "Testar", "Versão"}, janela.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                   Assert.Equal(New Drawing.Size(840, 472), janela.BackgroundImage.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub Job02_DetectarImpressora()
        ' Before any port is configured, detection answers error 0. After COM1 at 9600 is stored,
        ' it reports those values.
        Assert.Equal({"0 - Erro de comunicação, não foi possível enviar o método!"}, Clicar("DetectarToolStripMenuItem"))
        Enviar("ConfigurarMiniImpressoraDUALToolStripMenuItem", "TB_Porta", "COM1", "TB_Velocidade", "9600")
        Assert.Equal({"Porta: COM1, Velocidade: 9600"}, Clicar("DetectarToolStripMenuItem"))
    End Sub

    <Fact>
    Public Sub Job03_ConfigurarImpressora()
        ' The second submit has an empty speed and is refused. The registry read below proves COM1
        ' was kept, not replaced by COM2.
        Assert.Equal({"Configurado para: COM1, 9600"}, Enviar("ConfigurarMiniImpressoraDUALToolStripMenuItem", "TB_Porta", "COM1", "TB_Velocidade", "9600"))
        Assert.Equal({"Preencha todos os campos!"}, Enviar("ConfigurarMiniImpressoraDUALToolStripMenuItem", "TB_Porta", "COM2", "TB_Velocidade", ""))
        Dim porta As New Text.StringBuilder(256)
        Assert.Equal(1, regRetornaValorChave_QuarodorFramework("DUAL", "PortaComunicacao", porta))
        Assert.Equal("COM1", porta.ToString())
    End Sub

    <Fact>
    Public Sub Job04_ChaveDesenvolvedor()
        ' An empty key is refused, and the stored value stays "KEY" under CONFIGURACAO\EmpPK.
        Assert.Equal({"Configurado para: KEY"}, Enviar("ConfigurarChaveDesenvolvedorToolStripMenuItem", "TB_Chave", "KEY"))
        Assert.Equal({"Preencha a chave!"}, Enviar("ConfigurarChaveDesenvolvedorToolStripMenuItem", "TB_Chave", ""))
        Dim chave As New Text.StringBuilder(256)
        Assert.Equal(1, regRetornarValor_NFCe_Quarodor("CONFIGURACAO\EmpPK", chave))
        Assert.Equal("KEY", chave.ToString())
    End Sub

    ''' <summary>
    ''' Label2 on the developer-key form opens the cadastro page. Navigate of the InternetExplorer
    ''' class writes the address to standard output, which is captured here.
    ''' </summary>
    <Fact>
    Public Sub Job05_PaginaDeCadastro()
        Dim antes = Console.Out
        Dim saida As New StringWriter()
        Console.SetOut(saida)
        Try
            NaTela(Sub(principal)
                       Dim cadastro = Abrir(principal, "ConfigurarChaveDesenvolvedorToolStripMenuItem").Controls.Find("Label2", True)(0)
                       ' Control.OnClick is protected, so it is invoked by reflection to raise the
                       ' label's Click.
                       GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cadastro, {EventArgs.Empty})
                   End Sub)
        Finally
            ' Restored in Finally so later tests write to the real console even if the form
            ' throws.
            Console.SetOut(antes)
        End Try
        ' Only the shape of the address is checked: an http host and path ending in cadastro.aspx.
        Assert.Matches("^http://\S+/cadastro\.aspx$", saida.ToString().Trim())
    End Sub

    <Fact>
    Public Sub Job06_DadosCliente()
        ' An empty CNPJ is refused, and the first value stays stored under CONFIGURACAO\EmpCNPJ.
        Assert.Equal({"Configurado para: 12345678000195"}, Enviar("ConfigurarDadosClienteToolStripMenuItem", "TB_CNPJ", "12345678000195"))
        Assert.Equal({"Preencha o CNPJ!"}, Enviar("ConfigurarDadosClienteToolStripMenuItem", "TB_CNPJ", ""))
        Dim cnpj As New Text.StringBuilder(256)
        Assert.Equal(1, regRetornarValor_NFCe_Quarodor("CONFIGURACAO\EmpCNPJ", cnpj))
        Assert.Equal("12345678000195", cnpj.ToString())
    End Sub

    <Fact>
    Public Sub Job07_LerChave()
        regAlterarValor_NFCe_Quarodor("CONFIGURACAO\EmpPK", "KEY")
        ' The input-box answer is the registry path. The value is shown after the success text,
        ' and an unknown path gives -2.
        Assert.Equal({Sucesso & vbCrLf & "Valor: KEY"}, Clicar("MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem", "CONFIGURACAO\EmpPK"))
        Assert.Equal({"-2 - Chave inválida!"}, Clicar("MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem", "CONFIGURACAO\Nenhuma"))
    End Sub

    <Fact>
    Public Sub Job08_AbrirNFCe()
        ' A street alone is refused before any receipt opens, so the status stays 0. With all
        ' address fields filled, the receipt opens in status 1.
        Assert.Equal({"Logradouro foi informado, preencha todos os campos obrigatórios!"}, Enviar("MétodoACFAbrirNFCeQuarodorToolStripMenuItem", "TB_Lgr", "Rua A"))
        Assert.Equal(0, rCFVerificarStatus_NFCe_Quarodor())
        Assert.Equal({Sucesso}, Enviar("MétodoACFAbrirNFCeQuarodorToolStripMenuItem", "TB_CPF", "12345678909", "TB_Nome", "Maria", "TB_Lgr", "Rua A", "TB_num", "100",
                                      "TB_Bairro", "Centro", "TB_CodMun", "3550308", "TB_Municipio", "São Paulo", "TB_UF", "SP"))
        Assert.Equal(1, rCFVerificarStatus_NFCe_Quarodor())
    End Sub

    <Fact>
    Public Sub Job09_VenderItem()
        AbrirNFCe()
        Assert.Equal({Sucesso}, Enviar("MétodoACFVenderNFCeQuarodorToolStripMenuItem1", "TB_cargatribut", "18,00", "TB_Quantidade", "2", "TB_Preco", "5,25",
                                      "TB_CodigoItem", "123", "TB_UN", "UN", "TB_Descricao", "Bolacha"))
    End Sub

    ''' <summary>
    ''' Only the type and the amount are typed, so the item number is whatever TB_NumItem holds when
    ''' the form opens.
    ''' </summary>
    <Fact>
    Public Sub Job10_AcrescimoNoItem()
        AbrirNFCe()
        Vender("5,00")
        Assert.Equal({Sucesso}, Enviar("MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem", "CB_TipoAcres", "A$", "TB_ValorAcres", "1,00"))
    End Sub

    <Fact>
    Public Sub Job11_DescontoNoItem()
        AbrirNFCe()
        Vender("5,00")
        ' Only the type is typed, so the item number and amount come from the form's initial
        ' boxes.
        Assert.Equal({Sucesso}, Enviar("MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem", "CB_TipoDesc", "D%"))
    End Sub

    <Fact>
    Public Sub Job12_CancelarItemParcial()
        AbrirNFCe()
        Vender("5,00", "2")
        ' No fields are typed. The item number and quantity are those the form opens with, and an
        ' empty quantity cancels the whole item.
        Assert.Equal({Sucesso}, Enviar("MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem"))
    End Sub

    <Fact>
    Public Sub Job13_CancelarItem()
        AbrirNFCe()
        Vender("5,00")
        ' An empty input-box answer reports cancellation by the user. "001" then cancels item 1.
        Assert.Equal({"Operação cancelada pelo usuário!"}, Clicar("MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem", ""))
        Assert.Equal({Sucesso}, Clicar("MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem", "001"))
    End Sub

    <Fact>
    Public Sub Job14_CancelarAcrescimoDoItem()
        AbrirNFCe()
        Vender("5,00")
        aCFLancarAcrescimoItem_NFCe_Quarodor("1", "A$", "1")
        Assert.Equal({Sucesso}, Clicar("MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem", "001"))
    End Sub

    <Fact>
    Public Sub Job15_CancelarDescontoDoItem()
        AbrirNFCe()
        Vender("5,00")
        aCFLancarDescontoItem_NFCe_Quarodor("1", "D$", "1")
        Assert.Equal({Sucesso}, Clicar("MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem", "001"))
    End Sub

    <Fact>
    Public Sub Job16_Totalizar()
        AbrirNFCe()
        Vender("5,00")
        ' A D$ 1,00 discount on the total moves the receipt to status 2, which means paying.
        Assert.Equal({Sucesso}, Enviar("MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1", "CB_TipoDescAcresc", "D$", "TB_ValorDescAcresc", "1,00"))
        Assert.Equal(2, rCFVerificarStatus_NFCe_Quarodor())
    End Sub

    <Fact>
    Public Sub Job17_Pagar()
        AbrirNFCe()
        Vender("10,00")
        aCFTotalizar_NFCe_Quarodor("", "")
        ' Paying the full 10,00 reaches status 4, ready to close.
        Assert.Equal({Sucesso}, Enviar("MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1", "TB_FormaPgto", "Dinheiro", "TB_Valor", "10,00"))
        Assert.Equal(4, rCFVerificarStatus_NFCe_Quarodor())
    End Sub

    <Fact>
    Public Sub Job18_Encerrar_ImprimeONFCe()
        ProntaParaEncerrar()
        ' The closing message is printed after the total and just before the number and series
        ' line. The status returns to 0.
        Assert.Equal({Sucesso}, Enviar("MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem", "TB_Mensagem", "Volte sempre"))
        Assert.Equal(0, rCFVerificarStatus_NFCe_Quarodor())
        Assert.Matches("VALOR TOTAL R\$ 10,00\n(.*\n)*Volte sempre\n<c>Número: \d{9} Série: 001 ", Impresso())
    End Sub

    <Fact>
    Public Sub Job19_CancelarNFCe()
        Dim nota = Emitir()
        ' The number and access key come from the printed receipt, and the key keeps its spaces.
        Assert.Equal({Sucesso}, Enviar("MétodoTCFCancelarNFCeQuarodorToolStripMenuItem", "TB_NumNota", nota(0), "TB_ChaveAcesso", nota(1)))
    End Sub

    <Fact>
    Public Sub Job20_EstornarPagamento()
        AbrirNFCe()
        Vender("20,00")
        aCFTotalizar_NFCe_Quarodor("", "")
        aCFEfetuarPagamento_NFCe_Quarodor("Cartão", "10,00")
        ' Moves the whole 10,00 paid by card to Dinheiro.
        Assert.Equal({Sucesso}, Enviar("MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem", "TB_PagEstorna", "Cartão", "TB_FormEfetivada", "Dinheiro", "TB_Valor", "10,00"))
    End Sub

    <Fact>
    Public Sub Job21_TestarImpressora()
        ' The test reports off-line (-50) until DUAL\PortaComunicacao is set. Its success text is
        ' the DUAL one, with a capital R, not Sucesso.
        Assert.Equal({"-50 - Impressora OFF-LINE!"}, Clicar("TestarImpressoraToolStripMenuItem"))
        regAlterarValor_Quarodor("DUAL\PortaComunicacao", "COM1")
        Assert.Equal({"1 - Operação Realizada com Sucesso!"}, Clicar("TestarImpressoraToolStripMenuItem"))
        Assert.Contains("DOCUMENTO DE TESTE" & vbLf, Impresso())
    End Sub

    <Fact>
    Public Sub Job22_TestarServidor()
        Assert.Equal({Sucesso}, Clicar("TestaServidorToolStripMenuItem"))
    End Sub

    <Fact>
    Public Sub Job23_StatusCupom()
        ' Status 0 reads "Cupom Fechado!" and status 1 reads "NFC-e em registro de item!".
        Assert.Equal({"0 - Cupom Fechado!"}, Clicar("MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem"))
        AbrirNFCe()
        Assert.Equal({"1 - NFC-e em registro de item!"}, Clicar("MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem"))
    End Sub
End Class
