<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Login
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.img_logo = New System.Windows.Forms.PictureBox()
        Me.lbl_login = New System.Windows.Forms.Label()
        Me.lbl_consultas = New System.Windows.Forms.Label()
        Me.lbl_sair = New System.Windows.Forms.Label()
        Me.lbl_usuario = New System.Windows.Forms.Label()
        Me.txt_usuario = New System.Windows.Forms.TextBox()
        Me.txt_senha = New System.Windows.Forms.TextBox()
        Me.lbl_senha = New System.Windows.Forms.Label()
        Me.btn_login = New System.Windows.Forms.Button()
        Me.btn_vizualizar = New System.Windows.Forms.Button()
        Me.img_btn_fechar = New System.Windows.Forms.PictureBox()
        Me.img_btn_minimizar = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_fechar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_minimizar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(-10, -10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 725)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'img_logo
        '
        Me.img_logo.BackColor = System.Drawing.Color.Transparent
        Me.img_logo.BackgroundImage = CType(resources.GetObject("img_logo.BackgroundImage"), System.Drawing.Image)
        Me.img_logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_logo.Location = New System.Drawing.Point(36, 27)
        Me.img_logo.Name = "img_logo"
        Me.img_logo.Size = New System.Drawing.Size(221, 219)
        Me.img_logo.TabIndex = 2
        Me.img_logo.TabStop = False
        '
        'lbl_login
        '
        Me.lbl_login.BackColor = System.Drawing.Color.White
        Me.lbl_login.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_login.Location = New System.Drawing.Point(31, 333)
        Me.lbl_login.Name = "lbl_login"
        Me.lbl_login.Size = New System.Drawing.Size(227, 41)
        Me.lbl_login.TabIndex = 9
        Me.lbl_login.Text = "LOGIN"
        Me.lbl_login.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_consultas
        '
        Me.lbl_consultas.BackColor = System.Drawing.Color.White
        Me.lbl_consultas.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_consultas.Location = New System.Drawing.Point(31, 457)
        Me.lbl_consultas.Name = "lbl_consultas"
        Me.lbl_consultas.Size = New System.Drawing.Size(227, 41)
        Me.lbl_consultas.TabIndex = 10
        Me.lbl_consultas.Text = "CONSULTAS"
        Me.lbl_consultas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_sair
        '
        Me.lbl_sair.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl_sair.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sair.Location = New System.Drawing.Point(31, 655)
        Me.lbl_sair.Name = "lbl_sair"
        Me.lbl_sair.Size = New System.Drawing.Size(227, 41)
        Me.lbl_sair.TabIndex = 11
        Me.lbl_sair.Text = "SAIR"
        Me.lbl_sair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_usuario
        '
        Me.lbl_usuario.BackColor = System.Drawing.Color.Transparent
        Me.lbl_usuario.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_usuario.Location = New System.Drawing.Point(499, 243)
        Me.lbl_usuario.Name = "lbl_usuario"
        Me.lbl_usuario.Size = New System.Drawing.Size(347, 41)
        Me.lbl_usuario.TabIndex = 12
        Me.lbl_usuario.Text = "USUÁRIO"
        Me.lbl_usuario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_usuario.Visible = False
        '
        'txt_usuario
        '
        Me.txt_usuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_usuario.Location = New System.Drawing.Point(500, 294)
        Me.txt_usuario.Name = "txt_usuario"
        Me.txt_usuario.Size = New System.Drawing.Size(346, 35)
        Me.txt_usuario.TabIndex = 1
        Me.txt_usuario.Visible = False
        '
        'txt_senha
        '
        Me.txt_senha.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_senha.Location = New System.Drawing.Point(500, 415)
        Me.txt_senha.Name = "txt_senha"
        Me.txt_senha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txt_senha.Size = New System.Drawing.Size(346, 35)
        Me.txt_senha.TabIndex = 2
        Me.txt_senha.Visible = False
        '
        'lbl_senha
        '
        Me.lbl_senha.BackColor = System.Drawing.Color.Transparent
        Me.lbl_senha.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_senha.Location = New System.Drawing.Point(499, 364)
        Me.lbl_senha.Name = "lbl_senha"
        Me.lbl_senha.Size = New System.Drawing.Size(347, 41)
        Me.lbl_senha.TabIndex = 15
        Me.lbl_senha.Text = "SENHA"
        Me.lbl_senha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_senha.Visible = False
        '
        'btn_login
        '
        Me.btn_login.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_login.Location = New System.Drawing.Point(749, 493)
        Me.btn_login.Name = "btn_login"
        Me.btn_login.Size = New System.Drawing.Size(160, 42)
        Me.btn_login.TabIndex = 3
        Me.btn_login.Text = "ENTRAR"
        Me.btn_login.UseVisualStyleBackColor = True
        Me.btn_login.Visible = False
        '
        'btn_vizualizar
        '
        Me.btn_vizualizar.BackgroundImage = CType(resources.GetObject("btn_vizualizar.BackgroundImage"), System.Drawing.Image)
        Me.btn_vizualizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_vizualizar.Location = New System.Drawing.Point(874, 419)
        Me.btn_vizualizar.Name = "btn_vizualizar"
        Me.btn_vizualizar.Size = New System.Drawing.Size(35, 35)
        Me.btn_vizualizar.TabIndex = 4
        Me.btn_vizualizar.UseVisualStyleBackColor = True
        Me.btn_vizualizar.Visible = False
        '
        'img_btn_fechar
        '
        Me.img_btn_fechar.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_fechar.BackgroundImage = My.Resources.fechar
        Me.img_btn_fechar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_fechar.Location = New System.Drawing.Point(1029, 4)
        Me.img_btn_fechar.Name = "img_btn_fechar"
        Me.img_btn_fechar.Size = New System.Drawing.Size(24, 24)
        Me.img_btn_fechar.TabIndex = 8
        Me.img_btn_fechar.TabStop = False
        '
        'img_btn_minimizar
        '
        Me.img_btn_minimizar.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_minimizar.BackgroundImage = My.Resources.minimizar
        Me.img_btn_minimizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_minimizar.Location = New System.Drawing.Point(979, 4)
        Me.img_btn_minimizar.Name = "img_btn_minimizar"
        Me.img_btn_minimizar.Size = New System.Drawing.Size(24, 24)
        Me.img_btn_minimizar.TabIndex = 7
        Me.img_btn_minimizar.TabStop = False
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1075, 705)
        Me.Controls.Add(Me.btn_vizualizar)
        Me.Controls.Add(Me.btn_login)
        Me.Controls.Add(Me.txt_senha)
        Me.Controls.Add(Me.lbl_senha)
        Me.Controls.Add(Me.txt_usuario)
        Me.Controls.Add(Me.lbl_usuario)
        Me.Controls.Add(Me.img_btn_fechar)
        Me.Controls.Add(Me.img_btn_minimizar)
        Me.Controls.Add(Me.lbl_sair)
        Me.Controls.Add(Me.lbl_consultas)
        Me.Controls.Add(Me.lbl_login)
        Me.Controls.Add(Me.img_logo)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grand Theft Gaming - Login"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_fechar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_minimizar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents img_logo As PictureBox
    Friend WithEvents lbl_login As Label
    Friend WithEvents lbl_consultas As Label
    Friend WithEvents lbl_sair As Label
    Friend WithEvents lbl_usuario As Label
    Friend WithEvents txt_usuario As TextBox
    Friend WithEvents txt_senha As TextBox
    Friend WithEvents lbl_senha As Label
    Friend WithEvents btn_login As Button
    Friend WithEvents btn_vizualizar As Button
    Friend WithEvents img_btn_fechar As PictureBox
    Friend WithEvents img_btn_minimizar As PictureBox
End Class
