<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FR_QuarodorFramework_NFCe
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MétodoDeConfiguraçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetectarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurarMiniImpressoraDUALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurarChaveDesenvolvedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurarDadosClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetornoValoresXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoDeEmissãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirNFCeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFAbrirNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VenderItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFVenderNFCeQuarodorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescontoEAcréscimoDeItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelarItemParcialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelarDescontoOuAcréscimoDeItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelamentoDaNFCeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoTCFCancelarNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstornarPagamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestarImpressoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestaServidorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusCupomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoDeConfiguraçãoToolStripMenuItem, Me.MétodoDeEmissãoToolStripMenuItem, Me.TestarToolStripMenuItem, Me.VersãoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(840, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MétodoDeConfiguraçãoToolStripMenuItem
        '
        Me.MétodoDeConfiguraçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetectarToolStripMenuItem, Me.ConfigurarMiniImpressoraDUALToolStripMenuItem, Me.ConfigurarChaveDesenvolvedorToolStripMenuItem, Me.ConfigurarDadosClienteToolStripMenuItem, Me.RetornoValoresXMLToolStripMenuItem})
        Me.MétodoDeConfiguraçãoToolStripMenuItem.Name = "MétodoDeConfiguraçãoToolStripMenuItem"
        Me.MétodoDeConfiguraçãoToolStripMenuItem.Size = New System.Drawing.Size(136, 20)
        Me.MétodoDeConfiguraçãoToolStripMenuItem.Text = "Método Configuração"
        '
        'DetectarToolStripMenuItem
        '
        Me.DetectarToolStripMenuItem.Name = "DetectarToolStripMenuItem"
        Me.DetectarToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.DetectarToolStripMenuItem.Text = "Detectar Mini-Impressora (automático)"
        '
        'ConfigurarMiniImpressoraDUALToolStripMenuItem
        '
        Me.ConfigurarMiniImpressoraDUALToolStripMenuItem.Name = "ConfigurarMiniImpressoraDUALToolStripMenuItem"
        Me.ConfigurarMiniImpressoraDUALToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.ConfigurarMiniImpressoraDUALToolStripMenuItem.Text = "Configurar Mini-Impressora (Dual)"
        '
        'ConfigurarChaveDesenvolvedorToolStripMenuItem
        '
        Me.ConfigurarChaveDesenvolvedorToolStripMenuItem.Name = "ConfigurarChaveDesenvolvedorToolStripMenuItem"
        Me.ConfigurarChaveDesenvolvedorToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.ConfigurarChaveDesenvolvedorToolStripMenuItem.Text = "Configurar Chave Desenvolvedor"
        '
        'ConfigurarDadosClienteToolStripMenuItem
        '
        Me.ConfigurarDadosClienteToolStripMenuItem.Name = "ConfigurarDadosClienteToolStripMenuItem"
        Me.ConfigurarDadosClienteToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.ConfigurarDadosClienteToolStripMenuItem.Text = "Configurar Dados Cliente"
        '
        'RetornoValoresXMLToolStripMenuItem
        '
        Me.RetornoValoresXMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem})
        Me.RetornoValoresXMLToolStripMenuItem.Name = "RetornoValoresXMLToolStripMenuItem"
        Me.RetornoValoresXMLToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.RetornoValoresXMLToolStripMenuItem.Text = "Retorno Valores XML"
        '
        'MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem.Name = "MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem"
        Me.MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem.Text = "Método regRetornarValor_NFCe_Quarodor"
        '
        'MétodoDeEmissãoToolStripMenuItem
        '
        Me.MétodoDeEmissãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirNFCeToolStripMenuItem, Me.VenderItemToolStripMenuItem, Me.DescontoEAcréscimoDeItemToolStripMenuItem, Me.CancelarItemParcialToolStripMenuItem, Me.CancelarDescontoOuAcréscimoDeItemToolStripMenuItem, Me.TotalizarToolStripMenuItem, Me.PagarToolStripMenuItem, Me.EncerrarToolStripMenuItem, Me.CancelamentoDaNFCeToolStripMenuItem, Me.EstornarPagamentoToolStripMenuItem})
        Me.MétodoDeEmissãoToolStripMenuItem.Name = "MétodoDeEmissãoToolStripMenuItem"
        Me.MétodoDeEmissãoToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.MétodoDeEmissãoToolStripMenuItem.Text = "Método Emissão"
        '
        'AbrirNFCeToolStripMenuItem
        '
        Me.AbrirNFCeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFAbrirNFCeQuarodorToolStripMenuItem})
        Me.AbrirNFCeToolStripMenuItem.Name = "AbrirNFCeToolStripMenuItem"
        Me.AbrirNFCeToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.AbrirNFCeToolStripMenuItem.Text = "Abrir NFC-e"
        '
        'MétodoACFAbrirNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFAbrirNFCeQuarodorToolStripMenuItem.Name = "MétodoACFAbrirNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFAbrirNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MétodoACFAbrirNFCeQuarodorToolStripMenuItem.Text = "Método aCFAbrir_NFCe_Quarodor"
        '
        'VenderItemToolStripMenuItem
        '
        Me.VenderItemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFVenderNFCeQuarodorToolStripMenuItem1})
        Me.VenderItemToolStripMenuItem.Name = "VenderItemToolStripMenuItem"
        Me.VenderItemToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.VenderItemToolStripMenuItem.Text = "Vender Item"
        '
        'MétodoACFVenderNFCeQuarodorToolStripMenuItem1
        '
        Me.MétodoACFVenderNFCeQuarodorToolStripMenuItem1.Name = "MétodoACFVenderNFCeQuarodorToolStripMenuItem1"
        Me.MétodoACFVenderNFCeQuarodorToolStripMenuItem1.Size = New System.Drawing.Size(257, 22)
        Me.MétodoACFVenderNFCeQuarodorToolStripMenuItem1.Text = "Método aCFVender_NFCe_Quarodor"
        '
        'DescontoEAcréscimoDeItemToolStripMenuItem
        '
        Me.DescontoEAcréscimoDeItemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem, Me.MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem})
        Me.DescontoEAcréscimoDeItemToolStripMenuItem.Name = "DescontoEAcréscimoDeItemToolStripMenuItem"
        Me.DescontoEAcréscimoDeItemToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.DescontoEAcréscimoDeItemToolStripMenuItem.Text = "Desconto e Acréscimo de Item"
        '
        'MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem.Name = "MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem.Text = "Método aCFLancarAcrescimoItem_NFCe_Quarodor"
        '
        'MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem.Name = "MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem.Text = "Método aCFLancarDescontoItem_NFCe_Quarodor"
        '
        'CancelarItemParcialToolStripMenuItem
        '
        Me.CancelarItemParcialToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem, Me.MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem})
        Me.CancelarItemParcialToolStripMenuItem.Name = "CancelarItemParcialToolStripMenuItem"
        Me.CancelarItemParcialToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.CancelarItemParcialToolStripMenuItem.Text = "Cancelar Item Parcial"
        '
        'MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem.Name = "MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem.Text = "Método aCFCancelarItemParcial_NFCe_Quarodor"
        '
        'MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem.Name = "MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem.Text = "Método aCFCancelarItem_NFCe_Quarodor"
        '
        'CancelarDescontoOuAcréscimoDeItemToolStripMenuItem
        '
        Me.CancelarDescontoOuAcréscimoDeItemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem, Me.MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem})
        Me.CancelarDescontoOuAcréscimoDeItemToolStripMenuItem.Name = "CancelarDescontoOuAcréscimoDeItemToolStripMenuItem"
        Me.CancelarDescontoOuAcréscimoDeItemToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.CancelarDescontoOuAcréscimoDeItemToolStripMenuItem.Text = "Cancelar Desconto ou Acréscimo em Item"
        '
        'MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem.Name = "MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem.Text = "Método aCFCancelarAcrescimoItem_NFCe_Quarodor"
        '
        'MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem.Name = "MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem.Text = "Método aCFCancelarDescontoItem_NFCe_Quarodor"
        '
        'TotalizarToolStripMenuItem
        '
        Me.TotalizarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1})
        Me.TotalizarToolStripMenuItem.Name = "TotalizarToolStripMenuItem"
        Me.TotalizarToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.TotalizarToolStripMenuItem.Text = "Totalizar"
        '
        'MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1
        '
        Me.MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1.Name = "MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1"
        Me.MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1.Size = New System.Drawing.Size(265, 22)
        Me.MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1.Text = "Método aCFTotalizar_NFCe_Quarodor"
        '
        'PagarToolStripMenuItem
        '
        Me.PagarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1})
        Me.PagarToolStripMenuItem.Name = "PagarToolStripMenuItem"
        Me.PagarToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.PagarToolStripMenuItem.Text = "Pagar"
        '
        'MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1
        '
        Me.MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1.Name = "MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1"
        Me.MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1.Size = New System.Drawing.Size(318, 22)
        Me.MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1.Text = "Método aCFEfetuarPagamento_NFCe_Quarodor"
        '
        'EncerrarToolStripMenuItem
        '
        Me.EncerrarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem})
        Me.EncerrarToolStripMenuItem.Name = "EncerrarToolStripMenuItem"
        Me.EncerrarToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.EncerrarToolStripMenuItem.Text = "Encerrar"
        '
        'MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem.Name = "MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem"
        Me.MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem.Text = "Método tCFEncerrar_NFCe_Quarodor"
        '
        'CancelamentoDaNFCeToolStripMenuItem
        '
        Me.CancelamentoDaNFCeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoTCFCancelarNFCeQuarodorToolStripMenuItem})
        Me.CancelamentoDaNFCeToolStripMenuItem.Name = "CancelamentoDaNFCeToolStripMenuItem"
        Me.CancelamentoDaNFCeToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.CancelamentoDaNFCeToolStripMenuItem.Text = "Cancelamento de NFC-e"
        '
        'MétodoTCFCancelarNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoTCFCancelarNFCeQuarodorToolStripMenuItem.Name = "MétodoTCFCancelarNFCeQuarodorToolStripMenuItem"
        Me.MétodoTCFCancelarNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.MétodoTCFCancelarNFCeQuarodorToolStripMenuItem.Text = "Método tCFCancelar_NFCe_Quarodor"
        '
        'EstornarPagamentoToolStripMenuItem
        '
        Me.EstornarPagamentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem})
        Me.EstornarPagamentoToolStripMenuItem.Name = "EstornarPagamentoToolStripMenuItem"
        Me.EstornarPagamentoToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.EstornarPagamentoToolStripMenuItem.Text = "Estornar Pagamento"
        '
        'MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem.Name = "MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem"
        Me.MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem.Text = "Método aCFEstornarPagamento_NFCe_Quarodor"
        '
        'TestarToolStripMenuItem
        '
        Me.TestarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestarImpressoraToolStripMenuItem, Me.TestaServidorToolStripMenuItem, Me.StatusCupomToolStripMenuItem})
        Me.TestarToolStripMenuItem.Name = "TestarToolStripMenuItem"
        Me.TestarToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.TestarToolStripMenuItem.Text = "Testar"
        '
        'TestarImpressoraToolStripMenuItem
        '
        Me.TestarImpressoraToolStripMenuItem.Name = "TestarImpressoraToolStripMenuItem"
        Me.TestarImpressoraToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TestarImpressoraToolStripMenuItem.Text = "Testar Impressora"
        '
        'TestaServidorToolStripMenuItem
        '
        Me.TestaServidorToolStripMenuItem.Name = "TestaServidorToolStripMenuItem"
        Me.TestaServidorToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TestaServidorToolStripMenuItem.Text = "Testa Servidor"
        '
        'StatusCupomToolStripMenuItem
        '
        Me.StatusCupomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem})
        Me.StatusCupomToolStripMenuItem.Name = "StatusCupomToolStripMenuItem"
        Me.StatusCupomToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.StatusCupomToolStripMenuItem.Text = "Status Cupom"
        '
        'MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem
        '
        Me.MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem.Name = "MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem"
        Me.MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem.Text = "Método rCFVerificarStatus_NFCe_Quarodor"
        '
        'VersãoToolStripMenuItem
        '
        Me.VersãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.VersãoToolStripMenuItem.Name = "VersãoToolStripMenuItem"
        Me.VersãoToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.VersãoToolStripMenuItem.Text = "Versão"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem2.Text = "1.3.9 - 21/01/2014"
        '
        'FR_QuarodorFramework_NFCe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Arte_SolucaoNFCe_840x472_21102013
        Me.ClientSize = New System.Drawing.Size(840, 470)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FR_QuarodorFramework_NFCe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuarodorFramework - NFCe"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MétodoDeConfiguraçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoDeEmissãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetectarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurarMiniImpressoraDUALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurarChaveDesenvolvedorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirNFCeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VenderItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFAbrirNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncerrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFVenderNFCeQuarodorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFTotalizarNFCeQuarodorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFEfetuarPagamentoNFCeQuarodorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoTCFEncerrarNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestarImpressoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestaServidorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurarDadosClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetornoValoresXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoRegRetornarValorNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusCupomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoRCFVerificarStatusNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DescontoEAcréscimoDeItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelarItemParcialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelarDescontoOuAcréscimoDeItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelamentoDaNFCeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstornarPagamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFLancarAcrescimoItemNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFLancarDescontoItemNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFCancelarItemParcialNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFCancelarItemNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFCancelarAcrescimoItemNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFCancelarDescontoItemNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoTCFCancelarNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MétodoACFEstornarPagamentoNFCeQuarodorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
