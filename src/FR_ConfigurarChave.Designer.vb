<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FR_ConfigurarChave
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB_Chave = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BT_Fechar = New System.Windows.Forms.Button
        Me.BT_Enviar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(223, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Este chave você ira receber via email após o "
        '
        'TB_Chave
        '
        Me.TB_Chave.Location = New System.Drawing.Point(12, 27)
        Me.TB_Chave.Name = "TB_Chave"
        Me.TB_Chave.Size = New System.Drawing.Size(280, 20)
        Me.TB_Chave.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Chave:"
        '
        'BT_Fechar
        '
        Me.BT_Fechar.Location = New System.Drawing.Point(217, 76)
        Me.BT_Fechar.Name = "BT_Fechar"
        Me.BT_Fechar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Fechar.TabIndex = 9
        Me.BT_Fechar.Text = "Fechar"
        Me.BT_Fechar.UseVisualStyleBackColor = True
        '
        'BT_Enviar
        '
        Me.BT_Enviar.Location = New System.Drawing.Point(136, 76)
        Me.BT_Enviar.Name = "BT_Enviar"
        Me.BT_Enviar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Enviar.TabIndex = 8
        Me.BT_Enviar.Text = "Enviar"
        Me.BT_Enviar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(225, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "cadastro"
        '
        'FR_ConfigurarChave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 112)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_Chave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BT_Fechar)
        Me.Controls.Add(Me.BT_Enviar)
        Me.Name = "ConfigurarChave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurar Chave Desenvolvedor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_Chave As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BT_Fechar As System.Windows.Forms.Button
    Friend WithEvents BT_Enviar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
