<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FR_aCFAbrir_NFCe_Quarodor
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_CPF = New System.Windows.Forms.TextBox()
        Me.TB_Nome = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TB_Lgr = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TB_num = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_Bairro = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TB_CodMun = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TB_Municipio = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB_UF = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB_CEP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BT_Fechar = New System.Windows.Forms.Button()
        Me.BT_Enviar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CPF:"
        '
        'TB_CPF
        '
        Me.TB_CPF.Location = New System.Drawing.Point(48, 12)
        Me.TB_CPF.Name = "TB_CPF"
        Me.TB_CPF.Size = New System.Drawing.Size(281, 20)
        Me.TB_CPF.TabIndex = 1
        '
        'TB_Nome
        '
        Me.TB_Nome.Location = New System.Drawing.Point(57, 38)
        Me.TB_Nome.Name = "TB_Nome"
        Me.TB_Nome.Size = New System.Drawing.Size(272, 20)
        Me.TB_Nome.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nome:"
        '
        'TB_Lgr
        '
        Me.TB_Lgr.Location = New System.Drawing.Point(78, 64)
        Me.TB_Lgr.Name = "TB_Lgr"
        Me.TB_Lgr.Size = New System.Drawing.Size(251, 20)
        Me.TB_Lgr.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Logradouro:"
        '
        'TB_num
        '
        Me.TB_num.Location = New System.Drawing.Point(65, 90)
        Me.TB_num.Name = "TB_num"
        Me.TB_num.Size = New System.Drawing.Size(264, 20)
        Me.TB_num.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Numero:"
        '
        'TB_Bairro
        '
        Me.TB_Bairro.Location = New System.Drawing.Point(48, 116)
        Me.TB_Bairro.Name = "TB_Bairro"
        Me.TB_Bairro.Size = New System.Drawing.Size(281, 20)
        Me.TB_Bairro.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Bairro:"
        '
        'TB_CodMun
        '
        Me.TB_CodMun.Location = New System.Drawing.Point(126, 142)
        Me.TB_CodMun.Name = "TB_CodMun"
        Me.TB_CodMun.Size = New System.Drawing.Size(203, 20)
        Me.TB_CodMun.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Código do Município:"
        '
        'TB_Municipio
        '
        Me.TB_Municipio.Location = New System.Drawing.Point(75, 168)
        Me.TB_Municipio.Name = "TB_Municipio"
        Me.TB_Municipio.Size = New System.Drawing.Size(254, 20)
        Me.TB_Municipio.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Município:"
        '
        'TB_UF
        '
        Me.TB_UF.Location = New System.Drawing.Point(42, 194)
        Me.TB_UF.Name = "TB_UF"
        Me.TB_UF.Size = New System.Drawing.Size(287, 20)
        Me.TB_UF.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "UF:"
        '
        'TB_CEP
        '
        Me.TB_CEP.Location = New System.Drawing.Point(48, 220)
        Me.TB_CEP.Name = "TB_CEP"
        Me.TB_CEP.Size = New System.Drawing.Size(281, 20)
        Me.TB_CEP.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "CEP:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(12, 252)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(33, 252)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(241, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Campo Obrigatório se o Logradouro for informado."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(335, 194)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 20)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(335, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 20)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(335, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 20)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(335, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 20)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(335, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 20)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "*"
        '
        'BT_Fechar
        '
        Me.BT_Fechar.Location = New System.Drawing.Point(275, 277)
        Me.BT_Fechar.Name = "BT_Fechar"
        Me.BT_Fechar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Fechar.TabIndex = 26
        Me.BT_Fechar.Text = "Fechar"
        Me.BT_Fechar.UseVisualStyleBackColor = True
        '
        'BT_Enviar
        '
        Me.BT_Enviar.Location = New System.Drawing.Point(194, 277)
        Me.BT_Enviar.Name = "BT_Enviar"
        Me.BT_Enviar.Size = New System.Drawing.Size(75, 23)
        Me.BT_Enviar.TabIndex = 25
        Me.BT_Enviar.Text = "Enviar"
        Me.BT_Enviar.UseVisualStyleBackColor = True
        '
        'FR_aCFAbrir_NFCe_Quarodor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 309)
        Me.Controls.Add(Me.BT_Fechar)
        Me.Controls.Add(Me.BT_Enviar)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TB_CEP)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TB_UF)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TB_Municipio)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TB_CodMun)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TB_Bairro)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TB_num)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TB_Lgr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_Nome)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TB_CPF)
        Me.Controls.Add(Me.Label1)
        Me.Name = "aCFAbrir_NFCe_Quarodor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Método aCFAbrir_NFCe_Quarodor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_CPF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Nome As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_Lgr As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_num As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_Bairro As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TB_CodMun As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB_Municipio As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_UF As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_CEP As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BT_Fechar As System.Windows.Forms.Button
    Friend WithEvents BT_Enviar As System.Windows.Forms.Button
End Class
