Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports CyvoTec.DFW.Declaracoes

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as its user does: each call shows the main window on an STA thread of its
''' own, and a timer answers every message box (keeping its text) and input box (with the given
''' answer). The library stand-in keeps one receipt per process and its files in the current folder,
''' so each test starts from fresh registry and printer files and leaves the receipt closed.
''' </summary>
Public MustInherit Class ComPrograma
    Implements IDisposable

    Protected Const Sucesso As String = "1 - Operação realizada com sucesso!"
    Protected Const Impressora As String = "QuarodorImpressora.txt"

    Public Sub New()
        File.Delete("QuarodorRegistro.txt")
        File.Delete(Impressora)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For i = 1 To 5
            Select Case rCFVerificarStatus_NFCe_Quarodor()
                Case 1
                    aCFVender_NFCe_Quarodor("", "", "1", "", "", "", "", "Item")
                    aCFTotalizar_NFCe_Quarodor("", "")
                Case 2, 3
                    aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "99999")
                Case 4
                    tCFEncerrar_NFCe_Quarodor("")
            End Select
        Next
    End Sub

    Protected Function NaTela(acao As Action(Of FR_QuarodorFramework_NFCe), Optional resposta As String = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim erro As Exception = Nothing
        Dim tela As New Thread(Sub()
                                   Dim relogio As New System.Windows.Forms.Timer With {.Interval = 50}
                                   AddHandler relogio.Tick, Sub() Atender(textos, resposta)
                                   relogio.Start()
                                   Try
                                       Dim principal As New FR_QuarodorFramework_NFCe()
                                       principal.Show()
                                       acao(principal)
                                   Catch ex As Exception
                                       erro = ex
                                   Finally
                                       relogio.Stop()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           f.Close()
                                       Next
                                   End Try
                               End Sub)
        tela.SetApartmentState(ApartmentState.STA)
        tela.Start()
        tela.Join()
        If erro IsNot Nothing Then Throw New InvalidOperationException(erro.Message, erro)
        Return textos
    End Function

    Private Shared Sub Atender(textos As List(Of String), resposta As String)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                textos.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf f.GetType() Is GetType(Form) Then
                ' The input box: a plain form with the answer's text box and an OK button.
                f.Controls.OfType(Of TextBox)().First().Text = resposta
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Clicks a menu item of the main window and returns the form it opened, if any.</summary>
    Protected Shared Function Abrir(principal As Form, menu As String) As Form
        Item(principal.MainMenuStrip.Items, menu).PerformClick()
        Return Application.OpenForms.Cast(Of Form)().Last()
    End Function

    Private Shared Function Item(itens As ToolStripItemCollection, nome As String) As ToolStripMenuItem
        For Each i As ToolStripMenuItem In itens
            Dim achado = If(i.Name = nome, i, Item(i.DropDownItems, nome))
            If achado IsNot Nothing Then Return achado
        Next
        Return Nothing
    End Function

    Protected Function Clicar(menu As String, Optional resposta As String = Nothing) As List(Of String)
        Return NaTela(Sub(principal) Abrir(principal, menu), resposta)
    End Function

    ''' <summary>Opens a form from its menu item, types the fields (name, text, ...) and clicks Enviar.</summary>
    Protected Function Enviar(menu As String, ParamArray campos() As String) As List(Of String)
        Return NaTela(Sub(principal)
                          Dim forma = Abrir(principal, menu)
                          For i = 0 To campos.Length - 1 Step 2
                              forma.Controls.Find(campos(i), True)(0).Text = campos(i + 1)
                          Next
                          CType(forma.Controls.Find("BT_Enviar", True)(0), Button).PerformClick()
                      End Sub)
    End Function

    Protected Shared Sub AbrirNFCe()
        Assert.Equal(1, aCFAbrir_NFCe_Quarodor("", "", "", "", "", "", "", "", ""))
    End Sub

    Protected Shared Sub Vender(preco As String, Optional quantidade As String = "")
        Assert.Equal(1, aCFVender_NFCe_Quarodor("18,00", quantidade, preco, "", "", "1", "UN", "Item"))
    End Sub

    ''' <summary>Opens an NFC-e of 10,00, paid in full, ready to be closed.</summary>
    Protected Shared Sub ProntaParaEncerrar()
        AbrirNFCe()
        Vender("10,00")
        Assert.Equal(1, aCFTotalizar_NFCe_Quarodor("", ""))
        Assert.Equal(1, aCFEfetuarPagamento_NFCe_Quarodor("Dinheiro", "10,00"))
    End Sub

    Protected Shared Function Impresso() As String
        Return File.ReadAllText(Impressora)
    End Function

    ''' <summary>Issues an NFC-e of 10,00 and returns the number and the access key printed on it.</summary>
    Protected Shared Function Emitir() As String()
        ProntaParaEncerrar()
        Assert.Equal(1, tCFEncerrar_NFCe_Quarodor(""))
        Dim nota = Text.RegularExpressions.Regex.Match(Impresso(), "Número: (\d{9}) Série: 001 .*\n.*\n<c>((\d{4} ){10}\d{4})</c>")
        Assert.True(nota.Success, Impresso())
        Return {nota.Groups(1).Value, nota.Groups(2).Value}
    End Function
End Class
