<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Vendedor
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vendedor))
        Me.img_menu = New System.Windows.Forms.PictureBox()
        Me.img_logo = New System.Windows.Forms.PictureBox()
        Me.lbl_usuario = New System.Windows.Forms.Label()
        Me.lbl_consultas = New System.Windows.Forms.Label()
        Me.lbl_sair = New System.Windows.Forms.Label()
        Me.img_btn_fechar = New System.Windows.Forms.PictureBox()
        Me.img_btn_minimizar = New System.Windows.Forms.PictureBox()
        Me.lbl_vendas = New System.Windows.Forms.Label()
        Me.lbl_logout = New System.Windows.Forms.Label()
        Me.img_btn_usuario = New System.Windows.Forms.PictureBox()
        Me.img_btn_vendas = New System.Windows.Forms.PictureBox()
        Me.img_btn_consultas = New System.Windows.Forms.PictureBox()
        Me.img_btn_logout = New System.Windows.Forms.PictureBox()
        Me.img_btn_sair = New System.Windows.Forms.PictureBox()
        Me.group2 = New System.Windows.Forms.Panel()
        Me.group1 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.img_logo2 = New System.Windows.Forms.PictureBox()
        Me.GROUPGERAL = New System.Windows.Forms.Panel()
        Me.group_usuario = New System.Windows.Forms.Panel()
        Me.txt_confirma_senha = New System.Windows.Forms.TextBox()
        Me.txt_senha = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_vendas_realizadas = New System.Windows.Forms.Label()
        Me.txt_login = New System.Windows.Forms.TextBox()
        Me.btn_editar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_usuario_completo = New System.Windows.Forms.Label()
        Me.group_consulta = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmb_tipo_pesquisa = New System.Windows.Forms.ComboBox()
        Me.dgv_consulta_produtos = New System.Windows.Forms.DataGridView()
        Me.id_produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.preco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_pesquisar = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_pesquisar = New System.Windows.Forms.TextBox()
        Me.group_vendas = New System.Windows.Forms.Panel()
        Me.group_vendas_pagamento = New System.Windows.Forms.Panel()
        Me.btn_cancelar_compra = New System.Windows.Forms.Button()
        Me.btn_finalizar_compra = New System.Windows.Forms.Button()
        Me.cmb_parcelas = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.data_nasc = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_cpf_mask = New System.Windows.Forms.MaskedTextBox()
        Me.txt_nome_cliente = New System.Windows.Forms.TextBox()
        Me.cmb_form_pgmto = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_valor_total = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.group_vendas_produto = New System.Windows.Forms.Panel()
        Me.btn_cancelar_produtos = New System.Windows.Forms.Button()
        Me.btn_pagamento = New System.Windows.Forms.Button()
        Me.lista_produtos = New System.Windows.Forms.ListView()
        Me.coluna_id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coluna_produtos = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coluna_preco = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coluna_quant = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btn_adicionar = New System.Windows.Forms.Button()
        Me.lbl_quantidade = New System.Windows.Forms.Label()
        Me.txt_quantidade = New System.Windows.Forms.TextBox()
        Me.lbl_precoproduto = New System.Windows.Forms.Label()
        Me.lbl_marcaproduto = New System.Windows.Forms.Label()
        Me.lbl_nomeproduto = New System.Windows.Forms.Label()
        Me.txt_idproduto = New System.Windows.Forms.TextBox()
        Me.lbl_idproduto = New System.Windows.Forms.Label()
        Me.lbl_infoproduto = New System.Windows.Forms.Label()
        CType(Me.img_menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_fechar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_minimizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_vendas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_consultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_logout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_sair, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group2.SuspendLayout()
        Me.group1.SuspendLayout()
        CType(Me.img_logo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GROUPGERAL.SuspendLayout()
        Me.group_usuario.SuspendLayout()
        Me.group_consulta.SuspendLayout()
        CType(Me.dgv_consulta_produtos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_vendas.SuspendLayout()
        Me.group_vendas_pagamento.SuspendLayout()
        Me.group_vendas_produto.SuspendLayout()
        Me.SuspendLayout()
        '
        'img_menu
        '
        Me.img_menu.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.img_menu.Location = New System.Drawing.Point(-10, -10)
        Me.img_menu.Name = "img_menu"
        Me.img_menu.Size = New System.Drawing.Size(300, 725)
        Me.img_menu.TabIndex = 0
        Me.img_menu.TabStop = False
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
        'lbl_usuario
        '
        Me.lbl_usuario.AutoEllipsis = True
        Me.lbl_usuario.BackColor = System.Drawing.Color.White
        Me.lbl_usuario.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_usuario.Location = New System.Drawing.Point(14, 9)
        Me.lbl_usuario.Name = "lbl_usuario"
        Me.lbl_usuario.Size = New System.Drawing.Size(227, 41)
        Me.lbl_usuario.TabIndex = 9
        Me.lbl_usuario.Text = "-USUARIO-"
        Me.lbl_usuario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_consultas
        '
        Me.lbl_consultas.BackColor = System.Drawing.Color.White
        Me.lbl_consultas.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_consultas.Location = New System.Drawing.Point(14, 182)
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
        Me.lbl_sair.Location = New System.Drawing.Point(15, 378)
        Me.lbl_sair.Name = "lbl_sair"
        Me.lbl_sair.Size = New System.Drawing.Size(227, 41)
        Me.lbl_sair.TabIndex = 11
        Me.lbl_sair.Text = "SAIR"
        Me.lbl_sair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'img_btn_fechar
        '
        Me.img_btn_fechar.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_fechar.BackgroundImage = My.Resources.Resources.fechar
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
        Me.img_btn_minimizar.BackgroundImage = My.Resources.Resources.minimizar
        Me.img_btn_minimizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_minimizar.Location = New System.Drawing.Point(979, 4)
        Me.img_btn_minimizar.Name = "img_btn_minimizar"
        Me.img_btn_minimizar.Size = New System.Drawing.Size(24, 24)
        Me.img_btn_minimizar.TabIndex = 7
        Me.img_btn_minimizar.TabStop = False
        '
        'lbl_vendas
        '
        Me.lbl_vendas.BackColor = System.Drawing.Color.White
        Me.lbl_vendas.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vendas.Location = New System.Drawing.Point(14, 125)
        Me.lbl_vendas.Name = "lbl_vendas"
        Me.lbl_vendas.Size = New System.Drawing.Size(227, 41)
        Me.lbl_vendas.TabIndex = 12
        Me.lbl_vendas.Text = "VENDAS"
        Me.lbl_vendas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_logout
        '
        Me.lbl_logout.BackColor = System.Drawing.Color.White
        Me.lbl_logout.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_logout.Location = New System.Drawing.Point(15, 319)
        Me.lbl_logout.Name = "lbl_logout"
        Me.lbl_logout.Size = New System.Drawing.Size(227, 41)
        Me.lbl_logout.TabIndex = 13
        Me.lbl_logout.Text = "LOGOUT"
        Me.lbl_logout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'img_btn_usuario
        '
        Me.img_btn_usuario.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_usuario.BackgroundImage = CType(resources.GetObject("img_btn_usuario.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_usuario.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_usuario.Location = New System.Drawing.Point(8, 9)
        Me.img_btn_usuario.Name = "img_btn_usuario"
        Me.img_btn_usuario.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_usuario.TabIndex = 15
        Me.img_btn_usuario.TabStop = False
        '
        'img_btn_vendas
        '
        Me.img_btn_vendas.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_vendas.BackgroundImage = CType(resources.GetObject("img_btn_vendas.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_vendas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_vendas.Location = New System.Drawing.Point(8, 126)
        Me.img_btn_vendas.Name = "img_btn_vendas"
        Me.img_btn_vendas.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_vendas.TabIndex = 16
        Me.img_btn_vendas.TabStop = False
        '
        'img_btn_consultas
        '
        Me.img_btn_consultas.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_consultas.BackgroundImage = CType(resources.GetObject("img_btn_consultas.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_consultas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_consultas.Location = New System.Drawing.Point(9, 183)
        Me.img_btn_consultas.Name = "img_btn_consultas"
        Me.img_btn_consultas.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_consultas.TabIndex = 17
        Me.img_btn_consultas.TabStop = False
        '
        'img_btn_logout
        '
        Me.img_btn_logout.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_logout.BackgroundImage = CType(resources.GetObject("img_btn_logout.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_logout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_logout.Location = New System.Drawing.Point(8, 320)
        Me.img_btn_logout.Name = "img_btn_logout"
        Me.img_btn_logout.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_logout.TabIndex = 18
        Me.img_btn_logout.TabStop = False
        '
        'img_btn_sair
        '
        Me.img_btn_sair.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_sair.BackgroundImage = CType(resources.GetObject("img_btn_sair.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_sair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_sair.Location = New System.Drawing.Point(8, 379)
        Me.img_btn_sair.Name = "img_btn_sair"
        Me.img_btn_sair.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_sair.TabIndex = 19
        Me.img_btn_sair.TabStop = False
        '
        'group2
        '
        Me.group2.BackColor = System.Drawing.Color.Black
        Me.group2.Controls.Add(Me.img_btn_usuario)
        Me.group2.Controls.Add(Me.img_btn_sair)
        Me.group2.Controls.Add(Me.img_btn_vendas)
        Me.group2.Controls.Add(Me.img_btn_logout)
        Me.group2.Controls.Add(Me.img_btn_consultas)
        Me.group2.Location = New System.Drawing.Point(20, 277)
        Me.group2.Name = "group2"
        Me.group2.Size = New System.Drawing.Size(60, 439)
        Me.group2.TabIndex = 20
        Me.group2.Visible = False
        '
        'group1
        '
        Me.group1.Controls.Add(Me.lbl_logout)
        Me.group1.Controls.Add(Me.lbl_vendas)
        Me.group1.Controls.Add(Me.lbl_sair)
        Me.group1.Controls.Add(Me.lbl_consultas)
        Me.group1.Controls.Add(Me.lbl_usuario)
        Me.group1.Location = New System.Drawing.Point(16, 277)
        Me.group1.Name = "group1"
        Me.group1.Size = New System.Drawing.Size(255, 428)
        Me.group1.TabIndex = 21
        '
        'Timer1
        '
        Me.Timer1.Interval = 14
        '
        'img_logo2
        '
        Me.img_logo2.BackColor = System.Drawing.Color.Transparent
        Me.img_logo2.BackgroundImage = CType(resources.GetObject("img_logo2.BackgroundImage"), System.Drawing.Image)
        Me.img_logo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_logo2.Location = New System.Drawing.Point(8, 27)
        Me.img_logo2.Name = "img_logo2"
        Me.img_logo2.Size = New System.Drawing.Size(73, 73)
        Me.img_logo2.TabIndex = 22
        Me.img_logo2.TabStop = False
        Me.img_logo2.Visible = False
        '
        'GROUPGERAL
        '
        Me.GROUPGERAL.BackColor = System.Drawing.Color.Transparent
        Me.GROUPGERAL.Controls.Add(Me.group_usuario)
        Me.GROUPGERAL.Controls.Add(Me.group_consulta)
        Me.GROUPGERAL.Controls.Add(Me.group_vendas)
        Me.GROUPGERAL.Location = New System.Drawing.Point(290, 29)
        Me.GROUPGERAL.Name = "GROUPGERAL"
        Me.GROUPGERAL.Size = New System.Drawing.Size(788, 676)
        Me.GROUPGERAL.TabIndex = 23
        '
        'group_usuario
        '
        Me.group_usuario.BackColor = System.Drawing.Color.Transparent
        Me.group_usuario.Controls.Add(Me.txt_confirma_senha)
        Me.group_usuario.Controls.Add(Me.txt_senha)
        Me.group_usuario.Controls.Add(Me.Label6)
        Me.group_usuario.Controls.Add(Me.Label5)
        Me.group_usuario.Controls.Add(Me.Label4)
        Me.group_usuario.Controls.Add(Me.Label2)
        Me.group_usuario.Controls.Add(Me.lbl_vendas_realizadas)
        Me.group_usuario.Controls.Add(Me.txt_login)
        Me.group_usuario.Controls.Add(Me.btn_editar)
        Me.group_usuario.Controls.Add(Me.Label1)
        Me.group_usuario.Controls.Add(Me.lbl_usuario_completo)
        Me.group_usuario.Location = New System.Drawing.Point(5, 8)
        Me.group_usuario.Name = "group_usuario"
        Me.group_usuario.Size = New System.Drawing.Size(784, 676)
        Me.group_usuario.TabIndex = 24
        Me.group_usuario.Visible = False
        '
        'txt_confirma_senha
        '
        Me.txt_confirma_senha.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_confirma_senha.Location = New System.Drawing.Point(41, 531)
        Me.txt_confirma_senha.Name = "txt_confirma_senha"
        Me.txt_confirma_senha.Size = New System.Drawing.Size(286, 32)
        Me.txt_confirma_senha.TabIndex = 12
        '
        'txt_senha
        '
        Me.txt_senha.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_senha.Location = New System.Drawing.Point(41, 477)
        Me.txt_senha.Name = "txt_senha"
        Me.txt_senha.Size = New System.Drawing.Size(286, 32)
        Me.txt_senha.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(45, 438)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(229, 36)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Senha"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 275)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(229, 36)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Editar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(45, 334)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(282, 36)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Login de Acesso"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(470, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(254, 36)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Vendas Realizadas"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_vendas_realizadas
        '
        Me.lbl_vendas_realizadas.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vendas_realizadas.Location = New System.Drawing.Point(470, 170)
        Me.lbl_vendas_realizadas.Name = "lbl_vendas_realizadas"
        Me.lbl_vendas_realizadas.Size = New System.Drawing.Size(254, 36)
        Me.lbl_vendas_realizadas.TabIndex = 5
        Me.lbl_vendas_realizadas.Text = "-nº vendas-"
        Me.lbl_vendas_realizadas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_login
        '
        Me.txt_login.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_login.Location = New System.Drawing.Point(45, 373)
        Me.txt_login.Name = "txt_login"
        Me.txt_login.Size = New System.Drawing.Size(282, 32)
        Me.txt_login.TabIndex = 3
        '
        'btn_editar
        '
        Me.btn_editar.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_editar.Location = New System.Drawing.Point(610, 568)
        Me.btn_editar.Name = "btn_editar"
        Me.btn_editar.Size = New System.Drawing.Size(114, 41)
        Me.btn_editar.TabIndex = 2
        Me.btn_editar.Text = "Confirmar"
        Me.btn_editar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 36)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nome"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_usuario_completo
        '
        Me.lbl_usuario_completo.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_usuario_completo.Location = New System.Drawing.Point(24, 56)
        Me.lbl_usuario_completo.Name = "lbl_usuario_completo"
        Me.lbl_usuario_completo.Size = New System.Drawing.Size(689, 36)
        Me.lbl_usuario_completo.TabIndex = 0
        Me.lbl_usuario_completo.Text = "Label1"
        Me.lbl_usuario_completo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'group_consulta
        '
        Me.group_consulta.BackColor = System.Drawing.Color.Transparent
        Me.group_consulta.Controls.Add(Me.Label7)
        Me.group_consulta.Controls.Add(Me.cmb_tipo_pesquisa)
        Me.group_consulta.Controls.Add(Me.dgv_consulta_produtos)
        Me.group_consulta.Controls.Add(Me.btn_pesquisar)
        Me.group_consulta.Controls.Add(Me.Label3)
        Me.group_consulta.Controls.Add(Me.txt_pesquisar)
        Me.group_consulta.Location = New System.Drawing.Point(5, 8)
        Me.group_consulta.Name = "group_consulta"
        Me.group_consulta.Size = New System.Drawing.Size(784, 676)
        Me.group_consulta.TabIndex = 24
        Me.group_consulta.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 21)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Pesquisar por"
        '
        'cmb_tipo_pesquisa
        '
        Me.cmb_tipo_pesquisa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_tipo_pesquisa.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_tipo_pesquisa.FormattingEnabled = True
        Me.cmb_tipo_pesquisa.Items.AddRange(New Object() {"Nome", "Tipo", "Marca", "Categoria"})
        Me.cmb_tipo_pesquisa.Location = New System.Drawing.Point(17, 130)
        Me.cmb_tipo_pesquisa.Name = "cmb_tipo_pesquisa"
        Me.cmb_tipo_pesquisa.Size = New System.Drawing.Size(247, 29)
        Me.cmb_tipo_pesquisa.TabIndex = 8
        '
        'dgv_consulta_produtos
        '
        Me.dgv_consulta_produtos.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.dgv_consulta_produtos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_consulta_produtos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_produto, Me.nome, Me.categoria, Me.tipo, Me.preco})
        Me.dgv_consulta_produtos.Location = New System.Drawing.Point(16, 234)
        Me.dgv_consulta_produtos.Name = "dgv_consulta_produtos"
        Me.dgv_consulta_produtos.Size = New System.Drawing.Size(755, 426)
        Me.dgv_consulta_produtos.TabIndex = 10
        '
        'id_produto
        '
        Me.id_produto.HeaderText = "ID"
        Me.id_produto.Name = "id_produto"
        Me.id_produto.Width = 30
        '
        'nome
        '
        Me.nome.HeaderText = "Nome"
        Me.nome.Name = "nome"
        Me.nome.Width = 322
        '
        'categoria
        '
        Me.categoria.HeaderText = "Categoria"
        Me.categoria.Name = "categoria"
        Me.categoria.Width = 110
        '
        'tipo
        '
        Me.tipo.HeaderText = "Tipo"
        Me.tipo.Name = "tipo"
        Me.tipo.Width = 120
        '
        'preco
        '
        Me.preco.HeaderText = "Preço"
        Me.preco.Name = "preco"
        Me.preco.Width = 130
        '
        'btn_pesquisar
        '
        Me.btn_pesquisar.BackgroundImage = CType(resources.GetObject("btn_pesquisar.BackgroundImage"), System.Drawing.Image)
        Me.btn_pesquisar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_pesquisar.Location = New System.Drawing.Point(434, 56)
        Me.btn_pesquisar.Name = "btn_pesquisar"
        Me.btn_pesquisar.Size = New System.Drawing.Size(39, 39)
        Me.btn_pesquisar.TabIndex = 9
        Me.btn_pesquisar.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 30)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Pesquisar um Produto"
        '
        'txt_pesquisar
        '
        Me.txt_pesquisar.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pesquisar.Location = New System.Drawing.Point(16, 56)
        Me.txt_pesquisar.Name = "txt_pesquisar"
        Me.txt_pesquisar.Size = New System.Drawing.Size(406, 39)
        Me.txt_pesquisar.TabIndex = 7
        '
        'group_vendas
        '
        Me.group_vendas.BackColor = System.Drawing.Color.Transparent
        Me.group_vendas.Controls.Add(Me.group_vendas_pagamento)
        Me.group_vendas.Controls.Add(Me.group_vendas_produto)
        Me.group_vendas.Location = New System.Drawing.Point(5, 8)
        Me.group_vendas.Name = "group_vendas"
        Me.group_vendas.Size = New System.Drawing.Size(784, 676)
        Me.group_vendas.TabIndex = 25
        Me.group_vendas.Visible = False
        '
        'group_vendas_pagamento
        '
        Me.group_vendas_pagamento.Controls.Add(Me.btn_cancelar_compra)
        Me.group_vendas_pagamento.Controls.Add(Me.btn_finalizar_compra)
        Me.group_vendas_pagamento.Controls.Add(Me.cmb_parcelas)
        Me.group_vendas_pagamento.Controls.Add(Me.Label15)
        Me.group_vendas_pagamento.Controls.Add(Me.data_nasc)
        Me.group_vendas_pagamento.Controls.Add(Me.Label14)
        Me.group_vendas_pagamento.Controls.Add(Me.Label13)
        Me.group_vendas_pagamento.Controls.Add(Me.txt_cpf_mask)
        Me.group_vendas_pagamento.Controls.Add(Me.txt_nome_cliente)
        Me.group_vendas_pagamento.Controls.Add(Me.cmb_form_pgmto)
        Me.group_vendas_pagamento.Controls.Add(Me.Label12)
        Me.group_vendas_pagamento.Controls.Add(Me.Label11)
        Me.group_vendas_pagamento.Controls.Add(Me.lbl_valor_total)
        Me.group_vendas_pagamento.Controls.Add(Me.Label10)
        Me.group_vendas_pagamento.Controls.Add(Me.Label8)
        Me.group_vendas_pagamento.Controls.Add(Me.Label9)
        Me.group_vendas_pagamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.group_vendas_pagamento.Location = New System.Drawing.Point(0, 0)
        Me.group_vendas_pagamento.Name = "group_vendas_pagamento"
        Me.group_vendas_pagamento.Size = New System.Drawing.Size(784, 676)
        Me.group_vendas_pagamento.TabIndex = 51
        Me.group_vendas_pagamento.Visible = False
        '
        'btn_cancelar_compra
        '
        Me.btn_cancelar_compra.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar_compra.Location = New System.Drawing.Point(584, 571)
        Me.btn_cancelar_compra.Name = "btn_cancelar_compra"
        Me.btn_cancelar_compra.Size = New System.Drawing.Size(159, 38)
        Me.btn_cancelar_compra.TabIndex = 16
        Me.btn_cancelar_compra.Text = "Cancelar Venda"
        Me.btn_cancelar_compra.UseVisualStyleBackColor = True
        '
        'btn_finalizar_compra
        '
        Me.btn_finalizar_compra.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_finalizar_compra.Location = New System.Drawing.Point(31, 571)
        Me.btn_finalizar_compra.Name = "btn_finalizar_compra"
        Me.btn_finalizar_compra.Size = New System.Drawing.Size(159, 38)
        Me.btn_finalizar_compra.TabIndex = 15
        Me.btn_finalizar_compra.Text = "Finalizar Venda"
        Me.btn_finalizar_compra.UseVisualStyleBackColor = True
        '
        'cmb_parcelas
        '
        Me.cmb_parcelas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_parcelas.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_parcelas.FormattingEnabled = True
        Me.cmb_parcelas.Items.AddRange(New Object() {"-----", "3x    s/ Juros", "5x    s/ Juros", "10x  s/ Juros", "12x  c/ Juros"})
        Me.cmb_parcelas.Location = New System.Drawing.Point(30, 502)
        Me.cmb_parcelas.Name = "cmb_parcelas"
        Me.cmb_parcelas.Size = New System.Drawing.Size(160, 27)
        Me.cmb_parcelas.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(35, 272)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(235, 21)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Data de Nascimento"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'data_nasc
        '
        Me.data_nasc.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data_nasc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data_nasc.Location = New System.Drawing.Point(276, 270)
        Me.data_nasc.Name = "data_nasc"
        Me.data_nasc.Size = New System.Drawing.Size(158, 23)
        Me.data_nasc.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(35, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 21)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Nome"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(42, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 21)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "CPF"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_cpf_mask
        '
        Me.txt_cpf_mask.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cpf_mask.Location = New System.Drawing.Point(115, 189)
        Me.txt_cpf_mask.Mask = "999,999,999-99"
        Me.txt_cpf_mask.Name = "txt_cpf_mask"
        Me.txt_cpf_mask.Size = New System.Drawing.Size(201, 27)
        Me.txt_cpf_mask.TabIndex = 8
        Me.txt_cpf_mask.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_nome_cliente
        '
        Me.txt_nome_cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nome_cliente.Location = New System.Drawing.Point(115, 230)
        Me.txt_nome_cliente.Name = "txt_nome_cliente"
        Me.txt_nome_cliente.Size = New System.Drawing.Size(476, 26)
        Me.txt_nome_cliente.TabIndex = 9
        '
        'cmb_form_pgmto
        '
        Me.cmb_form_pgmto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_form_pgmto.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_form_pgmto.FormattingEnabled = True
        Me.cmb_form_pgmto.Items.AddRange(New Object() {"À Vista", "Débito", "Crédito", "PIX"})
        Me.cmb_form_pgmto.Location = New System.Drawing.Point(30, 457)
        Me.cmb_form_pgmto.Name = "cmb_form_pgmto"
        Me.cmb_form_pgmto.Size = New System.Drawing.Size(286, 27)
        Me.cmb_form_pgmto.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(25, 417)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(387, 26)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Forma de Pagamento"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 157)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(238, 26)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "CLIENTE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_valor_total
        '
        Me.lbl_valor_total.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_valor_total.Location = New System.Drawing.Point(19, 56)
        Me.lbl_valor_total.Name = "lbl_valor_total"
        Me.lbl_valor_total.Size = New System.Drawing.Size(235, 26)
        Me.lbl_valor_total.TabIndex = 3
        Me.lbl_valor_total.Text = "-valor total-"
        Me.lbl_valor_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(312, 26)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "____________________"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(238, 26)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "SUBTOTAL"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 26)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "____________________"
        '
        'group_vendas_produto
        '
        Me.group_vendas_produto.Controls.Add(Me.btn_cancelar_produtos)
        Me.group_vendas_produto.Controls.Add(Me.btn_pagamento)
        Me.group_vendas_produto.Controls.Add(Me.lista_produtos)
        Me.group_vendas_produto.Controls.Add(Me.btn_adicionar)
        Me.group_vendas_produto.Controls.Add(Me.lbl_quantidade)
        Me.group_vendas_produto.Controls.Add(Me.txt_quantidade)
        Me.group_vendas_produto.Controls.Add(Me.lbl_precoproduto)
        Me.group_vendas_produto.Controls.Add(Me.lbl_marcaproduto)
        Me.group_vendas_produto.Controls.Add(Me.lbl_nomeproduto)
        Me.group_vendas_produto.Controls.Add(Me.txt_idproduto)
        Me.group_vendas_produto.Controls.Add(Me.lbl_idproduto)
        Me.group_vendas_produto.Controls.Add(Me.lbl_infoproduto)
        Me.group_vendas_produto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.group_vendas_produto.Location = New System.Drawing.Point(0, 0)
        Me.group_vendas_produto.Name = "group_vendas_produto"
        Me.group_vendas_produto.Size = New System.Drawing.Size(784, 676)
        Me.group_vendas_produto.TabIndex = 0
        '
        'btn_cancelar_produtos
        '
        Me.btn_cancelar_produtos.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar_produtos.Location = New System.Drawing.Point(557, 600)
        Me.btn_cancelar_produtos.Name = "btn_cancelar_produtos"
        Me.btn_cancelar_produtos.Size = New System.Drawing.Size(190, 40)
        Me.btn_cancelar_produtos.TabIndex = 50
        Me.btn_cancelar_produtos.Text = "Cancelar Venda"
        Me.btn_cancelar_produtos.UseVisualStyleBackColor = True
        '
        'btn_pagamento
        '
        Me.btn_pagamento.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pagamento.Location = New System.Drawing.Point(557, 515)
        Me.btn_pagamento.Name = "btn_pagamento"
        Me.btn_pagamento.Size = New System.Drawing.Size(190, 40)
        Me.btn_pagamento.TabIndex = 47
        Me.btn_pagamento.Text = "Ir para o Pagamento"
        Me.btn_pagamento.UseVisualStyleBackColor = True
        '
        'lista_produtos
        '
        Me.lista_produtos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.coluna_id, Me.coluna_produtos, Me.coluna_preco, Me.coluna_quant})
        Me.lista_produtos.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lista_produtos.HideSelection = False
        Me.lista_produtos.Location = New System.Drawing.Point(5, 7)
        Me.lista_produtos.Name = "lista_produtos"
        Me.lista_produtos.Size = New System.Drawing.Size(742, 144)
        Me.lista_produtos.TabIndex = 32
        Me.lista_produtos.UseCompatibleStateImageBehavior = False
        Me.lista_produtos.View = System.Windows.Forms.View.Details
        '
        'coluna_id
        '
        Me.coluna_id.Text = "ID"
        Me.coluna_id.Width = 36
        '
        'coluna_produtos
        '
        Me.coluna_produtos.Text = "Produtos"
        Me.coluna_produtos.Width = 486
        '
        'coluna_preco
        '
        Me.coluna_preco.Text = "Preço"
        Me.coluna_preco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.coluna_preco.Width = 144
        '
        'coluna_quant
        '
        Me.coluna_quant.Text = "Qtd"
        Me.coluna_quant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.coluna_quant.Width = 72
        '
        'btn_adicionar
        '
        Me.btn_adicionar.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_adicionar.Location = New System.Drawing.Point(38, 515)
        Me.btn_adicionar.Name = "btn_adicionar"
        Me.btn_adicionar.Size = New System.Drawing.Size(161, 40)
        Me.btn_adicionar.TabIndex = 46
        Me.btn_adicionar.Text = "Adicionar Produto"
        Me.btn_adicionar.UseVisualStyleBackColor = True
        '
        'lbl_quantidade
        '
        Me.lbl_quantidade.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_quantidade.Location = New System.Drawing.Point(30, 407)
        Me.lbl_quantidade.Name = "lbl_quantidade"
        Me.lbl_quantidade.Size = New System.Drawing.Size(202, 24)
        Me.lbl_quantidade.TabIndex = 49
        Me.lbl_quantidade.Text = "Quantidade"
        '
        'txt_quantidade
        '
        Me.txt_quantidade.Font = New System.Drawing.Font("Xolonium", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_quantidade.Location = New System.Drawing.Point(242, 406)
        Me.txt_quantidade.Name = "txt_quantidade"
        Me.txt_quantidade.Size = New System.Drawing.Size(103, 25)
        Me.txt_quantidade.TabIndex = 45
        '
        'lbl_precoproduto
        '
        Me.lbl_precoproduto.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_precoproduto.Location = New System.Drawing.Point(30, 367)
        Me.lbl_precoproduto.Name = "lbl_precoproduto"
        Me.lbl_precoproduto.Size = New System.Drawing.Size(311, 24)
        Me.lbl_precoproduto.TabIndex = 47
        Me.lbl_precoproduto.Text = "Preço"
        '
        'lbl_marcaproduto
        '
        Me.lbl_marcaproduto.AutoEllipsis = True
        Me.lbl_marcaproduto.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_marcaproduto.Location = New System.Drawing.Point(30, 325)
        Me.lbl_marcaproduto.Name = "lbl_marcaproduto"
        Me.lbl_marcaproduto.Size = New System.Drawing.Size(717, 25)
        Me.lbl_marcaproduto.TabIndex = 46
        Me.lbl_marcaproduto.Text = "Marca"
        '
        'lbl_nomeproduto
        '
        Me.lbl_nomeproduto.AutoEllipsis = True
        Me.lbl_nomeproduto.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nomeproduto.Location = New System.Drawing.Point(30, 283)
        Me.lbl_nomeproduto.Name = "lbl_nomeproduto"
        Me.lbl_nomeproduto.Size = New System.Drawing.Size(717, 25)
        Me.lbl_nomeproduto.TabIndex = 45
        Me.lbl_nomeproduto.Text = "Produto"
        '
        'txt_idproduto
        '
        Me.txt_idproduto.Font = New System.Drawing.Font("Xolonium", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_idproduto.Location = New System.Drawing.Point(242, 233)
        Me.txt_idproduto.Name = "txt_idproduto"
        Me.txt_idproduto.Size = New System.Drawing.Size(103, 25)
        Me.txt_idproduto.TabIndex = 44
        '
        'lbl_idproduto
        '
        Me.lbl_idproduto.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_idproduto.Location = New System.Drawing.Point(30, 235)
        Me.lbl_idproduto.Name = "lbl_idproduto"
        Me.lbl_idproduto.Size = New System.Drawing.Size(206, 24)
        Me.lbl_idproduto.TabIndex = 43
        Me.lbl_idproduto.Text = "Código do Produto"
        '
        'lbl_infoproduto
        '
        Me.lbl_infoproduto.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_infoproduto.Location = New System.Drawing.Point(11, 190)
        Me.lbl_infoproduto.Name = "lbl_infoproduto"
        Me.lbl_infoproduto.Size = New System.Drawing.Size(346, 26)
        Me.lbl_infoproduto.TabIndex = 42
        Me.lbl_infoproduto.Text = "Informações do Produto"
        '
        'Vendedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1075, 705)
        Me.Controls.Add(Me.group1)
        Me.Controls.Add(Me.group2)
        Me.Controls.Add(Me.GROUPGERAL)
        Me.Controls.Add(Me.img_logo2)
        Me.Controls.Add(Me.img_btn_fechar)
        Me.Controls.Add(Me.img_btn_minimizar)
        Me.Controls.Add(Me.img_logo)
        Me.Controls.Add(Me.img_menu)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Vendedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grand Theft Gaming - Vendedor"
        CType(Me.img_menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_fechar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_minimizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_usuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_vendas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_consultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_logout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_sair, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group2.ResumeLayout(False)
        Me.group1.ResumeLayout(False)
        CType(Me.img_logo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GROUPGERAL.ResumeLayout(False)
        Me.group_usuario.ResumeLayout(False)
        Me.group_usuario.PerformLayout()
        Me.group_consulta.ResumeLayout(False)
        Me.group_consulta.PerformLayout()
        CType(Me.dgv_consulta_produtos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_vendas.ResumeLayout(False)
        Me.group_vendas_pagamento.ResumeLayout(False)
        Me.group_vendas_pagamento.PerformLayout()
        Me.group_vendas_produto.ResumeLayout(False)
        Me.group_vendas_produto.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents img_menu As PictureBox
    Friend WithEvents img_logo As PictureBox
    Friend WithEvents lbl_usuario As Label
    Friend WithEvents lbl_consultas As Label
    Friend WithEvents lbl_sair As Label
    Friend WithEvents img_btn_fechar As PictureBox
    Friend WithEvents img_btn_minimizar As PictureBox
    Friend WithEvents lbl_vendas As Label
    Friend WithEvents lbl_logout As Label
    Friend WithEvents img_btn_usuario As PictureBox
    Friend WithEvents img_btn_vendas As PictureBox
    Friend WithEvents img_btn_consultas As PictureBox
    Friend WithEvents img_btn_logout As PictureBox
    Friend WithEvents img_btn_sair As PictureBox
    Friend WithEvents group2 As Panel
    Friend WithEvents group1 As Panel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents img_logo2 As PictureBox
    Friend WithEvents GROUPGERAL As Panel
    Friend WithEvents group_consulta As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents cmb_tipo_pesquisa As ComboBox
    Friend WithEvents dgv_consulta_produtos As DataGridView
    Friend WithEvents btn_pesquisar As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_pesquisar As TextBox
    Friend WithEvents group_usuario As Panel
    Friend WithEvents txt_confirma_senha As TextBox
    Friend WithEvents txt_senha As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lbl_vendas_realizadas As Label
    Friend WithEvents txt_login As TextBox
    Friend WithEvents btn_editar As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_usuario_completo As Label
    Friend WithEvents group_vendas As Panel
    Friend WithEvents group_vendas_produto As Panel
    Friend WithEvents btn_adicionar As Button
    Friend WithEvents lbl_quantidade As Label
    Friend WithEvents txt_quantidade As TextBox
    Friend WithEvents lbl_precoproduto As Label
    Friend WithEvents lbl_marcaproduto As Label
    Friend WithEvents lbl_nomeproduto As Label
    Friend WithEvents txt_idproduto As TextBox
    Friend WithEvents lbl_idproduto As Label
    Friend WithEvents lbl_infoproduto As Label
    Friend WithEvents lista_produtos As ListView
    Private WithEvents coluna_produtos As ColumnHeader
    Friend WithEvents coluna_preco As ColumnHeader
    Friend WithEvents coluna_quant As ColumnHeader
    Friend WithEvents btn_pagamento As Button
    Friend WithEvents btn_cancelar_produtos As Button
    Friend WithEvents id_produto As DataGridViewTextBoxColumn
    Friend WithEvents nome As DataGridViewTextBoxColumn
    Friend WithEvents categoria As DataGridViewTextBoxColumn
    Friend WithEvents tipo As DataGridViewTextBoxColumn
    Friend WithEvents preco As DataGridViewTextBoxColumn
    Friend WithEvents group_vendas_pagamento As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents lbl_valor_total As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txt_cpf_mask As MaskedTextBox
    Friend WithEvents txt_nome_cliente As TextBox
    Friend WithEvents cmb_form_pgmto As ComboBox
    Friend WithEvents data_nasc As DateTimePicker
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents btn_finalizar_compra As Button
    Friend WithEvents cmb_parcelas As ComboBox
    Friend WithEvents btn_cancelar_compra As Button
    Friend WithEvents coluna_id As ColumnHeader
End Class
