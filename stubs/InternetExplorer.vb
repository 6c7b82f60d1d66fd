' Stand-in for the InternetExplorer.Application COM object that FR_ConfigurarChave's "cadastro" link
' asks CreateObject for: a browser can't be had here. Compiled into the program when built off
' Windows, where CreateObject finds it by its ProgId. It keeps Visible and writes the address that
' Navigate is told to standard output.
Imports System.Runtime.InteropServices

<ProgId("InternetExplorer.Application")>
Public Class InternetExplorer
    Public Property Visible As Boolean

    Public Sub Navigate(ByVal url As String)
        Console.WriteLine(url)
    End Sub
End Class
