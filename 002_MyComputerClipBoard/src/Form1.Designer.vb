<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnObterArquivos = New System.Windows.Forms.Button()
        Me.lbArquivos = New System.Windows.Forms.ListBox()
        Me.btnObterDados = New System.Windows.Forms.Button()
        Me.btnObterAudio = New System.Windows.Forms.Button()
        Me.btnLimpar = New System.Windows.Forms.Button()
        Me.picImagem = New System.Windows.Forms.PictureBox()
        Me.txtTexto = New System.Windows.Forms.TextBox()
        Me.btnObterImagem = New System.Windows.Forms.Button()
        Me.btnObterTexto = New System.Windows.Forms.Button()
        Me.btnColocarImagem = New System.Windows.Forms.Button()
        Me.btnColocarTexto = New System.Windows.Forms.Button()
        Me.btnColocarArquivos = New System.Windows.Forms.Button()
        Me.btnColocarAudio = New System.Windows.Forms.Button()
        Me.btnColocarDados = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.picMac = New System.Windows.Forms.PictureBox()
        Me.txtDados = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picImagem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.txtDados)
        Me.GroupBox1.Controls.Add(Me.picMac)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.btnColocarDados)
        Me.GroupBox1.Controls.Add(Me.btnColocarAudio)
        Me.GroupBox1.Controls.Add(Me.btnColocarArquivos)
        Me.GroupBox1.Controls.Add(Me.btnColocarTexto)
        Me.GroupBox1.Controls.Add(Me.btnColocarImagem)
        Me.GroupBox1.Controls.Add(Me.btnObterArquivos)
        Me.GroupBox1.Controls.Add(Me.lbArquivos)
        Me.GroupBox1.Controls.Add(Me.btnObterDados)
        Me.GroupBox1.Controls.Add(Me.btnObterAudio)
        Me.GroupBox1.Controls.Add(Me.btnLimpar)
        Me.GroupBox1.Controls.Add(Me.picImagem)
        Me.GroupBox1.Controls.Add(Me.txtTexto)
        Me.GroupBox1.Controls.Add(Me.btnObterImagem)
        Me.GroupBox1.Controls.Add(Me.btnObterTexto)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 25)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(738, 469)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lendo Dados do ClipBoard"
        '
        'btnObterArquivos
        '
        Me.btnObterArquivos.Location = New System.Drawing.Point(487, 208)
        Me.btnObterArquivos.Name = "btnObterArquivos"
        Me.btnObterArquivos.Size = New System.Drawing.Size(234, 39)
        Me.btnObterArquivos.TabIndex = 6
        Me.btnObterArquivos.Text = "Obter Arquivos do ClipBoard"
        Me.btnObterArquivos.UseVisualStyleBackColor = True
        '
        'lbArquivos
        '
        Me.lbArquivos.FormattingEnabled = True
        Me.lbArquivos.HorizontalScrollbar = True
        Me.lbArquivos.ItemHeight = 16
        Me.lbArquivos.Location = New System.Drawing.Point(487, 22)
        Me.lbArquivos.Name = "lbArquivos"
        Me.lbArquivos.ScrollAlwaysVisible = True
        Me.lbArquivos.Size = New System.Drawing.Size(234, 180)
        Me.lbArquivos.TabIndex = 5
        '
        'btnObterDados
        '
        Me.btnObterDados.Location = New System.Drawing.Point(491, 323)
        Me.btnObterDados.Name = "btnObterDados"
        Me.btnObterDados.Size = New System.Drawing.Size(230, 41)
        Me.btnObterDados.TabIndex = 4
        Me.btnObterDados.Text = "Obter Dados da área de Transferência"
        Me.btnObterDados.UseVisualStyleBackColor = True
        '
        'btnObterAudio
        '
        Me.btnObterAudio.Location = New System.Drawing.Point(11, 323)
        Me.btnObterAudio.Name = "btnObterAudio"
        Me.btnObterAudio.Size = New System.Drawing.Size(231, 42)
        Me.btnObterAudio.TabIndex = 4
        Me.btnObterAudio.Text = "Obter Áudio da Área de Transferência"
        Me.btnObterAudio.UseVisualStyleBackColor = True
        '
        'btnLimpar
        '
        Me.btnLimpar.Location = New System.Drawing.Point(14, 421)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(707, 31)
        Me.btnLimpar.TabIndex = 3
        Me.btnLimpar.Text = "Limpar Área de Transferência"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'picImagem
        '
        Me.picImagem.BackColor = System.Drawing.Color.White
        Me.picImagem.Location = New System.Drawing.Point(7, 22)
        Me.picImagem.Name = "picImagem"
        Me.picImagem.Size = New System.Drawing.Size(234, 180)
        Me.picImagem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picImagem.TabIndex = 2
        Me.picImagem.TabStop = False
        '
        'txtTexto
        '
        Me.txtTexto.Location = New System.Drawing.Point(247, 22)
        Me.txtTexto.Multiline = True
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Size = New System.Drawing.Size(234, 180)
        Me.txtTexto.TabIndex = 1
        '
        'btnObterImagem
        '
        Me.btnObterImagem.Location = New System.Drawing.Point(7, 208)
        Me.btnObterImagem.Name = "btnObterImagem"
        Me.btnObterImagem.Size = New System.Drawing.Size(230, 39)
        Me.btnObterImagem.TabIndex = 0
        Me.btnObterImagem.Text = "Obter Imagem do ClipBoard"
        Me.btnObterImagem.UseVisualStyleBackColor = True
        '
        'btnObterTexto
        '
        Me.btnObterTexto.Location = New System.Drawing.Point(247, 208)
        Me.btnObterTexto.Name = "btnObterTexto"
        Me.btnObterTexto.Size = New System.Drawing.Size(230, 39)
        Me.btnObterTexto.TabIndex = 0
        Me.btnObterTexto.Text = "Obter texto do ClipBoard"
        Me.btnObterTexto.UseVisualStyleBackColor = True
        '
        'btnColocarImagem
        '
        Me.btnColocarImagem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColocarImagem.Location = New System.Drawing.Point(11, 254)
        Me.btnColocarImagem.Name = "btnColocarImagem"
        Me.btnColocarImagem.Size = New System.Drawing.Size(226, 37)
        Me.btnColocarImagem.TabIndex = 7
        Me.btnColocarImagem.Text = "Colocar Imagem"
        Me.btnColocarImagem.UseVisualStyleBackColor = False
        '
        'btnColocarTexto
        '
        Me.btnColocarTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColocarTexto.Location = New System.Drawing.Point(247, 253)
        Me.btnColocarTexto.Name = "btnColocarTexto"
        Me.btnColocarTexto.Size = New System.Drawing.Size(230, 37)
        Me.btnColocarTexto.TabIndex = 7
        Me.btnColocarTexto.Text = "Colocar Texto"
        Me.btnColocarTexto.UseVisualStyleBackColor = False
        '
        'btnColocarArquivos
        '
        Me.btnColocarArquivos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColocarArquivos.Location = New System.Drawing.Point(487, 253)
        Me.btnColocarArquivos.Name = "btnColocarArquivos"
        Me.btnColocarArquivos.Size = New System.Drawing.Size(234, 37)
        Me.btnColocarArquivos.TabIndex = 7
        Me.btnColocarArquivos.Text = "Colocar Arquivos"
        Me.btnColocarArquivos.UseVisualStyleBackColor = False
        '
        'btnColocarAudio
        '
        Me.btnColocarAudio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColocarAudio.Location = New System.Drawing.Point(12, 370)
        Me.btnColocarAudio.Name = "btnColocarAudio"
        Me.btnColocarAudio.Size = New System.Drawing.Size(230, 41)
        Me.btnColocarAudio.TabIndex = 8
        Me.btnColocarAudio.Text = "Colocar Áudio"
        Me.btnColocarAudio.UseVisualStyleBackColor = False
        '
        'btnColocarDados
        '
        Me.btnColocarDados.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColocarDados.Location = New System.Drawing.Point(491, 370)
        Me.btnColocarDados.Name = "btnColocarDados"
        Me.btnColocarDados.Size = New System.Drawing.Size(230, 41)
        Me.btnColocarDados.TabIndex = 8
        Me.btnColocarDados.Text = "Colocar Dados"
        Me.btnColocarDados.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(329, 347)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 47)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Sair"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'picMac
        '
        Me.picMac.Image = CType(resources.GetObject("picMac.Image"), System.Drawing.Image)
        Me.picMac.Location = New System.Drawing.Point(275, 344)
        Me.picMac.Name = "picMac"
        Me.picMac.Size = New System.Drawing.Size(48, 50)
        Me.picMac.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMac.TabIndex = 10
        Me.picMac.TabStop = False
        Me.picMac.Visible = False
        '
        'txtDados
        '
        Me.txtDados.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDados.Location = New System.Drawing.Point(491, 297)
        Me.txtDados.Name = "txtDados"
        Me.txtDados.Size = New System.Drawing.Size(230, 21)
        Me.txtDados.TabIndex = 11
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(766, 511)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My.Computer.ClipBoard"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picImagem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents picImagem As System.Windows.Forms.PictureBox
    Friend WithEvents txtTexto As System.Windows.Forms.TextBox
    Friend WithEvents btnObterImagem As System.Windows.Forms.Button
    Friend WithEvents btnObterTexto As System.Windows.Forms.Button
    Friend WithEvents btnLimpar As System.Windows.Forms.Button
    Friend WithEvents btnObterAudio As System.Windows.Forms.Button
    Friend WithEvents btnObterArquivos As System.Windows.Forms.Button
    Friend WithEvents lbArquivos As System.Windows.Forms.ListBox
    Friend WithEvents btnObterDados As System.Windows.Forms.Button
    Friend WithEvents btnColocarDados As System.Windows.Forms.Button
    Friend WithEvents btnColocarAudio As System.Windows.Forms.Button
    Friend WithEvents btnColocarArquivos As System.Windows.Forms.Button
    Friend WithEvents btnColocarTexto As System.Windows.Forms.Button
    Friend WithEvents btnColocarImagem As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents picMac As System.Windows.Forms.PictureBox
    Friend WithEvents txtDados As System.Windows.Forms.TextBox

End Class
