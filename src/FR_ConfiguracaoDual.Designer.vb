<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FR_ConfiguracaoDual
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
        Me.BT_Enviar = New System.Windows.Forms.Button
        Me.BT_Fechar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_Porta = New System.Windows.Forms.TextBox
        Me.TB_Velocidade = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BT_Enviar
        '
        Me.BT_Enviar.Location = New System.Drawing.Point(120, 146)
        Me.BT_Enviar.Name = "BT_Enviar"
        Me.BT_Enviar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Enviar.TabIndex = 0
        Me.BT_Enviar.Text = "Enviar"
        Me.BT_Enviar.UseVisualStyleBackColor = True
        '
        'BT_Fechar
        '
        Me.BT_Fechar.Location = New System.Drawing.Point(201, 146)
        Me.BT_Fechar.Name = "BT_Fechar"
        Me.BT_Fechar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Fechar.TabIndex = 1
        Me.BT_Fechar.Text = "Fechar"
        Me.BT_Fechar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Porta/IP:"
        '
        'TB_Porta
        '
        Me.TB_Porta.Location = New System.Drawing.Point(12, 25)
        Me.TB_Porta.Name = "TB_Porta"
        Me.TB_Porta.Size = New System.Drawing.Size(260, 20)
        Me.TB_Porta.TabIndex = 3
        '
        'TB_Velocidade
        '
        Me.TB_Velocidade.Location = New System.Drawing.Point(12, 91)
        Me.TB_Velocidade.Name = "TB_Velocidade"
        Me.TB_Velocidade.Size = New System.Drawing.Size(260, 20)
        Me.TB_Velocidade.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Velocidade:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Exemplo: COM1, 192.168.0.1:2000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Exemplo: 9600, 115200"
        '
        'FR_ConfiguracaoDual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 180)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TB_Velocidade)
        Me.Controls.Add(Me.TB_Porta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BT_Fechar)
        Me.Controls.Add(Me.BT_Enviar)
        Me.Name = "ConfiguracaoDual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuracao"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT_Enviar As System.Windows.Forms.Button
    Friend WithEvents BT_Fechar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_Porta As System.Windows.Forms.TextBox
    Friend WithEvents TB_Velocidade As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
