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
        Me.txtArquivo = New System.Windows.Forms.TextBox()
        Me.btnExecutarSom = New System.Windows.Forms.Button()
        Me.btnExecutarSomRecurso = New System.Windows.Forms.Button()
        Me.chkExecucaoContinua = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnParar = New System.Windows.Forms.Button()
        Me.btnExecutarSomSistema = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtArquivo
        '
        Me.txtArquivo.Location = New System.Drawing.Point(27, 65)
        Me.txtArquivo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArquivo.Name = "txtArquivo"
        Me.txtArquivo.Size = New System.Drawing.Size(491, 22)
        Me.txtArquivo.TabIndex = 0
        Me.txtArquivo.Text = "c:\dados\wav\tenorsax.wav"
        '
        'btnExecutarSom
        '
        Me.btnExecutarSom.Location = New System.Drawing.Point(27, 99)
        Me.btnExecutarSom.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExecutarSom.Name = "btnExecutarSom"
        Me.btnExecutarSom.Size = New System.Drawing.Size(191, 55)
        Me.btnExecutarSom.TabIndex = 1
        Me.btnExecutarSom.Text = "Executar SOM"
        Me.btnExecutarSom.UseVisualStyleBackColor = True
        '
        'btnExecutarSomRecurso
        '
        Me.btnExecutarSomRecurso.Location = New System.Drawing.Point(327, 99)
        Me.btnExecutarSomRecurso.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExecutarSomRecurso.Name = "btnExecutarSomRecurso"
        Me.btnExecutarSomRecurso.Size = New System.Drawing.Size(191, 55)
        Me.btnExecutarSomRecurso.TabIndex = 2
        Me.btnExecutarSomRecurso.Text = "Executar Som em recursos"
        Me.btnExecutarSomRecurso.UseVisualStyleBackColor = True
        '
        'chkExecucaoContinua
        '
        Me.chkExecucaoContinua.AutoSize = True
        Me.chkExecucaoContinua.Location = New System.Drawing.Point(378, 24)
        Me.chkExecucaoContinua.Name = "chkExecucaoContinua"
        Me.chkExecucaoContinua.Size = New System.Drawing.Size(140, 20)
        Me.chkExecucaoContinua.TabIndex = 3
        Me.chkExecucaoContinua.Text = "Execução contínua"
        Me.chkExecucaoContinua.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(535, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(113, 166)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'btnParar
        '
        Me.btnParar.BackColor = System.Drawing.Color.White
        Me.btnParar.Image = CType(resources.GetObject("btnParar.Image"), System.Drawing.Image)
        Me.btnParar.Location = New System.Drawing.Point(226, 99)
        Me.btnParar.Name = "btnParar"
        Me.btnParar.Size = New System.Drawing.Size(94, 55)
        Me.btnParar.TabIndex = 5
        Me.btnParar.UseVisualStyleBackColor = False
        '
        'btnExecutarSomSistema
        '
        Me.btnExecutarSomSistema.Location = New System.Drawing.Point(27, 162)
        Me.btnExecutarSomSistema.Name = "btnExecutarSomSistema"
        Me.btnExecutarSomSistema.Size = New System.Drawing.Size(491, 28)
        Me.btnExecutarSomSistema.TabIndex = 6
        Me.btnExecutarSomSistema.Text = "Executar SOM  do sistema"
        Me.btnExecutarSomSistema.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(660, 213)
        Me.Controls.Add(Me.btnExecutarSomSistema)
        Me.Controls.Add(Me.btnParar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.chkExecucaoContinua)
        Me.Controls.Add(Me.btnExecutarSomRecurso)
        Me.Controls.Add(Me.btnExecutarSom)
        Me.Controls.Add(Me.txtArquivo)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My.Computer.Audio"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtArquivo As System.Windows.Forms.TextBox
    Friend WithEvents btnExecutarSom As System.Windows.Forms.Button
    Friend WithEvents btnExecutarSomRecurso As System.Windows.Forms.Button
    Friend WithEvents chkExecucaoContinua As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnParar As System.Windows.Forms.Button
    Friend WithEvents btnExecutarSomSistema As System.Windows.Forms.Button

End Class
