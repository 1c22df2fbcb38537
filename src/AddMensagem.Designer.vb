<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddMensagem
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddMensagem))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.IconButton1 = New FontAwesome.Sharp.IconButton()
        Me.title = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.assunto = New System.Windows.Forms.TextBox()
        Me.adicionar = New System.Windows.Forms.Button()
        Me.audio = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.abrirmidia = New System.Windows.Forms.Button()
        Me.midia = New System.Windows.Forms.TextBox()
        Me.active_message = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mensagem = New System.Windows.Forms.RichTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Panel1.Controls.Add(Me.IconButton1)
        Me.Panel1.Controls.Add(Me.title)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(-8, -4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 64)
        Me.Panel1.TabIndex = 24
        '
        'IconButton1
        '
        Me.IconButton1.FlatAppearance.BorderSize = 0
        Me.IconButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton1.IconChar = FontAwesome.Sharp.IconChar.FolderPlus
        Me.IconButton1.IconColor = System.Drawing.Color.White
        Me.IconButton1.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.IconButton1.IconSize = 28
        Me.IconButton1.Location = New System.Drawing.Point(22, 16)
        Me.IconButton1.Name = "IconButton1"
        Me.IconButton1.Size = New System.Drawing.Size(31, 29)
        Me.IconButton1.TabIndex = 3
        Me.IconButton1.UseVisualStyleBackColor = True
        '
        'title
        '
        Me.title.AutoSize = True
        Me.title.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.title.Cursor = System.Windows.Forms.Cursors.Hand
        Me.title.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.title.ForeColor = System.Drawing.Color.White
        Me.title.Location = New System.Drawing.Point(62, 19)
        Me.title.Name = "title"
        Me.title.Size = New System.Drawing.Size(212, 19)
        Me.title.TabIndex = 2
        Me.title.Text = "Adicionar Nova Resposta"
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.assunto)
        Me.Panel2.Controls.Add(Me.adicionar)
        Me.Panel2.Controls.Add(Me.audio)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.abrirmidia)
        Me.Panel2.Controls.Add(Me.midia)
        Me.Panel2.Controls.Add(Me.active_message)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.mensagem)
        Me.Panel2.Location = New System.Drawing.Point(4, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(408, 487)
        Me.Panel2.TabIndex = 25
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(2, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 15)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Assunto/ descrição :"
        '
        'assunto
        '
        Me.assunto.Location = New System.Drawing.Point(5, 25)
        Me.assunto.Name = "assunto"
        Me.assunto.Size = New System.Drawing.Size(395, 20)
        Me.assunto.TabIndex = 53
        Me.assunto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'adicionar
        '
        Me.adicionar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.adicionar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.adicionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adicionar.ForeColor = System.Drawing.SystemColors.Menu
        Me.adicionar.Location = New System.Drawing.Point(4, 444)
        Me.adicionar.Name = "adicionar"
        Me.adicionar.Size = New System.Drawing.Size(396, 39)
        Me.adicionar.TabIndex = 52
        Me.adicionar.Text = "Adicionar Resposta"
        Me.adicionar.UseVisualStyleBackColor = False
        '
        'audio
        '
        Me.audio.AutoSize = True
        Me.audio.ForeColor = System.Drawing.Color.Black
        Me.audio.Location = New System.Drawing.Point(6, 417)
        Me.audio.Name = "audio"
        Me.audio.Size = New System.Drawing.Size(133, 17)
        Me.audio.TabIndex = 6
        Me.audio.Text = "Esta Mídia é um Audio"
        Me.audio.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Local da Mídia:"
        '
        'abrirmidia
        '
        Me.abrirmidia.BackColor = System.Drawing.Color.Silver
        Me.abrirmidia.ForeColor = System.Drawing.SystemColors.WindowText
        Me.abrirmidia.Location = New System.Drawing.Point(332, 384)
        Me.abrirmidia.Name = "abrirmidia"
        Me.abrirmidia.Size = New System.Drawing.Size(68, 23)
        Me.abrirmidia.TabIndex = 4
        Me.abrirmidia.Text = "Pesquisar"
        Me.abrirmidia.UseVisualStyleBackColor = False
        '
        'midia
        '
        Me.midia.Enabled = False
        Me.midia.Location = New System.Drawing.Point(4, 386)
        Me.midia.Name = "midia"
        Me.midia.Size = New System.Drawing.Size(322, 20)
        Me.midia.TabIndex = 3
        Me.midia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'active_message
        '
        Me.active_message.AutoSize = True
        Me.active_message.ForeColor = System.Drawing.Color.Black
        Me.active_message.Location = New System.Drawing.Point(6, 331)
        Me.active_message.Name = "active_message"
        Me.active_message.Size = New System.Drawing.Size(154, 17)
        Me.active_message.TabIndex = 2
        Me.active_message.Text = "Incluir Mensagem de Texto"
        Me.active_message.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Digitar seu Texto ou Mensagem:"
        '
        'mensagem
        '
        Me.mensagem.Enabled = False
        Me.mensagem.Location = New System.Drawing.Point(5, 70)
        Me.mensagem.Name = "mensagem"
        Me.mensagem.Size = New System.Drawing.Size(395, 255)
        Me.mensagem.TabIndex = 0
        Me.mensagem.Text = "Escreva sua mensagem..."
        '
        'AddMensagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(417, 565)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddMensagem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova Resposta"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents title As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents audio As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents abrirmidia As Button
    Friend WithEvents midia As TextBox
    Friend WithEvents active_message As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents mensagem As RichTextBox
    Friend WithEvents adicionar As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents assunto As TextBox
    Friend WithEvents IconButton1 As FontAwesome.Sharp.IconButton
End Class
