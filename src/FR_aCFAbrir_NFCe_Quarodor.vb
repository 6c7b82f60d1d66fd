' Windows form that reads a buyer's CPF/CNPJ, name and address from text boxes, passes them as
' strings to aCFAbrir_NFCe_Quarodor, and shows its integer return translated by
' QuarodorFramework_Mostrar_Retorno_NFCe in a message box.
Imports CyvoTec.DFW.Declaracoes


Public Class FR_aCFAbrir_NFCe_Quarodor

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub

    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click
        Dim cnpjcpf As String
        Dim razaosocial As String
        Dim lgr As String
        Dim num As String
        Dim bairro As String
        Dim cmun As String
        Dim mun As String
        Dim uf As String
        Dim cep As String
        Dim retorno As Integer

        cnpjcpf = TB_CPF.Text
        razaosocial = TB_Nome.Text
        lgr = TB_Lgr.Text
        num = TB_num.Text
        bairro = TB_Bairro.Text
        cmun = TB_CodMun.Text
        mun = TB_Municipio.Text
        uf = TB_UF.Text
        cep = TB_CEP.Text

        ' A blank street makes the address optional; a filled street requires number, district,
        ' municipality code, municipality and UF, while CEP is never checked.
        If TB_Lgr.Text <> "" Then
            If TB_num.Text <> "" And TB_Bairro.Text <> "" And TB_CodMun.Text <> "" And TB_Municipio.Text <> "" And TB_UF.Text <> "" Then
                retorno = aCFAbrir_NFCe_Quarodor(cnpjcpf, razaosocial, lgr, num, bairro, cmun, mun, uf, cep)
                MessageBox.Show(QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' No call is made here, so a partly typed address never reaches the library.
                MsgBox("Logradouro foi informado, preencha todos os campos obrigatórios!", vbInformation, "Quarodor DLL Framework")
            End If
        Else
            ' Other address fields are still passed as typed, even when filled.
            retorno = aCFAbrir_NFCe_Quarodor(cnpjcpf, razaosocial, lgr, num, bairro, cmun, mun, uf, cep)
            MessageBox.Show(QuarodorFramework_Mostrar_Retorno_NFCe(retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

End Class
