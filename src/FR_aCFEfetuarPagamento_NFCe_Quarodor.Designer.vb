<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FR_aCFEfetuarPagamento_NFCe_Quarodor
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TB_Valor = New System.Windows.Forms.TextBox()
        Me.TB_FormaPgto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BT_Fechar = New System.Windows.Forms.Button()
        Me.BT_Enviar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(332, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 20)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "*"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(332, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 20)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(27, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 13)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "Campo Obrigatório."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(6, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 20)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "*"
        '
        'TB_Valor
        '
        Me.TB_Valor.Location = New System.Drawing.Point(158, 45)
        Me.TB_Valor.Name = "TB_Valor"
        Me.TB_Valor.Size = New System.Drawing.Size(168, 20)
        Me.TB_Valor.TabIndex = 77
        Me.TB_Valor.Text = "10,00"
        '
        'TB_FormaPgto
        '
        Me.TB_FormaPgto.Location = New System.Drawing.Point(158, 8)
        Me.TB_FormaPgto.Name = "TB_FormaPgto"
        Me.TB_FormaPgto.Size = New System.Drawing.Size(168, 20)
        Me.TB_FormaPgto.TabIndex = 76
        Me.TB_FormaPgto.Text = "Dinheiro"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Valor:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Forma de Pagamento:"
        '
        'BT_Fechar
        '
        Me.BT_Fechar.Location = New System.Drawing.Point(268, 100)
        Me.BT_Fechar.Name = "BT_Fechar"
        Me.BT_Fechar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Fechar.TabIndex = 72
        Me.BT_Fechar.Text = "Fechar"
        Me.BT_Fechar.UseVisualStyleBackColor = True
        '
        'BT_Enviar
        '
        Me.BT_Enviar.Location = New System.Drawing.Point(187, 100)
        Me.BT_Enviar.Name = "BT_Enviar"
        Me.BT_Enviar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Enviar.TabIndex = 71
        Me.BT_Enviar.Text = "Enviar"
        Me.BT_Enviar.UseVisualStyleBackColor = True
        '
        'FR_aCFEfetuarPagamento_NFCe_Quarodor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 138)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TB_Valor)
        Me.Controls.Add(Me.TB_FormaPgto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BT_Fechar)
        Me.Controls.Add(Me.BT_Enviar)
        Me.Name = "FR_aCFEfetuarPagamento_NFCe_Quarodor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Método aCFEfetuarPagamento_NFCe_Quarodor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TB_Valor As System.Windows.Forms.TextBox
    Friend WithEvents TB_FormaPgto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BT_Fechar As System.Windows.Forms.Button
    Friend WithEvents BT_Enviar As System.Windows.Forms.Button
End Class
