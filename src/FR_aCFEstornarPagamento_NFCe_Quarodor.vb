' Form that sends the text of three boxes to aCFEstornarPagamento_NFCe_Quarodor when Enviar is
' clicked and shows its integer return, converted to text by
' QuarodorFramework_Mostrar_Retorno_NFCe, in a message box.
Imports CyvoTec.DFW.Declaracoes

Public Class FR_aCFEstornarPagamento_NFCe_Quarodor

    Private Sub BT_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Enviar.Click

        Dim Retorno As Integer
        Dim FormaEstornada As String
        Dim FormaEfetivada As String
        Dim Valor As String

        FormaEstornada = TB_PagEstorna.Text
        FormaEfetivada = TB_FormEfetivada.Text
        Valor = TB_Valor.Text

        ' The three values are passed exactly as typed, without trimming or checks, so empty boxes
        ' are sent as empty strings.
        Retorno = aCFEstornarPagamento_NFCe_Quarodor(FormaEstornada, FormaEfetivada, Valor)

        MessageBox.Show(QuarodorFramework_Mostrar_Retorno_NFCe(Retorno), "Quarodor DLL Framework", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub BT_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Fechar.Click
        Me.Close()
    End Sub

End Class
