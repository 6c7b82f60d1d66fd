Option Explicit On

Namespace DFW
''' <summary>
''' Holds the QuarodorFrameWork.dll entry points and two helpers that turn return codes into text.
''' Declare members are implicitly Shared and, without a modifier, Public, which lets the form call
''' them unqualified after importing this class. Declare marshals String arguments as ANSI by
''' default, so characters outside the system code page may not reach the library intact. The DLL is
''' loaded on the first call, not at startup; if the file or an entry point is missing, that first
''' call throws. StringBuilder output parameters need their capacity set before the call, because
''' the native side writes into a buffer of that size; the key values are documented as up to 256
''' characters. The same number can mean different things for different calls and in the two helpers
''' below, so a code must be read with the helper for its own call family.
''' </summary>
Public Class Declaracoes

#Region "Declarações"

#Region "Declarações DualQuarodorFramework.dll"
    ''' <summary>
    ''' Atualiza o produto utilizado pela regDLLQuarodor
    ''' Válido somente para a DLL QuarodorFramework.dll, com versão 2.2.5 ou acima.
    ''' O programador pode definir qual ECF válido está utilizando, ou seja, antes das chamadas dos métodos de registro, se utilizará regDLLQuarodor ou regDLLQuarodorFramework, o programador pode definir qual produto será utilizado, ex: DP2000, D2000, Dr7000.
    ''' Definir o produto para o QuarodorFramework irá consultar se exite o produto nas pastas QuarodorFramework ou regDLLQuarodor, deve ser utilizado as definições abaixo para cada produto:
    ''' "DP_2000"  
    ''' "D2000"  
    ''' "D3000"  
    ''' "Fiscal_Quarodor"  
    ''' "FS2000"  
    ''' "DR_700"  
    ''' "DR800"  
    ''' "M20"  
    ''' "Mach_3"  
    ''' "M10"  
    ''' "NCR7167"  
    ''' "FS600"  
    ''' "MP_T_II"  
    ''' "iCash_3000"  
    ''' "MFD"
    ''' "D2000"  
    ''' "DT1000-F"
    ''' Cada vez que o sistema Android for fechado, automaticamente o produto será resetado, exigindo deste modo que a cada ação de inicialização o produto seja definido novamente.
    ''' </summary>
    ''' <param name="sProduto"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Declare Function eDefinirProduto_Quarodor Lib "QuarodorFrameWork.dll" (ByVal sProduto As String) As Integer

    ''' <summary>
    ''' Método para buscar o Valor da chave do registro informado de acordo com a pasta do produto passada por parâmetro.
    ''' </summary>
    ''' <param name="pszProduto"> Enviar o nome do Produto que queira pegar o Valor da Chave, Ex: pszProduto = "D2000" </param>
    ''' <param name="pszChave"> Enviar o nome da chave que você queira pegar o valor, Ex: pszChave = "POS" </param>
    ''' <param name="pszValor"> Sem parâmetros de entrada, utilizado para retornar o parâmetro. O tamanho não pode ser maior que 256 caracteres, Ex: qualquer texto.  </param>
    ''' <returns> Retorno: Inteiro
    ''' 1  – Executado com Êxito
    ''' 0  – Erro de Comunicação, não foi possível enviar o método.</returns>
    ''' <remarks></remarks>
    Public Declare Function regRetornaValorChave_QuarodorFramework Lib "QuarodorFrameWork.dll" (ByVal pszProduto As String, ByVal pszChave As String, ByVal pszValor As System.Text.StringBuilder) As Integer

    ''' <summary>
    ''' Método utilizado para buscar o Valor da chave do registro informado de acordo com o produto setado em eDefinirProduto_QuarodorFramework, chamar sempre o método eDefinirProduto_QuarodorFramework antes deste método.
    ''' </summary>
    ''' <param name="pszChave"> Enviar o nome da chave que você queira pegar o valor, Ex: pszChave = "POS" </param>
    ''' <param name="pszValor"> Sem parâmetros de entrada, utilizado para retornar o parâmetro. O tamanho não pode ser maior que 256 caracteres, Ex: qualquer texto.  </param>
    ''' <returns> Retorno: Inteiro
    ''' 1  – Executado com Êxito
    ''' 0  – Erro de Comunicação, não foi possível enviar o método.</returns>
    ''' <remarks></remarks>
    Public Declare Function regRetornarValor_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal pszChave As String, ByVal pszValor As System.Text.StringBuilder) As Integer

    ''' <summary>
    ''' Método para alterar o Valor da chave do Registro informado de acordo com a pasta do produto passada por parâmetro.
    ''' </summary>
    ''' <param name="pszChave">Enviar a chave que você queira alterar o Valor, Ex: pszChave = "POS" </param>
    ''' <param name="pszValor">Enviar o Valor que você queira Atualizar, Ex: pszValor = "1" </param>
    ''' <returns>Retorno:
    ''' 1  – Executado com Êxito
    ''' 0  – Erro de Comunicação, não foi possível enviar o método.</returns>
    ''' <remarks></remarks>
    Public Declare Function regAlterarValor_Quarodor Lib "QuarodorFrameWork.dll" (ByVal pszChave As String, ByVal pszValor As String) As Integer

    ''' <summary>
    ''' Método utilizado para alterar o valor de acordo com o produto setado em eDefinirProduto_QuarodorFramework, chamar sempre o método eDefinirProduto_QuarodorFramework antes deste método.
    ''' </summary>
    ''' <param name="pszChave"> Enviar o nome da chave que você queira alterar o valor, Ex: pszChave = "POS" </param>
    ''' <param name="pszValor"> Enviar o Valor que você queira Atualizar, Ex: pszValor = "1" </param>
    ''' <returns>Retorno:
    ''' 1  – Executado com Êxito
    ''' 0  – Erro de Comunicação, não foi possível enviar o método.</returns>
    ''' <remarks></remarks>
    Public Declare Function regAlterarValor_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal pszChave As String, ByVal pszValor As String) As Integer


    ''' <summary>
    ''' Método para buscar a porta e velocidade da impressora
    ''' 0 – Não encontrou configuração
    ''' 1 – Porta USB      
    ''' 2 – Porta USB e COM
    ''' 9 – Outra porta
    ''' Lembrando que este método na versão 2.0.7 remove da Pasta Quarodor se achar alguma impressora, pois deixa a pasta Quarodor apenas com as DLL, então terá que setar novamente a impressora.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Declare Function eBuscarPortaVelocidade_DUAL_QuarodorFramework Lib "QuarodorFrameWork.dll" () As Integer

    ''' <summary>
    ''' Função que deve ser executada antes de qualquer outra, que obtém o estado atual da impressora, caso retorne algum erro terá uma mensagem explicando o ocorrido.
    ''' 0 – Impressora tunada e sem erro;
    ''' -50 – Erro de Impressora OFFLINE;
    ''' -51 – Erro de Impressora sem papel;
    ''' -52 – Erro de Impressora inicializando;
    ''' -2 – Erro Genérico;
    ''' Para a procedure Quarodor Framework, todas as operações devem ser encerradas com o método finalizar_QuarodorFramework(), From que inclua Quarodor Framework, por exemplo:
    ''' Abrir, utilizar, fechar: Ao efetuar o processo de abertura de comunicação, fazer a comunicação e fechar, utilizando o método finalizar_QuarodorFramework().
    ''' </summary>
    ''' <param name="pszIndice"></param>
    ''' <param name="pszTipoRetorno"></param>
    ''' <param name="pszRetornar"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Declare Function rConsultaStatusImpressora_DUAL_QuarodorFramework Lib "QuarodorFrameWork.dll" (ByVal pszIndice As String, ByVal pszTipoRetorno As String, ByVal pszRetornar As System.Text.StringBuilder) As Integer

    ''' <summary>
    ''' Imprimir qualquer Texto.
    ''' </summary>
    ''' <param name="stTexto">Passar o texto que será impresso, este texto deve ter dentro as quebras de linha (\n) para melhor organizar o cupom não fiscal.</param>
    ''' <param name="iTam"> Tamanho do texto a ser impresso. </param>
    ''' <returns>Retorno:
    ''' 0   - Erro de Comunicação, não foi possível enviar o método;
    ''' 1   - Executado com Êxito;
    '''-27  – Erro Genérico;
    '''-50  – Impressora Off-Line, ou seja está desconectada ou desligada;
    '''-51  – Impressora sem papel;
    '''-53  – Atingiu o limite máximo de textos (100) a serem impressos por ponto de memória, sendo necessário efetuar o Começar_ImprimirGerencial, impressão de texto, Terminar_ImprimirGerencial para limpar o ponto de memória;
    '''-99 –  Parâmetro do, Método não executado.</returns>
    ''' <remarks></remarks>
    Public Declare Function iImprimirTexto_DUAL_QuarodorFramework Lib "QuarodorFrameWork.dll" (ByVal stTexto As String, ByVal iTam As Integer) As Integer

    ''' <summary>
    ''' Gerar QrCode Quarodor Separado que chamará o ProgramaQrCode.exe que está na pasta Quarodor.
    ''' </summary>
    ''' <param name="pszPath">Passar o caminho/pasta onde será salva a imagem, Ex: Pasta\ImagensGeradas.</param>
    ''' <param name="pszDados">Passar a mensagem a ser passada dentro do QrCode.</param>
    ''' <returns>Retorno:
    '''1  – Executado com Êxito
    '''0  – Erro de Comunicação, não foi possível enviar o método.</returns>
    ''' <remarks></remarks>
    Public Declare Function eGerarQrCodeArquivo_DUAL_QuarodorFramework Lib "QuarodorFrameWork.dll" (ByVal pszPath As String, ByVal pszDados As String) As Integer

#End Region

#Region "DEC_QuarodorFrameWOrk_NFCe.vb"
    ''' <summary>
    ''' Abre o cupom fiscal
    ''' </summary> 
    ''' <param name="StrCPF">String com o número do CPF/CNPJ do consumidor. (opcional)</param>
    ''' <param name="StrNome">String com o nome do cliente. (opcional)</param>
    ''' <param name="StrLgr">String com o logradouro. (opcional)</param>
    ''' <param name="Strnro">String com o número do logradouro. (opcional)</param>
    ''' <param name="StrBairro">String com o bairro do logradouro. (opcional)</param>
    ''' <param name="StrcMun">String com o código do município do logradouro. (opcional)</param> 
    ''' <param name="StrMunicipio">String com o nome do município do logradouro. (opcional)</param> 
    ''' <param name="StrUF">String com a Unidade Federativa do logradouro. (opcional)</param>
    ''' <param name="StrCEP">String com o CEP do logradouro. (opcional)</param> 
    ''' <returns>"1 - Executado com Êxito<br />
    ''' 0 - Erro de Comunicação, não foi possível enviar o método<br />
    ''' -27 – Erro Genérico<br />
    ''' -50 – Impressora Off-Line<br />
    ''' -51 – Impressora sem papel<br />
    '''-52 – Impressora inicializando<br />
    ''' -99 – Método não executado, parâmetro inválido<br /></returns>
    ''' <remarks></remarks>
    Declare Function aCFAbrir_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrCPF As String, ByVal StrNome As String, ByVal StrLgr As String, ByVal Strnro As String, ByVal StrBairro As String, ByVal StrcMun As String, ByVal StrMunicipio As String, ByVal StrUF As String, ByVal StrCEP As String) As Integer
    ''' <summary>
    ''' Vende itens no cupom fiscal aberto
    ''' </summary>    
    ''' <param name="StrAliquota"> String com o valor da alíquota.</param>
    ''' <param name="StrQuantidade">String com a quantidade de itens comprados. (opcional)</param>
    ''' <param name="StrPrecoUnitario">String com o preço unitário do item a ser vendido.</param>
    ''' <param name="StrTipoDescAcresc">String com o indicando se é desconto ($ ou %) ou acréscimo (A$ ou A%). (opcional)</param>
    ''' <param name="StrValorDescAcresc">String com o valor do desconto ou acréscimo. (opcional)</param>
    ''' <param name="StrCodigoItem">String com o código do item a ser vendido. (opcional)</param>
    ''' <param name="StrUnidadeMedida">String com o nome da unidade de medida do item a ser vendido. (opcional)</param>
    ''' <param name="StrDescricaoItem">String com a descrição do item a ser vendido.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -1 – Estado do cupom inválido para execução o método
    ''' -2 – Ponteiro nulo de parâmetro
    '''-4 – Parâmetro StrTipoDescAcresc inválido
    '''-11 – Impressora Off-Line
    '''-12 – Impressora sem papel
    '''-13 – Impressora inicializando
    ''' -14 – Código de Alíquota inexistente
    '''-15 – Erro de Mecânica
    ''' -16 – Cupom já possui itens cancelados
    '''-17 – Estado do cupom inválido para executar o método
    ''' -18 – CNPJ do usuário DEVE ser informado antes da venda do 1º item
    '''-53 – Método não executado, parâmetro inválido
    ''' -27 – Erro genérico
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFVender_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrAliquota As String, ByVal StrQuantidade As String, ByVal StrPrecoUnitario As String, ByVal StrTipoDescAcresc As String, ByVal StrValorDescAcresc As String, ByVal StrCodigoItem As String, ByVal StrUnidadeMedida As String, ByVal StrDescricaoItem As String) As Integer

    ''' <summary>
    '''  Acrescenta ou desconta um valor do cupom aberto
    ''' </summary>    
    ''' <param name="StrTipoDescAcresc">String com o indicando se é desconto ($ ou %) ou acréscimo (A$ ou A%). (opcional)</param>
    ''' <param name="StrValorDescAcresc">String com o valor do desconto ou acréscimo. (opcional)</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -1 – Estado do cupom inválido para execução o método
    ''' -2 – Ponteiro nulo de parâmetro
    ''' -4 – Parâmetro inválido
    ''' -27 – Erro genérico
    ''' -52 – Erro ao gravar em arquivo temporário
    ''' -99 – Parâmetros inválidos ou ponteiro nulo de parâmetro
    ''' -100 – Estado do cupom inválido para execução o método
    '''-101 – Impressora Off-Line
    '''-150 – Erro ao carregar a DLL de Descontos e Acréscimos
    '''-151 – Erro ao carregar a DLL de Descontos e Acréscimos
    '''-152 – Erro de DLL: função não encontrada
    '''-153 – Erro de DLL: função retornou erro
    '''-154 – Limite de desconto de item excedido
    '''-155 – Limite de desconto de sub-total excedido
    '''-156 – Promoção de Seguro devem possuir um valor de desconto igual ou maior que o do Seguro
    '''-157 – Promoção de Seguro cadastrada para ser executada somente com itens de Seguro
    '''-158 – Promoção somente pode ser aplicada com percentual de desconto.
    '''-159 – O percentual de desconto é superior ao máximo permitido!
    ''' -160 – Item do cupom não possui valor mínimo para a execução do acréscimo ou desconto
    ''' -161 – Desconto e acréscimo devem ser maiores que zero
    ''' -162 – Sub-total do cupom não possui valor mínimo para a execução do acréscimo ou desconto
    '''-163 – DLL de Desconto e Acréscimo: parâmetro inválido
    '''-164 – Uso LIMITADO de DESCONTOS e ACRÉSCIMOS encerrado
    ''' -165 – Deve existir um produto cadastrado para aplicação do desconto
    ''' -166 – Para ativar o recurso é preciso remover o Uso Limitado de Descontos e Acréscimos
    '''-167 – Neste modelo de impressora o sub-total deve ser zero, pois não é feito o cálculo em software
    '''-168 – Não existe promoção cadastrada
    '''-300 – Erro de desconto e acréscimo: conversão de valor do cupom para desconto ou acréscimo
    '''-301 – Erro de desconto e acréscimo: sub-total antes do desconto ou acréscimo menor que zero!
    '''-302 – Erro de desconto e acréscimo: divisão por zero!
    '''-303 – Erro de desconto e acréscimo: divisão por zero!
    '''-304 – Erro de desconto e acréscimo: divisão por zero!
    '''-305 – Erro de desconto e acréscimo: total antes do desconto ou acréscimo menor que zero!
    '''-306 – Erro de desconto e acréscimo: algum item possui valor de desconto que seja maior que o seu total!
    '''-307 – Erro de cupom: algum item possui total menor que zero!
    '''-400 – Erro de desconto e acréscimo: item possui valor menor que o acréscimo em reais!
    '''-401 – Erro de desconto e acréscimo: item possui valor menor que o acréscimo em percentual!
    '''-402 – Erro de desconto e acréscimo: item possui valor menor que o desconto em reais!
    '''-403 – Erro de desconto e acréscimo: item possui valor menor que o desconto em percentual!
    '''-27 – Erro genérico
    '''-53 – Método não executado, parâmetro inválido
    '''-54 – Impressora Off-Line
    '''-55 – Impressora sem papel
    '''-56 – Impressora inicializando
    '''-87 – Atingido limite máximo de descontos ou acréscimos independentes de itens.
    '''-33 – Estado do cupom inválido para execução o método
    '''-99 – Impressora Off-Line
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFTotalizar_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrTipoDescAcresc As String, ByVal StrValorDescAcresc As String) As Integer
    ''' <summary>
    '''  Registra a forma de pagamento e valor do pagamento.
    ''' </summary>
    ''' <param name="StrFormaPgto">String com o nome da forma de pagamento.</param>
    ''' <param name="StrValor">String com o valor do pagamento.</param>
    ''' <returns>"1 - Executado com Êxito<br />
    ''' 0 - Erro de Comunicação, não foi possível enviar o método<br />
    ''' -1 – Estado do cupom inválido para execução o método<br />
    ''' -2 – Ponteiro nulo de parâmetro<br />
    ''' -4 –Forma de Pagto, selecionada não cadastrada<br />
    ''' -5 – Formas de Pagto, esgotadas<br />
    ''' -6 – Acréscimos/Descontos, já efetuados<br />
    ''' -27 – Erro genérico<br />
    ''' -53 – Método não executado, parâmetro inválido<br />
    ''' -54 – Impressora Off-Line<br />
    ''' -55 – Impressora sem papel<br />
    ''' -56 – Impressora inicializando<br />
    ''' -99 – Impressora Off-Line<br /></returns>
    ''' <remarks></remarks>
    Declare Function aCFEfetuarPagamento_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrFormaPgto As String, ByVal StrValor As String) As Integer

    ''' <summary>
    ''' Fecha o cupom fiscal aberto.
    ''' </summary>
    ''' <param name="StrMsgPromocional">String com a mensagem promocional à ser impressa. (opcional)</param>
    ''' <returns>"1 - Executado com Êxito<br />
    ''' 0 - Erro de Comunicação, não foi possível enviar o método<br />
    ''' -1 – Estado do cupom inválido para execução o método<br />
    ''' -134 – <br />
    ''' -252 – Impressora Off-Line<br />
    ''' -253 – Impressora sem papel<br />
    ''' -254 – Impressora inicializando<br />
    ''' -27 – Erro Genérico<br /></returns>
    ''' <remarks></remarks>
    Declare Function tCFEncerrar_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrMsgPromocional As String) As Integer

    ''' <summary>
    ''' Realiza a simulação de um WS para que seja possível verificar se está online o WS.
    ''' </summary>  
    ''' <returns>
    ''' 1 - Executado com Êxito<br />
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function rStatusWS_NFCe_Quarodor Lib "QuarodorFrameWork.dll" () As Integer

    ''' <summary>
    ''' Verifica o status da NFC-e caso tenha conexão com a Internet.
    ''' </summary>
    ''' <returns>
    ''' 1 - Executado com Êxito<br />
    ''' 0 - Erro de Comunicação, não foi possível enviar o método<br />
    ''' -2 – Não foi possível comunicar com Webservice<br />
    ''' Consultar o log NFCe.log.
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function rCFVerificarStatus_NFCe_Quarodor Lib "QuarodorFrameWork.dll" () As Integer

    ''' <summary>
    ''' Lança acréscimo a item já vendido.
    ''' </summary>
    ''' <param name="StrNumItem"> String com o número(índice do item) à cancelar.</param>
    ''' <param name="StrTipoAcres">String com o tipo de acréscimo (A$ ou A%).</param>
    ''' <param name="StrValorAcres">String com o valor do acréscimo.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -2 - Ponteiro nulo de parâmetro
    ''' -15 – Erro de Mecânica
    ''' -25 – Erro de chaveamento do status – alíquota
    ''' -27 – Erro genérico
    ''' -28 – Erro de leitura de totais
    ''' -33 – É preciso fechar o cupom ou fazer um acréscimo de desconto ou acréscimo por item
    ''' -45 – Erro de gravação da MFD
    ''' -54 – Impressora Off-Line
    ''' -55 – Impressora sem papel
    ''' -56 – Impressora inicializando
    ''' -95 – Cupom não está aberto
    ''' -99 – Impressora Off-Line
    ''' -104 – Sub-total não zerado ou igual a 0
    ''' -131 – Item já vendido
    ''' -135 – Valor do acréscimo é maior que o permitido
    ''' -350 – Número do item inexistente
    ''' -352 – Número total de descontos por item excedido
    ''' -353 – Valor do desconto é maior que o valor do item
    ''' -354 – Valor do item é menor que o valor do desconto
    ''' -355 – Erro de desconto e acréscimo: conversão de valor do item para desconto ou acréscimo
    ''' -356 – Erro de desconto e acréscimo: item com valor total menor ou igual a zero
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFLancarAcrescimoItem_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNumItem As String, ByVal StrTipoAcres As String, ByVal StrValorAcres As String) As Integer

    ''' <summary>
    ''' Lança desconto à item já vendido.
    ''' </summary>
    ''' <param name="StrNumItem"> String com o número(índice do item) à cancelar.</param>
    ''' <param name="StrTipoDesc">String com o tipo de desconto ($ ou %).</param>
    ''' <param name="StrValorDesc">String com o valor do desconto.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -2 - Ponteiro nulo de parâmetro
    ''' -15 – Erro de Mecânica
    ''' -25 – Erro de chaveamento do status – alíquota
    ''' -27 – Erro genérico
    ''' -28 – Erro de leitura de totais
    ''' -33 – É preciso fechar o cupom ou fazer um acréscimo de desconto ou acréscimo por item
    ''' -45 – Erro de gravação da MFD
    ''' -54 – Impressora Off-Line
    ''' -55 – Impressora sem papel
    ''' -56 – Impressora inicializando
    ''' -95 – Cupom não está aberto
    ''' -99 – Impressora Off-Line
    ''' -104 – Sub-total não zerado ou igual a 0
    ''' -131 – Item já vendido
    ''' -135 – Valor do acréscimo é maior que o permitido
    ''' -350 – Número do item inexistente
    ''' -352 – Número total de descontos por item excedido
    ''' -353 – Valor do desconto é maior que o valor do item
    ''' -354 – Valor do item é menor que o valor do desconto
    ''' -355 – Erro de desconto e acréscimo: conversão de valor do item para desconto ou acréscimo
    ''' -356 – Erro de desconto e acréscimo: item com valor total menor ou igual a zero
    ''' -357 – Valor do desconto por item maior do que o valor total do item
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFLancarDescontoItem_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNumItem As String, ByVal StrTipoDesc As String, ByVal StrValorDesc As String) As Integer


    ''' <summary>
    ''' Cancela a quantidade do item desejada.
    ''' </summary>
    ''' <param name="StrNumItem"> String com o número(índice do item) à cancelar.</param>
    ''' <param name="StrQuantidade">String com a quantidade(opcional) para cancelamento parcial do item.
    ''' Se quantidade não for informada, ou for igual a zero, ou igual a quantidade total do item,
    ''' então o item será total/completamente cancelado
    ''' </param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -2 - Ponteiro nulo de parâmetro
    ''' -15 – Erro de Mecânica
    ''' -25 – Erro de chaveamento do status – alíquota
    ''' -27 – Erro genérico
    ''' -28 – Erro de leitura de totais
    ''' -33 – É preciso fechar o cupom ou fazer um acréscimo de desconto ou acréscimo por item
    ''' -45 – Erro de gravação da MFD
    ''' -54 – Impressora Off-Line
    ''' -55 – Impressora sem papel
    ''' -56 – Impressora inicializando
    ''' -95 – Cupom não está aberto
    ''' -99 – Impressora Off-Line
    ''' -104 – Sub-total não zerado ou igual a 0
    ''' -131 – Item já vendido
    ''' -352 – Número total de cancelamentos excedido
    ''' -353 – Quantidade a ser cancelada maior do que a quantidade vendida
    ''' -354 – Cancelamento de itens não é permitido nesta impressora
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFCancelarItemParcial_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNumItem As String, ByVal StrQuantidade As String) As Integer

    ''' <summary>
    ''' Cancela item vendido.
    ''' </summary>
    ''' <param name="StrNumItem"> String com o número(índice do item) à cancelar.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -2 - Ponteiro nulo de parâmetro
    ''' -15 – Erro de Mecânica
    ''' -25 – Erro de chaveamento do status – alíquota
    ''' -27 – Erro genérico
    ''' -28 – Erro de leitura de totais
    ''' -33 – É preciso fechar o cupom ou fazer um acréscimo de desconto ou acréscimo por item
    ''' -45 – Erro de gravação da MFD
    ''' -54 – Impressora Off-Line
    ''' -55 – Impressora sem papel
    ''' -56 – Impressora inicializando
    ''' -95 – Cupom não está aberto
    ''' -99 – Impressora Off-Line
    ''' -104 – Sub-total não zerado ou igual a 0
    ''' -131 – Item já vendido
    ''' -352 – Número total de cancelamentos excedido
    ''' -354 – Cancelamento de itens não é permitido nesta impressora
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFCancelarItem_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNumItem As String) As Integer

    ''' <summary>
    ''' Cancela o acréscimo do item desejado.
    ''' </summary>
    ''' <param name="StrNumItem"> String com o número(índice do item) da qual se deseja cancelar o acréscimo.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -2 - Ponteiro nulo de parâmetro
    ''' -15 – Erro de Mecânica
    ''' -25 – Erro de chaveamento do status – alíquota
    ''' -27 – Erro genérico
    ''' -28 – Erro de leitura de totais
    ''' -33 – É preciso fechar o cupom ou fazer um acréscimo de desconto ou acréscimo por item
    ''' -45 – Erro de gravação da MFD
    ''' -54 – Impressora Off-Line
    ''' -55 – Impressora sem papel
    ''' -56 – Impressora inicializando
    ''' -95 – Cupom não está aberto
    ''' -99 – Impressora Off-Line
    ''' -104 – Sub-total não zerado ou igual a 0
    ''' -131 – Item já vendido
    ''' -355 – Erro de desconto e acréscimo: conversão de valor do item para desconto ou acréscimo
    ''' -356 – Erro de desconto e acréscimo: item com valor total menor ou igual a zero
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFCancelarAcrescimoItem_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNumItem As String) As Integer


    ''' <summary>
    ''' Cancela o desconto do item desejado.
    ''' </summary>
    ''' <param name="StrNumItem">String com o número(índice do item) da qual se deseja cancelar o desconto.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -2 - Ponteiro nulo de parâmetro
    ''' -15 – Erro de Mecânica
    ''' -25 – Erro de chaveamento do status – alíquota
    ''' -27 – Erro genérico
    ''' -28 – Erro de leitura de totais
    ''' -33 – É preciso fechar o cupom ou fazer um acréscimo de desconto ou acréscimo por item
    ''' -45 – Erro de gravação da MFD
    ''' -54 – Impressora Off-Line
    ''' -55 – Impressora sem papel
    '''-56 – Impressora inicializando
    ''' -95 – Cupom não está aberto
    ''' -99 – Impressora Off-Line
    ''' -104 – Sub-total não zerado ou igual a 0
    ''' -131 – Item já vendido
    ''' -355 – Erro de desconto e acréscimo: conversão de valor do item para desconto ou acréscimo
    ''' -356 – Erro de desconto e acréscimo: item com valor total menor ou igual a zero
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFCancelarDescontoItem_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNumItem As String) As Integer


    ''' <summary>
    ''' Efetua o cancelamento do cupom.
    ''' </summary>
    ''' <param name="StrNNF">String com o número da NFCe à cancelar.</param>
    ''' <param name="StrNSerie">String com o número da série da NFCe à cancelar.</param>
    ''' <param name="StrChAcesso">String com o número da chave de acesso da NFCe à cancelar.</param>
    ''' <param name="StrProtAutorizacao">String com o número do protocolo de transmissão da NFCe à cancelar.</param>
    ''' <param name="StrJustificativa">String com a justificativa de cancelamento de NFCe.</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' Consultar o Log NFCe.log
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function tCFCancelar_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrNNF As String, ByVal StrNSerie As String, ByVal StrChAcesso As String, ByVal StrProtAutorizacao As String, ByVal StrJustificativa As String) As Integer

    ''' <summary>
    ''' Estorna forma de pagamento TEF.
    ''' </summary>
    ''' <param name="StrFormaPagtoEstornada">String com o nome da forma de pagamento estornada. (opcional)</param>
    ''' <param name="StrFormaPagtoEfetivada">String com o nome da forma de pagamento efetivada.</param>
    ''' <param name="StrValor">String com o valor do pagamento à ser estornado. (opcional)</param>
    ''' <returns>"1 - Executado com Êxito
    ''' 0 - Erro de Comunicação, não foi possível enviar o método
    ''' -1 – Estado do cupom inválido para execução o método
    ''' -2 – Ponteiro nulo de parâmetro
    ''' -4 – Forma de Pagto, selecionada não cadastrada
    ''' -5 – Valor maior que o permitido
    ''' -6 – Saldo menor que o troco
    '''-10 – Método não executado, parâmetro inválido
    '''-11 – Impressora Off-Line
    ''' -12 – Impressora sem papel
    ''' -13 – Impressora inicializando
    ''' </returns>
    ''' <remarks></remarks>
    Declare Function aCFEstornarPagamento_NFCe_Quarodor Lib "QuarodorFrameWork.dll" (ByVal StrFormaPagtoEstornada As String, ByVal StrFormaPagtoEfetivada As String, ByVal StrValor As String) As Integer


#End Region

#End Region

#Region "Funções"

    ''' <summary>
    ''' Função para retornar a descrição do códigos do QuarodorFramework.dll
    ''' </summary>
    ''' <param name="iRetorno">Código de retorno</param>
    ''' <returns>String - Descrição do código de retorno</returns>
    ''' <remarks></remarks>
    Public Shared Function QuarodorFramework_Mostrar_Retorno_DUAL(ByVal iRetorno As Integer) As String
        ' The function name doubles as the result variable. Starting it at String.Empty makes that
        ' the return value for any code not in the list below.
        QuarodorFramework_Mostrar_Retorno_DUAL = String.Empty
        ' Only these nine codes reach the Select, so a new Case takes effect only once its code is
        ' also added here. Or evaluates every comparison, which does no harm for plain integer
        ' tests.
        If iRetorno = 1 Or iRetorno = 0 Or iRetorno = -27 Or iRetorno = -50 Or iRetorno = -51 Or iRetorno = -52 Or iRetorno = -1 Or iRetorno = -2 Or iRetorno = -99 Then
            Select Case iRetorno
                'Códigos de retorno de Comunicação 
                Case 0
                    ' 0 and 1 are shared by most DUAL calls: 0 means the method could not be sent,
                    ' 1 means success.
                    QuarodorFramework_Mostrar_Retorno_DUAL = "0 - Erro de comunicação, não foi possível enviar o método!"
                Case 1
                    QuarodorFramework_Mostrar_Retorno_DUAL = "1 - Operação Realizada com Sucesso!"
                Case -1
                    ' -1 and -2 get registry-key and row/column meanings here. The text comes from
                    ' this table alone, so the status query, whose summary lists -2 as a generic
                    ' error, is still reported as invalid rows and columns.
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-1 - Erro de atualização de Chave!"
                Case -2
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-2 - Linhas e Colunas inválidas!"
                Case -27
                    ' aCFAbrir_NFCe_Quarodor documents the same -27, -50, -51, -52 and -99 meanings
                    ' as this table, so its result fits this helper.
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-27 - Erro Generico!"
                Case -50
                    ' -50 to -52 describe the printer state (off-line, out of paper, starting up)
                    ' rather than the arguments.
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-50 - Impressora OFF-LINE!"
                Case -51
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-51 - Impressora Sem Papel!"
                Case -52
                    ' The NFC-e helper reads -52 as a temporary-file write error instead.
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-52 - Impressora inicializando!"
                Case -99
                    ' iImprimirTexto_DUAL_QuarodorFramework documents -99 with the same
                    ' invalid-parameter meaning.
                    QuarodorFramework_Mostrar_Retorno_DUAL = "-99 - Método não executado, parâmetro inválido!"
                Case Else
                    QuarodorFramework_Mostrar_Retorno_DUAL = "Retorno não esperado!"
            End Select
        End If
    End Function

    ''' <summary>
    ''' Função para retornar a descrição do códigos do QuarodorFramework.dll para a função de Cupom Fiscal Eletrônico em conjunto com a Sefaz
    ''' </summary>
    ''' <param name="iRetorno">Código de retorno</param>
    ''' <returns>String - Descrição do código de retorno</returns>
    ''' <remarks></remarks>
    Public Shared Function QuarodorFramework_Mostrar_Retorno_NFCe(ByVal iRetorno As Integer) As String
        ' Follows the same pattern as the DUAL helper: the function name is the result, and
        ' String.Empty is returned for any code outside the list below.
        QuarodorFramework_Mostrar_Retorno_NFCe = String.Empty

        ' Only the codes listed here reach the Select, so a Case takes effect only once its code is
        ' also in this list. The close call's documented -27, -252, -253 and -254 fall outside the
        ' list and give an empty string.
        If iRetorno = 1 Or iRetorno = 0 Or iRetorno = -1 Or iRetorno = -2 Or iRetorno = -3 Or iRetorno = -4 Or iRetorno = -5 Or iRetorno = -135 Or iRetorno = -134 Or iRetorno = -133 Or iRetorno = -132 Or iRetorno = -131 Or iRetorno = -130 Or iRetorno = -99 Or iRetorno = -52 _
            Or iRetorno = -6 Or iRetorno = -11 Or iRetorno = -12 Or iRetorno = -21 Or iRetorno = -30 Or iRetorno = -31 Or iRetorno = -100 Or iRetorno = -120 Or iRetorno = -121 Or iRetorno = -122 Or iRetorno = -123 Then

            Select Case iRetorno
                'Codigos de retorno de Comunicação
                Case 0
                    ' 0 is worded as no contact with the non-fiscal printer, where the DUAL table
                    ' speaks of the method not being sent.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "0 - Não foi possível comunicar com a impressora não fiscal!"
                Case 1
                    QuarodorFramework_Mostrar_Retorno_NFCe = "1 - Operação realizada com sucesso!"
                Case -1
                    ' -1 and -2 carry NFC-e meanings here (execution error, invalid key); the DUAL
                    ' table words the same numbers differently.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-1 - Erro encontrado na execução do método!"
                Case -2
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-2 - Chave inválida!"
                Case -3
                    ' -3 and -4 both refer to the invoice XML: -3 to the schema check, -4 to the
                    ' format.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-3 - Falha no schema XML!"
                Case -4
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-4 - XML Fora do padrão!"
                Case -5
                    ' -5 is this table's generic error, while the DUAL table and several
                    ' declarations use -27 for that meaning.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-5 - Erro genérico!"
                Case -6
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-6 - Nota já cadastrada na base de dados!"
                Case -11
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-11 - Índice inexistente passado como parâmetro!"
                Case -12
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-12 - Pagamento informado não existe no cupom!"
                Case -21
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-21 - Não existe acréscimo ou desconto a ser cancelado!"
                Case -30
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-30 - Lista não possui itens!"
                Case -31
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-31 - Quantidade informada não pode ser maior que a quantidade vendida!"
                Case -52
                    ' Here -52 is a temporary-file write error, matching the
                    ' aCFTotalizar_NFCe_Quarodor documentation but not the printer-initializing
                    ' meaning in the DUAL table.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-52 - Erro ao gravar em arquivo temporário!"
                Case -99
                    ' This text is shown for -99 whatever a declaration lists for it;
                    ' aCFEfetuarPagamento_NFCe_Quarodor, for one, documents -99 as printer off-line.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-99 - Parâmetros inválidos ou ponteiro nulo de parâmetro!"
                Case -100
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-100 - Estado do cupom inválido para execução o método!"
                Case -120
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-120 - Encontrada tag inválida!"
                Case -121
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-121 - Estrutura Invalida!"
                Case -122
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-122 - Tag obrigatória não foi informada!"
                Case -123
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-123 - Tag obrigatória não tem valor preenchido!"
                Case -130
                    ' -130 to -135 follow the invoice phases in order: already open, not open, not
                    ' in sale, not in totalizing, not in payment, not in closing. A phase code
                    ' points to a call made outside its phase.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-130 - NFCe já aberta!"
                Case -131
                    ' The item discount, surcharge and cancel declarations document -131 as item
                    ' already sold, yet this table reports it as no open NFC-e.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-131 - NFCe não aberta!"
                Case -132
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-132 - NFCe não em fase de venda!"
                Case -133
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-133 - NFCe não em fase de totalização!"
                Case -134
                    ' tCFEncerrar_NFCe_Quarodor lists -134 without a description, and this is the
                    ' text it receives.
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-134 - NFCe não em fase de pagamento!"
                Case -135
                    QuarodorFramework_Mostrar_Retorno_NFCe = "-135 - NFCe não em fase de encerramento!"
                Case Else
                    QuarodorFramework_Mostrar_Retorno_NFCe = "Retorno não esperado!"
            End Select

        End If
    End Function

#End Region

End Class
End Namespace
