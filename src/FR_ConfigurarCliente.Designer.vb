<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FR_ConfigurarCliente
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
        Me.TB_CNPJ = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BT_Fechar = New System.Windows.Forms.Button
        Me.BT_Enviar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TB_CNPJ
        '
        Me.TB_CNPJ.Location = New System.Drawing.Point(12, 27)
        Me.TB_CNPJ.Name = "TB_CNPJ"
        Me.TB_CNPJ.Size = New System.Drawing.Size(280, 20)
        Me.TB_CNPJ.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "CNPJ:"
        '
        'BT_Fechar
        '
        Me.BT_Fechar.Location = New System.Drawing.Point(217, 60)
        Me.BT_Fechar.Name = "BT_Fechar"
        Me.BT_Fechar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Fechar.TabIndex = 9
        Me.BT_Fechar.Text = "Fechar"
        Me.BT_Fechar.UseVisualStyleBackColor = True
        '
        'BT_Enviar
        '
        Me.BT_Enviar.Location = New System.Drawing.Point(136, 60)
        Me.BT_Enviar.Name = "BT_Enviar"
        Me.BT_Enviar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Enviar.TabIndex = 8
        Me.BT_Enviar.Text = "Enviar"
        Me.BT_Enviar.UseVisualStyleBackColor = True
        '
        'FR_ConfigurarCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 96)
        Me.Controls.Add(Me.TB_CNPJ)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BT_Fechar)
        Me.Controls.Add(Me.BT_Enviar)
        Me.Name = "ConfigurarCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurar Dados Cliente"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_CNPJ As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BT_Fechar As System.Windows.Forms.Button
    Friend WithEvents BT_Enviar As System.Windows.Forms.Button
End Class
