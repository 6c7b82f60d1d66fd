Imports CyvoTec.DFW.Declaracoes
Public Class FR_ConfigurarCliente

    ''' <summary>
    ''' Closes only this form; the CNPJ is already stored by the time the user can close it.
    ''' </summary>
    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Stores the typed CNPJ under the registry value CONFIGURACAO\EmpCNPJ, then confirms with the
    ''' same text.
    ''' </summary>
    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim PAR_CNPJ As String

        PAR_CNPJ = TB_CNPJ.Text

        ' Only an empty box is refused; any other text is stored unchanged.
        If TB_CNPJ.Text = "" Then
            MessageBox.Show("Preencha o CNPJ!", "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Stored beside the developer key (CONFIGURACAO\EmpPK); aCFVender needs it before the first item.
        regAlterarValor_NFCe_Quarodor("CONFIGURACAO\EmpCNPJ", PAR_CNPJ)
        ' Job06 expects exactly "Configurado para: " followed by the CNPJ.
        MessageBox.Show("Configurado para: " + PAR_CNPJ, "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
