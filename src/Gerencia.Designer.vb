Partial Class Gerencia
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gerencia))
        Me.img_menu = New System.Windows.Forms.PictureBox()
        Me.img_logo = New System.Windows.Forms.PictureBox()
        Me.lbl_usuario = New System.Windows.Forms.Label()
        Me.lbl_sair = New System.Windows.Forms.Label()
        Me.img_btn_fechar = New System.Windows.Forms.PictureBox()
        Me.img_btn_minimizar = New System.Windows.Forms.PictureBox()
        Me.lbl_logout = New System.Windows.Forms.Label()
        Me.img_btn_usuario = New System.Windows.Forms.PictureBox()
        Me.img_btn_cad_usuarios = New System.Windows.Forms.PictureBox()
        Me.img_btn_clients = New System.Windows.Forms.PictureBox()
        Me.img_btn_logout = New System.Windows.Forms.PictureBox()
        Me.img_btn_sair = New System.Windows.Forms.PictureBox()
        Me.group2 = New System.Windows.Forms.Panel()
        Me.img_btn_products = New System.Windows.Forms.PictureBox()
        Me.img_btn_reports = New System.Windows.Forms.PictureBox()
        Me.group1 = New System.Windows.Forms.Panel()
        Me.lbl_reports = New System.Windows.Forms.Label()
        Me.lbl_products = New System.Windows.Forms.Label()
        Me.lbl_clients = New System.Windows.Forms.Label()
        Me.lbl_cad_usuarios = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.img_logo2 = New System.Windows.Forms.PictureBox()
        Me.GROUPGERAL = New System.Windows.Forms.Panel()
        Me.group_relatorios = New System.Windows.Forms.Panel()
        Me.lbl_subtotal_relatorios = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.data_fim_relatorios = New System.Windows.Forms.DateTimePicker()
        Me.data_inicio_relatorios = New System.Windows.Forms.DateTimePicker()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.dgv_produtos_vendidos_relatorios = New System.Windows.Forms.DataGridView()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.group_produtos = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.group_produtos_det = New System.Windows.Forms.Panel()
        Me.dgv_lista_produtos_det = New System.Windows.Forms.DataGridView()
        Me.col_id_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_nome_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_tipo_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_marca_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_categoria_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_preco_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_estoque_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmb_ordenar_produtos_det = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btn_pesquisar_produtos_det = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_pesquisar_produtos_det = New System.Windows.Forms.TextBox()
        Me.btn_adicionar_produtos_det = New System.Windows.Forms.Button()
        Me.group_produtos_cad = New System.Windows.Forms.Panel()
        Me.txt_nomeproduto_produtos_cad = New System.Windows.Forms.TextBox()
        Me.txt_tipo_produtos_cad = New System.Windows.Forms.TextBox()
        Me.txt_marca_produtos_cad = New System.Windows.Forms.TextBox()
        Me.txt_categoria_produtos_cad = New System.Windows.Forms.TextBox()
        Me.txt_unidades_produtos_cad = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_preco_produtos_cad = New System.Windows.Forms.TextBox()
        Me.btn_registrar_produtos_cad = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btn_voltar_produtos_cad = New System.Windows.Forms.Button()
        Me.group_clientes = New System.Windows.Forms.Panel()
        Me.group_clientes_det = New System.Windows.Forms.Panel()
        Me.group_infos_clientes_det = New System.Windows.Forms.Panel()
        Me.dgv_infos_clientes_det = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_nome_clientes_det = New System.Windows.Forms.Label()
        Me.lbl_id_clientes_det = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lbl_id_compra_clientes_det = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.dgv_clientes_det = New System.Windows.Forms.DataGridView()
        Me.col_id_cliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_nome_cliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_compras_cliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmb_ordenar_clientes_det = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.btn_detalhes_clientes = New System.Windows.Forms.Button()
        Me.btn_cadastrar_clientes = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.btn_voltar_clientes = New System.Windows.Forms.Button()
        Me.group_clientes_cad = New System.Windows.Forms.Panel()
        Me.datanasc_clientes_cad = New System.Windows.Forms.DateTimePicker()
        Me.txt_cpf_clientes_cad = New System.Windows.Forms.MaskedTextBox()
        Me.txt_nome_clientes_cad = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btn_cancelar_clientes_cad = New System.Windows.Forms.Button()
        Me.btn_confirmar_clientes_cad = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.group_funcionario = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btn_detalhes_funcionario = New System.Windows.Forms.Button()
        Me.btn_voltar_funcionarios = New System.Windows.Forms.Button()
        Me.btn_excluir_funcionario = New System.Windows.Forms.Button()
        Me.btn_cadastrar_funcionario = New System.Windows.Forms.Button()
        Me.group_funcionario_cad = New System.Windows.Forms.Panel()
        Me.txt_cpf_funcionario_cad = New System.Windows.Forms.MaskedTextBox()
        Me.txt_nome_funcionario_cad = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btn_cancelar_funcionario_cad = New System.Windows.Forms.Button()
        Me.btn_confirmar_funcionario_cad = New System.Windows.Forms.Button()
        Me.cmb_cargo_funcionario_cad = New System.Windows.Forms.ComboBox()
        Me.txt_senha_funcionario_cad = New System.Windows.Forms.TextBox()
        Me.txt_login_funcionario_cad = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.group_funcionario_exc = New System.Windows.Forms.Panel()
        Me.group_infos_funcionario_exc = New System.Windows.Forms.Panel()
        Me.lbl_nome_funcionario_exc = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_cargo_funcionario_exc = New System.Windows.Forms.Label()
        Me.lbl_status_funcionario_exc = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmb_procurar_funcionario_exc = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btn_confirmar_funcionario_exc = New System.Windows.Forms.Button()
        Me.txtm_procurar_funcionario_exc = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.group_funcionario_det = New System.Windows.Forms.Panel()
        Me.group_infos_funcionario_det = New System.Windows.Forms.Panel()
        Me.lbl_nome_funcionario_det = New System.Windows.Forms.Label()
        Me.lbl_id_funcionario_det = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_vendas_funcionario_det = New System.Windows.Forms.Label()
        Me.btn_status_funcionario_det = New System.Windows.Forms.Button()
        Me.lbl_titulo_vendas_funcionario_det = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dgv_funcionario_det = New System.Windows.Forms.DataGridView()
        Me.col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cargo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmb_ordenar_funcionario_det = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.group_usuario = New System.Windows.Forms.Panel()
        Me.txt_confirma_senha = New System.Windows.Forms.TextBox()
        Me.txt_senha = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_login = New System.Windows.Forms.TextBox()
        Me.btn_editar = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_usuario_completo = New System.Windows.Forms.Label()
        Me.btn_pesquisar_relatorios = New System.Windows.Forms.Button()
        Me.col_id_vnd_relat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_nome_relat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_preco_relat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_qnt_relat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_val_relat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.img_menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_fechar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_minimizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_cad_usuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_clients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_logout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_sair, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group2.SuspendLayout()
        CType(Me.img_btn_products, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_btn_reports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group1.SuspendLayout()
        CType(Me.img_logo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GROUPGERAL.SuspendLayout()
        Me.group_relatorios.SuspendLayout()
        CType(Me.dgv_produtos_vendidos_relatorios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_produtos.SuspendLayout()
        Me.group_produtos_det.SuspendLayout()
        CType(Me.dgv_lista_produtos_det, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_produtos_cad.SuspendLayout()
        Me.group_clientes.SuspendLayout()
        Me.group_clientes_det.SuspendLayout()
        Me.group_infos_clientes_det.SuspendLayout()
        CType(Me.dgv_infos_clientes_det, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_clientes_det, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_clientes_cad.SuspendLayout()
        Me.group_funcionario.SuspendLayout()
        Me.group_funcionario_cad.SuspendLayout()
        Me.group_funcionario_exc.SuspendLayout()
        Me.group_infos_funcionario_exc.SuspendLayout()
        Me.group_funcionario_det.SuspendLayout()
        Me.group_infos_funcionario_det.SuspendLayout()
        CType(Me.dgv_funcionario_det, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_usuario.SuspendLayout()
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
        Me.lbl_usuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_usuario.Location = New System.Drawing.Point(14, 9)
        Me.lbl_usuario.Name = "lbl_usuario"
        Me.lbl_usuario.Size = New System.Drawing.Size(227, 41)
        Me.lbl_usuario.TabIndex = 9
        Me.lbl_usuario.Text = "-USUARIO-"
        Me.lbl_usuario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_sair
        '
        Me.lbl_sair.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl_sair.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'lbl_logout
        '
        Me.lbl_logout.BackColor = System.Drawing.Color.White
        Me.lbl_logout.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'img_btn_cad_usuarios
        '
        Me.img_btn_cad_usuarios.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_cad_usuarios.BackgroundImage = CType(resources.GetObject("img_btn_cad_usuarios.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_cad_usuarios.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_cad_usuarios.Location = New System.Drawing.Point(8, 79)
        Me.img_btn_cad_usuarios.Name = "img_btn_cad_usuarios"
        Me.img_btn_cad_usuarios.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_cad_usuarios.TabIndex = 16
        Me.img_btn_cad_usuarios.TabStop = False
        '
        'img_btn_clients
        '
        Me.img_btn_clients.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_clients.BackgroundImage = CType(resources.GetObject("img_btn_clients.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_clients.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_clients.Location = New System.Drawing.Point(9, 136)
        Me.img_btn_clients.Name = "img_btn_clients"
        Me.img_btn_clients.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_clients.TabIndex = 17
        Me.img_btn_clients.TabStop = False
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
        Me.group2.Controls.Add(Me.img_btn_products)
        Me.group2.Controls.Add(Me.img_btn_reports)
        Me.group2.Controls.Add(Me.img_btn_usuario)
        Me.group2.Controls.Add(Me.img_btn_sair)
        Me.group2.Controls.Add(Me.img_btn_cad_usuarios)
        Me.group2.Controls.Add(Me.img_btn_logout)
        Me.group2.Controls.Add(Me.img_btn_clients)
        Me.group2.Location = New System.Drawing.Point(20, 277)
        Me.group2.Name = "group2"
        Me.group2.Size = New System.Drawing.Size(60, 439)
        Me.group2.TabIndex = 20
        Me.group2.Visible = False
        '
        'img_btn_products
        '
        Me.img_btn_products.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_products.BackgroundImage = CType(resources.GetObject("img_btn_products.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_products.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_products.Location = New System.Drawing.Point(8, 188)
        Me.img_btn_products.Name = "img_btn_products"
        Me.img_btn_products.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_products.TabIndex = 20
        Me.img_btn_products.TabStop = False
        '
        'img_btn_reports
        '
        Me.img_btn_reports.BackColor = System.Drawing.Color.Transparent
        Me.img_btn_reports.BackgroundImage = CType(resources.GetObject("img_btn_reports.BackgroundImage"), System.Drawing.Image)
        Me.img_btn_reports.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_btn_reports.Location = New System.Drawing.Point(9, 245)
        Me.img_btn_reports.Name = "img_btn_reports"
        Me.img_btn_reports.Size = New System.Drawing.Size(41, 41)
        Me.img_btn_reports.TabIndex = 21
        Me.img_btn_reports.TabStop = False
        '
        'group1
        '
        Me.group1.Controls.Add(Me.lbl_reports)
        Me.group1.Controls.Add(Me.lbl_products)
        Me.group1.Controls.Add(Me.lbl_clients)
        Me.group1.Controls.Add(Me.lbl_cad_usuarios)
        Me.group1.Controls.Add(Me.lbl_logout)
        Me.group1.Controls.Add(Me.lbl_sair)
        Me.group1.Controls.Add(Me.lbl_usuario)
        Me.group1.Location = New System.Drawing.Point(16, 277)
        Me.group1.Name = "group1"
        Me.group1.Size = New System.Drawing.Size(255, 428)
        Me.group1.TabIndex = 21
        '
        'lbl_reports
        '
        Me.lbl_reports.AutoEllipsis = True
        Me.lbl_reports.BackColor = System.Drawing.Color.White
        Me.lbl_reports.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_reports.Location = New System.Drawing.Point(14, 245)
        Me.lbl_reports.Name = "lbl_reports"
        Me.lbl_reports.Size = New System.Drawing.Size(227, 41)
        Me.lbl_reports.TabIndex = 17
        Me.lbl_reports.Text = "RELATÓRIOS"
        Me.lbl_reports.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_products
        '
        Me.lbl_products.AutoEllipsis = True
        Me.lbl_products.BackColor = System.Drawing.Color.White
        Me.lbl_products.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_products.Location = New System.Drawing.Point(14, 188)
        Me.lbl_products.Name = "lbl_products"
        Me.lbl_products.Size = New System.Drawing.Size(227, 41)
        Me.lbl_products.TabIndex = 16
        Me.lbl_products.Text = "PRODUTOS"
        Me.lbl_products.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_clients
        '
        Me.lbl_clients.AutoEllipsis = True
        Me.lbl_clients.BackColor = System.Drawing.Color.White
        Me.lbl_clients.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_clients.Location = New System.Drawing.Point(15, 136)
        Me.lbl_clients.Name = "lbl_clients"
        Me.lbl_clients.Size = New System.Drawing.Size(227, 41)
        Me.lbl_clients.TabIndex = 15
        Me.lbl_clients.Text = "CLIENTES"
        Me.lbl_clients.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_cad_usuarios
        '
        Me.lbl_cad_usuarios.AutoEllipsis = True
        Me.lbl_cad_usuarios.BackColor = System.Drawing.Color.White
        Me.lbl_cad_usuarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cad_usuarios.Location = New System.Drawing.Point(14, 79)
        Me.lbl_cad_usuarios.Name = "lbl_cad_usuarios"
        Me.lbl_cad_usuarios.Size = New System.Drawing.Size(227, 41)
        Me.lbl_cad_usuarios.TabIndex = 14
        Me.lbl_cad_usuarios.Text = "FUNCIONÁRIOS"
        Me.lbl_cad_usuarios.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GROUPGERAL.Controls.Add(Me.group_relatorios)
        Me.GROUPGERAL.Controls.Add(Me.group_produtos)
        Me.GROUPGERAL.Controls.Add(Me.group_clientes)
        Me.GROUPGERAL.Controls.Add(Me.group_funcionario)
        Me.GROUPGERAL.Controls.Add(Me.group_usuario)
        Me.GROUPGERAL.Location = New System.Drawing.Point(290, 34)
        Me.GROUPGERAL.Margin = New System.Windows.Forms.Padding(2)
        Me.GROUPGERAL.Name = "GROUPGERAL"
        Me.GROUPGERAL.Size = New System.Drawing.Size(787, 671)
        Me.GROUPGERAL.TabIndex = 23
        '
        'group_relatorios
        '
        Me.group_relatorios.Controls.Add(Me.btn_pesquisar_relatorios)
        Me.group_relatorios.Controls.Add(Me.lbl_subtotal_relatorios)
        Me.group_relatorios.Controls.Add(Me.Label47)
        Me.group_relatorios.Controls.Add(Me.Label46)
        Me.group_relatorios.Controls.Add(Me.data_fim_relatorios)
        Me.group_relatorios.Controls.Add(Me.data_inicio_relatorios)
        Me.group_relatorios.Controls.Add(Me.Label45)
        Me.group_relatorios.Controls.Add(Me.Label40)
        Me.group_relatorios.Controls.Add(Me.Label38)
        Me.group_relatorios.Controls.Add(Me.dgv_produtos_vendidos_relatorios)
        Me.group_relatorios.Controls.Add(Me.Label36)
        Me.group_relatorios.Location = New System.Drawing.Point(5, 8)
        Me.group_relatorios.Name = "group_relatorios"
        Me.group_relatorios.Size = New System.Drawing.Size(779, 659)
        Me.group_relatorios.TabIndex = 29
        Me.group_relatorios.Visible = False
        '
        'lbl_subtotal_relatorios
        '
        Me.lbl_subtotal_relatorios.AutoSize = True
        Me.lbl_subtotal_relatorios.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_subtotal_relatorios.Location = New System.Drawing.Point(478, 143)
        Me.lbl_subtotal_relatorios.Name = "lbl_subtotal_relatorios"
        Me.lbl_subtotal_relatorios.Size = New System.Drawing.Size(110, 30)
        Me.lbl_subtotal_relatorios.TabIndex = 10
        Me.lbl_subtotal_relatorios.Text = "-valor-"
        Me.lbl_subtotal_relatorios.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(24, 196)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(285, 18)
        Me.Label47.TabIndex = 9
        Me.Label47.Text = "Relação de Produtos Vendidos"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(45, 103)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(73, 24)
        Me.Label46.TabIndex = 8
        Me.Label46.Text = "Início"
        '
        'data_fim_relatorios
        '
        Me.data_fim_relatorios.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data_fim_relatorios.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data_fim_relatorios.Location = New System.Drawing.Point(140, 149)
        Me.data_fim_relatorios.Name = "data_fim_relatorios"
        Me.data_fim_relatorios.Size = New System.Drawing.Size(142, 23)
        Me.data_fim_relatorios.TabIndex = 7
        '
        'data_inicio_relatorios
        '
        Me.data_inicio_relatorios.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data_inicio_relatorios.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data_inicio_relatorios.Location = New System.Drawing.Point(140, 105)
        Me.data_inicio_relatorios.Name = "data_inicio_relatorios"
        Me.data_inicio_relatorios.Size = New System.Drawing.Size(142, 23)
        Me.data_inicio_relatorios.TabIndex = 6
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(45, 147)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 24)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "Fim"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(387, 99)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(341, 24)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Valor vendido em Produtos"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(42, 67)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(245, 24)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "Selecione as datas"
        '
        'dgv_produtos_vendidos_relatorios
        '
        Me.dgv_produtos_vendidos_relatorios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_produtos_vendidos_relatorios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_id_vnd_relat, Me.col_nome_relat, Me.col_preco_relat, Me.col_qnt_relat, Me.col_val_relat})
        Me.dgv_produtos_vendidos_relatorios.Location = New System.Drawing.Point(25, 220)
        Me.dgv_produtos_vendidos_relatorios.Name = "dgv_produtos_vendidos_relatorios"
        Me.dgv_produtos_vendidos_relatorios.Size = New System.Drawing.Size(723, 433)
        Me.dgv_produtos_vendidos_relatorios.TabIndex = 2
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 14)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(422, 30)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "RELATÓRIOS DE VENDAS"
        '
        'group_produtos
        '
        Me.group_produtos.Controls.Add(Me.Label22)
        Me.group_produtos.Controls.Add(Me.group_produtos_det)
        Me.group_produtos.Controls.Add(Me.group_produtos_cad)
        Me.group_produtos.Location = New System.Drawing.Point(5, 8)
        Me.group_produtos.Name = "group_produtos"
        Me.group_produtos.Size = New System.Drawing.Size(779, 659)
        Me.group_produtos.TabIndex = 28
        Me.group_produtos.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Xolonium", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(275, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(249, 37)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "PRODUTOS"
        '
        'group_produtos_det
        '
        Me.group_produtos_det.Controls.Add(Me.dgv_lista_produtos_det)
        Me.group_produtos_det.Controls.Add(Me.cmb_ordenar_produtos_det)
        Me.group_produtos_det.Controls.Add(Me.Label28)
        Me.group_produtos_det.Controls.Add(Me.btn_pesquisar_produtos_det)
        Me.group_produtos_det.Controls.Add(Me.Label27)
        Me.group_produtos_det.Controls.Add(Me.txt_pesquisar_produtos_det)
        Me.group_produtos_det.Controls.Add(Me.btn_adicionar_produtos_det)
        Me.group_produtos_det.Location = New System.Drawing.Point(1, 55)
        Me.group_produtos_det.Name = "group_produtos_det"
        Me.group_produtos_det.Size = New System.Drawing.Size(779, 600)
        Me.group_produtos_det.TabIndex = 1
        '
        'dgv_lista_produtos_det
        '
        Me.dgv_lista_produtos_det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lista_produtos_det.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_id_prod, Me.col_nome_prod, Me.col_tipo_prod, Me.col_marca_prod, Me.col_categoria_prod, Me.col_preco_prod, Me.col_estoque_prod})
        Me.dgv_lista_produtos_det.Location = New System.Drawing.Point(6, 165)
        Me.dgv_lista_produtos_det.Name = "dgv_lista_produtos_det"
        Me.dgv_lista_produtos_det.Size = New System.Drawing.Size(768, 427)
        Me.dgv_lista_produtos_det.TabIndex = 18
        '
        'col_id_prod
        '
        Me.col_id_prod.HeaderText = "ID"
        Me.col_id_prod.Name = "col_id_prod"
        Me.col_id_prod.ReadOnly = True
        Me.col_id_prod.Width = 30
        '
        'col_nome_prod
        '
        Me.col_nome_prod.HeaderText = "Nome"
        Me.col_nome_prod.Name = "col_nome_prod"
        Me.col_nome_prod.ReadOnly = True
        Me.col_nome_prod.Width = 280
        '
        'col_tipo_prod
        '
        Me.col_tipo_prod.HeaderText = "Tipo"
        Me.col_tipo_prod.Name = "col_tipo_prod"
        Me.col_tipo_prod.Width = 92
        '
        'col_marca_prod
        '
        Me.col_marca_prod.HeaderText = "Marca"
        Me.col_marca_prod.Name = "col_marca_prod"
        Me.col_marca_prod.Width = 91
        '
        'col_categoria_prod
        '
        Me.col_categoria_prod.HeaderText = "Categoria"
        Me.col_categoria_prod.Name = "col_categoria_prod"
        Me.col_categoria_prod.Width = 92
        '
        'col_preco_prod
        '
        Me.col_preco_prod.HeaderText = "Preço (R$)"
        Me.col_preco_prod.Name = "col_preco_prod"
        Me.col_preco_prod.Width = 90
        '
        'col_estoque_prod
        '
        Me.col_estoque_prod.HeaderText = "Estoque"
        Me.col_estoque_prod.Name = "col_estoque_prod"
        Me.col_estoque_prod.Width = 50
        '
        'cmb_ordenar_produtos_det
        '
        Me.cmb_ordenar_produtos_det.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ordenar_produtos_det.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_ordenar_produtos_det.FormattingEnabled = True
        Me.cmb_ordenar_produtos_det.Items.AddRange(New Object() {"Nome", "Tipo", "Marca", "Categoria", "Preço", "Estoque"})
        Me.cmb_ordenar_produtos_det.Location = New System.Drawing.Point(12, 124)
        Me.cmb_ordenar_produtos_det.Name = "cmb_ordenar_produtos_det"
        Me.cmb_ordenar_produtos_det.Size = New System.Drawing.Size(159, 26)
        Me.cmb_ordenar_produtos_det.TabIndex = 17
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(11, 98)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(141, 21)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "Ordenar por:"
        '
        'btn_pesquisar_produtos_det
        '
        Me.btn_pesquisar_produtos_det.BackgroundImage = CType(resources.GetObject("btn_pesquisar_produtos_det.BackgroundImage"), System.Drawing.Image)
        Me.btn_pesquisar_produtos_det.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_pesquisar_produtos_det.Location = New System.Drawing.Point(430, 49)
        Me.btn_pesquisar_produtos_det.Name = "btn_pesquisar_produtos_det"
        Me.btn_pesquisar_produtos_det.Size = New System.Drawing.Size(39, 39)
        Me.btn_pesquisar_produtos_det.TabIndex = 15
        Me.btn_pesquisar_produtos_det.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(166, 30)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Pesquisar"
        '
        'txt_pesquisar_produtos_det
        '
        Me.txt_pesquisar_produtos_det.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pesquisar_produtos_det.Location = New System.Drawing.Point(12, 49)
        Me.txt_pesquisar_produtos_det.Name = "txt_pesquisar_produtos_det"
        Me.txt_pesquisar_produtos_det.Size = New System.Drawing.Size(406, 39)
        Me.txt_pesquisar_produtos_det.TabIndex = 13
        '
        'btn_adicionar_produtos_det
        '
        Me.btn_adicionar_produtos_det.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_adicionar_produtos_det.Location = New System.Drawing.Point(574, 70)
        Me.btn_adicionar_produtos_det.Name = "btn_adicionar_produtos_det"
        Me.btn_adicionar_produtos_det.Size = New System.Drawing.Size(170, 51)
        Me.btn_adicionar_produtos_det.TabIndex = 12
        Me.btn_adicionar_produtos_det.Text = "(+) Adicionar " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "novo produto"
        Me.btn_adicionar_produtos_det.UseVisualStyleBackColor = True
        '
        'group_produtos_cad
        '
        Me.group_produtos_cad.Controls.Add(Me.txt_nomeproduto_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.txt_tipo_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.txt_marca_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.txt_categoria_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.txt_unidades_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.Label35)
        Me.group_produtos_cad.Controls.Add(Me.txt_preco_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.btn_registrar_produtos_cad)
        Me.group_produtos_cad.Controls.Add(Me.Label34)
        Me.group_produtos_cad.Controls.Add(Me.Label33)
        Me.group_produtos_cad.Controls.Add(Me.Label32)
        Me.group_produtos_cad.Controls.Add(Me.Label31)
        Me.group_produtos_cad.Controls.Add(Me.Label29)
        Me.group_produtos_cad.Controls.Add(Me.Label30)
        Me.group_produtos_cad.Controls.Add(Me.btn_voltar_produtos_cad)
        Me.group_produtos_cad.Location = New System.Drawing.Point(1, 55)
        Me.group_produtos_cad.Name = "group_produtos_cad"
        Me.group_produtos_cad.Size = New System.Drawing.Size(779, 600)
        Me.group_produtos_cad.TabIndex = 19
        Me.group_produtos_cad.Visible = False
        '
        'txt_nomeproduto_produtos_cad
        '
        Me.txt_nomeproduto_produtos_cad.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nomeproduto_produtos_cad.Location = New System.Drawing.Point(40, 55)
        Me.txt_nomeproduto_produtos_cad.Name = "txt_nomeproduto_produtos_cad"
        Me.txt_nomeproduto_produtos_cad.Size = New System.Drawing.Size(543, 30)
        Me.txt_nomeproduto_produtos_cad.TabIndex = 27
        '
        'txt_tipo_produtos_cad
        '
        Me.txt_tipo_produtos_cad.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_tipo_produtos_cad.Location = New System.Drawing.Point(40, 155)
        Me.txt_tipo_produtos_cad.Name = "txt_tipo_produtos_cad"
        Me.txt_tipo_produtos_cad.Size = New System.Drawing.Size(210, 30)
        Me.txt_tipo_produtos_cad.TabIndex = 26
        '
        'txt_marca_produtos_cad
        '
        Me.txt_marca_produtos_cad.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_marca_produtos_cad.Location = New System.Drawing.Point(40, 255)
        Me.txt_marca_produtos_cad.Name = "txt_marca_produtos_cad"
        Me.txt_marca_produtos_cad.Size = New System.Drawing.Size(210, 30)
        Me.txt_marca_produtos_cad.TabIndex = 25
        '
        'txt_categoria_produtos_cad
        '
        Me.txt_categoria_produtos_cad.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_categoria_produtos_cad.Location = New System.Drawing.Point(40, 355)
        Me.txt_categoria_produtos_cad.Name = "txt_categoria_produtos_cad"
        Me.txt_categoria_produtos_cad.Size = New System.Drawing.Size(210, 30)
        Me.txt_categoria_produtos_cad.TabIndex = 24
        '
        'txt_unidades_produtos_cad
        '
        Me.txt_unidades_produtos_cad.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_unidades_produtos_cad.Location = New System.Drawing.Point(40, 455)
        Me.txt_unidades_produtos_cad.Name = "txt_unidades_produtos_cad"
        Me.txt_unidades_produtos_cad.Size = New System.Drawing.Size(210, 30)
        Me.txt_unidades_produtos_cad.TabIndex = 23
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(40, 557)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 26)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "R$"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_preco_produtos_cad
        '
        Me.txt_preco_produtos_cad.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_preco_produtos_cad.Location = New System.Drawing.Point(90, 555)
        Me.txt_preco_produtos_cad.Name = "txt_preco_produtos_cad"
        Me.txt_preco_produtos_cad.Size = New System.Drawing.Size(210, 30)
        Me.txt_preco_produtos_cad.TabIndex = 21
        '
        'btn_registrar_produtos_cad
        '
        Me.btn_registrar_produtos_cad.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_registrar_produtos_cad.Location = New System.Drawing.Point(627, 522)
        Me.btn_registrar_produtos_cad.Name = "btn_registrar_produtos_cad"
        Me.btn_registrar_produtos_cad.Size = New System.Drawing.Size(140, 40)
        Me.btn_registrar_produtos_cad.TabIndex = 20
        Me.btn_registrar_produtos_cad.Text = "Registrar"
        Me.btn_registrar_produtos_cad.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(35, 115)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 30)
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "Tipo"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(35, 215)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(106, 30)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Marca"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(35, 315)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(159, 30)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "Categoria"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(35, 515)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 30)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "Preço"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(35, 415)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(346, 30)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "Unidades em Estoque"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(35, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(279, 30)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Nome do Produto"
        '
        'btn_voltar_produtos_cad
        '
        Me.btn_voltar_produtos_cad.BackgroundImage = CType(resources.GetObject("btn_voltar_produtos_cad.BackgroundImage"), System.Drawing.Image)
        Me.btn_voltar_produtos_cad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_voltar_produtos_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_voltar_produtos_cad.Location = New System.Drawing.Point(733, 8)
        Me.btn_voltar_produtos_cad.Name = "btn_voltar_produtos_cad"
        Me.btn_voltar_produtos_cad.Size = New System.Drawing.Size(36, 36)
        Me.btn_voltar_produtos_cad.TabIndex = 12
        Me.btn_voltar_produtos_cad.UseVisualStyleBackColor = True
        '
        'group_clientes
        '
        Me.group_clientes.BackColor = System.Drawing.Color.Transparent
        Me.group_clientes.Controls.Add(Me.group_clientes_det)
        Me.group_clientes.Controls.Add(Me.btn_detalhes_clientes)
        Me.group_clientes.Controls.Add(Me.btn_cadastrar_clientes)
        Me.group_clientes.Controls.Add(Me.Label44)
        Me.group_clientes.Controls.Add(Me.btn_voltar_clientes)
        Me.group_clientes.Controls.Add(Me.group_clientes_cad)
        Me.group_clientes.Location = New System.Drawing.Point(5, 8)
        Me.group_clientes.Name = "group_clientes"
        Me.group_clientes.Size = New System.Drawing.Size(779, 659)
        Me.group_clientes.TabIndex = 27
        Me.group_clientes.Visible = False
        '
        'group_clientes_det
        '
        Me.group_clientes_det.Controls.Add(Me.group_infos_clientes_det)
        Me.group_clientes_det.Controls.Add(Me.Label42)
        Me.group_clientes_det.Controls.Add(Me.dgv_clientes_det)
        Me.group_clientes_det.Controls.Add(Me.cmb_ordenar_clientes_det)
        Me.group_clientes_det.Controls.Add(Me.Label43)
        Me.group_clientes_det.Location = New System.Drawing.Point(95, 50)
        Me.group_clientes_det.Name = "group_clientes_det"
        Me.group_clientes_det.Size = New System.Drawing.Size(654, 581)
        Me.group_clientes_det.TabIndex = 5
        Me.group_clientes_det.Visible = False
        '
        'group_infos_clientes_det
        '
        Me.group_infos_clientes_det.Controls.Add(Me.dgv_infos_clientes_det)
        Me.group_infos_clientes_det.Controls.Add(Me.lbl_nome_clientes_det)
        Me.group_infos_clientes_det.Controls.Add(Me.lbl_id_clientes_det)
        Me.group_infos_clientes_det.Controls.Add(Me.Label37)
        Me.group_infos_clientes_det.Controls.Add(Me.lbl_id_compra_clientes_det)
        Me.group_infos_clientes_det.Controls.Add(Me.Label39)
        Me.group_infos_clientes_det.Controls.Add(Me.Label41)
        Me.group_infos_clientes_det.Location = New System.Drawing.Point(25, 254)
        Me.group_infos_clientes_det.Name = "group_infos_clientes_det"
        Me.group_infos_clientes_det.Size = New System.Drawing.Size(613, 323)
        Me.group_infos_clientes_det.TabIndex = 12
        Me.group_infos_clientes_det.Visible = False
        '
        'dgv_infos_clientes_det
        '
        Me.dgv_infos_clientes_det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_infos_clientes_det.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgv_infos_clientes_det.Location = New System.Drawing.Point(27, 196)
        Me.dgv_infos_clientes_det.Name = "dgv_infos_clientes_det"
        Me.dgv_infos_clientes_det.Size = New System.Drawing.Size(573, 117)
        Me.dgv_infos_clientes_det.TabIndex = 13
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Produto"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 450
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Quantidade"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'lbl_nome_clientes_det
        '
        Me.lbl_nome_clientes_det.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_clientes_det.Location = New System.Drawing.Point(20, 104)
        Me.lbl_nome_clientes_det.Name = "lbl_nome_clientes_det"
        Me.lbl_nome_clientes_det.Size = New System.Drawing.Size(568, 29)
        Me.lbl_nome_clientes_det.TabIndex = 8
        Me.lbl_nome_clientes_det.Text = "-nome-"
        Me.lbl_nome_clientes_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_id_clientes_det
        '
        Me.lbl_id_clientes_det.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_id_clientes_det.Location = New System.Drawing.Point(20, 28)
        Me.lbl_id_clientes_det.Name = "lbl_id_clientes_det"
        Me.lbl_id_clientes_det.Size = New System.Drawing.Size(108, 29)
        Me.lbl_id_clientes_det.TabIndex = 11
        Me.lbl_id_clientes_det.Text = "-número-"
        Me.lbl_id_clientes_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 21)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "ID"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_id_compra_clientes_det
        '
        Me.lbl_id_compra_clientes_det.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_id_compra_clientes_det.Location = New System.Drawing.Point(335, 166)
        Me.lbl_id_compra_clientes_det.Name = "lbl_id_compra_clientes_det"
        Me.lbl_id_compra_clientes_det.Size = New System.Drawing.Size(129, 29)
        Me.lbl_id_compra_clientes_det.TabIndex = 9
        Me.lbl_id_compra_clientes_det.Text = "-idcompra-"
        Me.lbl_id_compra_clientes_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 158)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(344, 42)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Última Compra Realizada"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 69)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(344, 42)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "Nome Completo"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(31, 69)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 18)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Ordenar por:"
        '
        'dgv_clientes_det
        '
        Me.dgv_clientes_det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_clientes_det.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_id_cliente, Me.col_nome_cliente, Me.col_compras_cliente})
        Me.dgv_clientes_det.Location = New System.Drawing.Point(29, 122)
        Me.dgv_clientes_det.Name = "dgv_clientes_det"
        Me.dgv_clientes_det.Size = New System.Drawing.Size(610, 117)
        Me.dgv_clientes_det.TabIndex = 2
        '
        'col_id_cliente
        '
        Me.col_id_cliente.HeaderText = "ID"
        Me.col_id_cliente.Name = "col_id_cliente"
        Me.col_id_cliente.ReadOnly = True
        Me.col_id_cliente.Width = 40
        '
        'col_nome_cliente
        '
        Me.col_nome_cliente.HeaderText = "Nome"
        Me.col_nome_cliente.Name = "col_nome_cliente"
        Me.col_nome_cliente.ReadOnly = True
        Me.col_nome_cliente.Width = 340
        '
        'col_compras_cliente
        '
        Me.col_compras_cliente.HeaderText = "Compras"
        Me.col_compras_cliente.Name = "col_compras_cliente"
        Me.col_compras_cliente.ReadOnly = True
        Me.col_compras_cliente.Width = 165
        '
        'cmb_ordenar_clientes_det
        '
        Me.cmb_ordenar_clientes_det.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ordenar_clientes_det.Font = New System.Drawing.Font("Xolonium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_ordenar_clientes_det.FormattingEnabled = True
        Me.cmb_ordenar_clientes_det.Items.AddRange(New Object() {"Nome", "Compras"})
        Me.cmb_ordenar_clientes_det.Location = New System.Drawing.Point(28, 89)
        Me.cmb_ordenar_clientes_det.Name = "cmb_ordenar_clientes_det"
        Me.cmb_ordenar_clientes_det.Size = New System.Drawing.Size(151, 29)
        Me.cmb_ordenar_clientes_det.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(251, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(159, 42)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Detalhes"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_detalhes_clientes
        '
        Me.btn_detalhes_clientes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_detalhes_clientes.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_detalhes_clientes.Location = New System.Drawing.Point(27, 404)
        Me.btn_detalhes_clientes.Name = "btn_detalhes_clientes"
        Me.btn_detalhes_clientes.Size = New System.Drawing.Size(155, 55)
        Me.btn_detalhes_clientes.TabIndex = 19
        Me.btn_detalhes_clientes.Text = "Detalhes"
        Me.btn_detalhes_clientes.UseVisualStyleBackColor = False
        '
        'btn_cadastrar_clientes
        '
        Me.btn_cadastrar_clientes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_cadastrar_clientes.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cadastrar_clientes.Location = New System.Drawing.Point(27, 271)
        Me.btn_cadastrar_clientes.Name = "btn_cadastrar_clientes"
        Me.btn_cadastrar_clientes.Size = New System.Drawing.Size(155, 55)
        Me.btn_cadastrar_clientes.TabIndex = 18
        Me.btn_cadastrar_clientes.Text = "Cadastrar"
        Me.btn_cadastrar_clientes.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(341, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(159, 42)
        Me.Label44.TabIndex = 17
        Me.Label44.Text = "CLIENTES"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_voltar_clientes
        '
        Me.btn_voltar_clientes.BackgroundImage = CType(resources.GetObject("btn_voltar_clientes.BackgroundImage"), System.Drawing.Image)
        Me.btn_voltar_clientes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_voltar_clientes.Location = New System.Drawing.Point(41, 54)
        Me.btn_voltar_clientes.Name = "btn_voltar_clientes"
        Me.btn_voltar_clientes.Size = New System.Drawing.Size(34, 34)
        Me.btn_voltar_clientes.TabIndex = 3
        Me.btn_voltar_clientes.UseVisualStyleBackColor = True
        Me.btn_voltar_clientes.Visible = False
        '
        'group_clientes_cad
        '
        Me.group_clientes_cad.Controls.Add(Me.datanasc_clientes_cad)
        Me.group_clientes_cad.Controls.Add(Me.txt_cpf_clientes_cad)
        Me.group_clientes_cad.Controls.Add(Me.txt_nome_clientes_cad)
        Me.group_clientes_cad.Controls.Add(Me.Label15)
        Me.group_clientes_cad.Controls.Add(Me.btn_cancelar_clientes_cad)
        Me.group_clientes_cad.Controls.Add(Me.btn_confirmar_clientes_cad)
        Me.group_clientes_cad.Controls.Add(Me.Label23)
        Me.group_clientes_cad.Controls.Add(Me.Label24)
        Me.group_clientes_cad.Controls.Add(Me.Label26)
        Me.group_clientes_cad.Location = New System.Drawing.Point(95, 50)
        Me.group_clientes_cad.Name = "group_clientes_cad"
        Me.group_clientes_cad.Size = New System.Drawing.Size(654, 581)
        Me.group_clientes_cad.TabIndex = 4
        Me.group_clientes_cad.Visible = False
        '
        'datanasc_clientes_cad
        '
        Me.datanasc_clientes_cad.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datanasc_clientes_cad.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datanasc_clientes_cad.Location = New System.Drawing.Point(56, 322)
        Me.datanasc_clientes_cad.Name = "datanasc_clientes_cad"
        Me.datanasc_clientes_cad.Size = New System.Drawing.Size(155, 27)
        Me.datanasc_clientes_cad.TabIndex = 17
        '
        'txt_cpf_clientes_cad
        '
        Me.txt_cpf_clientes_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cpf_clientes_cad.Location = New System.Drawing.Point(56, 119)
        Me.txt_cpf_clientes_cad.Mask = "999,999,999-99"
        Me.txt_cpf_clientes_cad.Name = "txt_cpf_clientes_cad"
        Me.txt_cpf_clientes_cad.Size = New System.Drawing.Size(243, 28)
        Me.txt_cpf_clientes_cad.TabIndex = 10
        Me.txt_cpf_clientes_cad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_nome_clientes_cad
        '
        Me.txt_nome_clientes_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nome_clientes_cad.Location = New System.Drawing.Point(56, 225)
        Me.txt_nome_clientes_cad.Name = "txt_nome_clientes_cad"
        Me.txt_nome_clientes_cad.Size = New System.Drawing.Size(486, 28)
        Me.txt_nome_clientes_cad.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(41, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 21)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Nome"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_cancelar_clientes_cad
        '
        Me.btn_cancelar_clientes_cad.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar_clientes_cad.Location = New System.Drawing.Point(527, 456)
        Me.btn_cancelar_clientes_cad.Name = "btn_cancelar_clientes_cad"
        Me.btn_cancelar_clientes_cad.Size = New System.Drawing.Size(111, 42)
        Me.btn_cancelar_clientes_cad.TabIndex = 16
        Me.btn_cancelar_clientes_cad.Text = "Cancelar"
        Me.btn_cancelar_clientes_cad.UseVisualStyleBackColor = True
        '
        'btn_confirmar_clientes_cad
        '
        Me.btn_confirmar_clientes_cad.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirmar_clientes_cad.Location = New System.Drawing.Point(45, 456)
        Me.btn_confirmar_clientes_cad.Name = "btn_confirmar_clientes_cad"
        Me.btn_confirmar_clientes_cad.Size = New System.Drawing.Size(111, 42)
        Me.btn_confirmar_clientes_cad.TabIndex = 15
        Me.btn_confirmar_clientes_cad.Text = "Confirmar"
        Me.btn_confirmar_clientes_cad.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(46, 293)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(224, 21)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Data de Nascimento"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(45, 95)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 21)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "CPF"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(251, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(159, 42)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Cadastrar"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'group_funcionario
        '
        Me.group_funcionario.BackColor = System.Drawing.Color.Transparent
        Me.group_funcionario.Controls.Add(Me.Label21)
        Me.group_funcionario.Controls.Add(Me.btn_detalhes_funcionario)
        Me.group_funcionario.Controls.Add(Me.btn_voltar_funcionarios)
        Me.group_funcionario.Controls.Add(Me.btn_excluir_funcionario)
        Me.group_funcionario.Controls.Add(Me.btn_cadastrar_funcionario)
        Me.group_funcionario.Controls.Add(Me.group_funcionario_cad)
        Me.group_funcionario.Controls.Add(Me.group_funcionario_exc)
        Me.group_funcionario.Controls.Add(Me.group_funcionario_det)
        Me.group_funcionario.Location = New System.Drawing.Point(5, 8)
        Me.group_funcionario.Name = "group_funcionario"
        Me.group_funcionario.Size = New System.Drawing.Size(779, 659)
        Me.group_funcionario.TabIndex = 26
        Me.group_funcionario.Visible = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(296, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(249, 42)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "FUNCIONÁRIOS"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_detalhes_funcionario
        '
        Me.btn_detalhes_funcionario.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_detalhes_funcionario.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_detalhes_funcionario.Location = New System.Drawing.Point(29, 359)
        Me.btn_detalhes_funcionario.Name = "btn_detalhes_funcionario"
        Me.btn_detalhes_funcionario.Size = New System.Drawing.Size(155, 55)
        Me.btn_detalhes_funcionario.TabIndex = 1
        Me.btn_detalhes_funcionario.Text = "Detalhes"
        Me.btn_detalhes_funcionario.UseVisualStyleBackColor = False
        '
        'btn_voltar_funcionarios
        '
        Me.btn_voltar_funcionarios.BackgroundImage = CType(resources.GetObject("btn_voltar_funcionarios.BackgroundImage"), System.Drawing.Image)
        Me.btn_voltar_funcionarios.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_voltar_funcionarios.Location = New System.Drawing.Point(41, 54)
        Me.btn_voltar_funcionarios.Name = "btn_voltar_funcionarios"
        Me.btn_voltar_funcionarios.Size = New System.Drawing.Size(34, 34)
        Me.btn_voltar_funcionarios.TabIndex = 3
        Me.btn_voltar_funcionarios.UseVisualStyleBackColor = True
        Me.btn_voltar_funcionarios.Visible = False
        '
        'btn_excluir_funcionario
        '
        Me.btn_excluir_funcionario.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_excluir_funcionario.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_excluir_funcionario.Location = New System.Drawing.Point(30, 493)
        Me.btn_excluir_funcionario.Name = "btn_excluir_funcionario"
        Me.btn_excluir_funcionario.Size = New System.Drawing.Size(155, 55)
        Me.btn_excluir_funcionario.TabIndex = 2
        Me.btn_excluir_funcionario.Text = "Excluir"
        Me.btn_excluir_funcionario.UseVisualStyleBackColor = False
        '
        'btn_cadastrar_funcionario
        '
        Me.btn_cadastrar_funcionario.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_cadastrar_funcionario.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cadastrar_funcionario.Location = New System.Drawing.Point(29, 226)
        Me.btn_cadastrar_funcionario.Name = "btn_cadastrar_funcionario"
        Me.btn_cadastrar_funcionario.Size = New System.Drawing.Size(155, 55)
        Me.btn_cadastrar_funcionario.TabIndex = 0
        Me.btn_cadastrar_funcionario.Text = "Cadastrar"
        Me.btn_cadastrar_funcionario.UseVisualStyleBackColor = False
        '
        'group_funcionario_cad
        '
        Me.group_funcionario_cad.Controls.Add(Me.txt_cpf_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.txt_nome_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.Label20)
        Me.group_funcionario_cad.Controls.Add(Me.btn_cancelar_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.btn_confirmar_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.cmb_cargo_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.txt_senha_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.txt_login_funcionario_cad)
        Me.group_funcionario_cad.Controls.Add(Me.Label11)
        Me.group_funcionario_cad.Controls.Add(Me.Label10)
        Me.group_funcionario_cad.Controls.Add(Me.Label9)
        Me.group_funcionario_cad.Controls.Add(Me.Label7)
        Me.group_funcionario_cad.Controls.Add(Me.Label1)
        Me.group_funcionario_cad.Location = New System.Drawing.Point(95, 50)
        Me.group_funcionario_cad.Name = "group_funcionario_cad"
        Me.group_funcionario_cad.Size = New System.Drawing.Size(654, 581)
        Me.group_funcionario_cad.TabIndex = 4
        Me.group_funcionario_cad.Visible = False
        '
        'txt_cpf_funcionario_cad
        '
        Me.txt_cpf_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cpf_funcionario_cad.Location = New System.Drawing.Point(56, 119)
        Me.txt_cpf_funcionario_cad.Mask = "999,999,999-99"
        Me.txt_cpf_funcionario_cad.Name = "txt_cpf_funcionario_cad"
        Me.txt_cpf_funcionario_cad.Size = New System.Drawing.Size(243, 28)
        Me.txt_cpf_funcionario_cad.TabIndex = 10
        Me.txt_cpf_funcionario_cad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_nome_funcionario_cad
        '
        Me.txt_nome_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nome_funcionario_cad.Location = New System.Drawing.Point(56, 213)
        Me.txt_nome_funcionario_cad.Name = "txt_nome_funcionario_cad"
        Me.txt_nome_funcionario_cad.Size = New System.Drawing.Size(486, 28)
        Me.txt_nome_funcionario_cad.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(41, 188)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 21)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Nome"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_cancelar_funcionario_cad
        '
        Me.btn_cancelar_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar_funcionario_cad.Location = New System.Drawing.Point(528, 536)
        Me.btn_cancelar_funcionario_cad.Name = "btn_cancelar_funcionario_cad"
        Me.btn_cancelar_funcionario_cad.Size = New System.Drawing.Size(111, 42)
        Me.btn_cancelar_funcionario_cad.TabIndex = 16
        Me.btn_cancelar_funcionario_cad.Text = "Cancelar"
        Me.btn_cancelar_funcionario_cad.UseVisualStyleBackColor = True
        '
        'btn_confirmar_funcionario_cad
        '
        Me.btn_confirmar_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirmar_funcionario_cad.Location = New System.Drawing.Point(528, 456)
        Me.btn_confirmar_funcionario_cad.Name = "btn_confirmar_funcionario_cad"
        Me.btn_confirmar_funcionario_cad.Size = New System.Drawing.Size(111, 42)
        Me.btn_confirmar_funcionario_cad.TabIndex = 15
        Me.btn_confirmar_funcionario_cad.Text = "Confirmar"
        Me.btn_confirmar_funcionario_cad.UseVisualStyleBackColor = True
        '
        'cmb_cargo_funcionario_cad
        '
        Me.cmb_cargo_funcionario_cad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_cargo_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_cargo_funcionario_cad.FormattingEnabled = True
        Me.cmb_cargo_funcionario_cad.ItemHeight = 19
        Me.cmb_cargo_funcionario_cad.Location = New System.Drawing.Point(56, 517)
        Me.cmb_cargo_funcionario_cad.Name = "cmb_cargo_funcionario_cad"
        Me.cmb_cargo_funcionario_cad.Size = New System.Drawing.Size(243, 27)
        Me.cmb_cargo_funcionario_cad.TabIndex = 14
        '
        'txt_senha_funcionario_cad
        '
        Me.txt_senha_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_senha_funcionario_cad.Location = New System.Drawing.Point(56, 407)
        Me.txt_senha_funcionario_cad.Name = "txt_senha_funcionario_cad"
        Me.txt_senha_funcionario_cad.Size = New System.Drawing.Size(243, 28)
        Me.txt_senha_funcionario_cad.TabIndex = 13
        '
        'txt_login_funcionario_cad
        '
        Me.txt_login_funcionario_cad.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_login_funcionario_cad.Location = New System.Drawing.Point(56, 297)
        Me.txt_login_funcionario_cad.Name = "txt_login_funcionario_cad"
        Me.txt_login_funcionario_cad.Size = New System.Drawing.Size(243, 28)
        Me.txt_login_funcionario_cad.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(46, 492)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 21)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Cargo"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(46, 382)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 21)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Senha"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(46, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 21)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Login"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(45, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 21)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "CPF"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(251, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cadastrar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'group_funcionario_exc
        '
        Me.group_funcionario_exc.Controls.Add(Me.group_infos_funcionario_exc)
        Me.group_funcionario_exc.Controls.Add(Me.cmb_procurar_funcionario_exc)
        Me.group_funcionario_exc.Controls.Add(Me.Label25)
        Me.group_funcionario_exc.Controls.Add(Me.btn_confirmar_funcionario_exc)
        Me.group_funcionario_exc.Controls.Add(Me.txtm_procurar_funcionario_exc)
        Me.group_funcionario_exc.Controls.Add(Me.Label3)
        Me.group_funcionario_exc.Location = New System.Drawing.Point(95, 50)
        Me.group_funcionario_exc.Name = "group_funcionario_exc"
        Me.group_funcionario_exc.Size = New System.Drawing.Size(654, 581)
        Me.group_funcionario_exc.TabIndex = 5
        Me.group_funcionario_exc.Visible = False
        '
        'group_infos_funcionario_exc
        '
        Me.group_infos_funcionario_exc.Controls.Add(Me.lbl_nome_funcionario_exc)
        Me.group_infos_funcionario_exc.Controls.Add(Me.Label16)
        Me.group_infos_funcionario_exc.Controls.Add(Me.lbl_cargo_funcionario_exc)
        Me.group_infos_funcionario_exc.Controls.Add(Me.lbl_status_funcionario_exc)
        Me.group_infos_funcionario_exc.Controls.Add(Me.Label18)
        Me.group_infos_funcionario_exc.Controls.Add(Me.Label17)
        Me.group_infos_funcionario_exc.Location = New System.Drawing.Point(44, 239)
        Me.group_infos_funcionario_exc.Name = "group_infos_funcionario_exc"
        Me.group_infos_funcionario_exc.Size = New System.Drawing.Size(329, 337)
        Me.group_infos_funcionario_exc.TabIndex = 15
        Me.group_infos_funcionario_exc.Visible = False
        '
        'lbl_nome_funcionario_exc
        '
        Me.lbl_nome_funcionario_exc.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_funcionario_exc.Location = New System.Drawing.Point(8, 59)
        Me.lbl_nome_funcionario_exc.Name = "lbl_nome_funcionario_exc"
        Me.lbl_nome_funcionario_exc.Size = New System.Drawing.Size(159, 42)
        Me.lbl_nome_funcionario_exc.TabIndex = 8
        Me.lbl_nome_funcionario_exc.Text = "-cargo-"
        Me.lbl_nome_funcionario_exc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(159, 42)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Nome"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_cargo_funcionario_exc
        '
        Me.lbl_cargo_funcionario_exc.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cargo_funcionario_exc.Location = New System.Drawing.Point(6, 239)
        Me.lbl_cargo_funcionario_exc.Name = "lbl_cargo_funcionario_exc"
        Me.lbl_cargo_funcionario_exc.Size = New System.Drawing.Size(159, 42)
        Me.lbl_cargo_funcionario_exc.TabIndex = 6
        Me.lbl_cargo_funcionario_exc.Text = "-cargo-"
        Me.lbl_cargo_funcionario_exc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_status_funcionario_exc
        '
        Me.lbl_status_funcionario_exc.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_status_funcionario_exc.Location = New System.Drawing.Point(160, 238)
        Me.lbl_status_funcionario_exc.Name = "lbl_status_funcionario_exc"
        Me.lbl_status_funcionario_exc.Size = New System.Drawing.Size(159, 42)
        Me.lbl_status_funcionario_exc.TabIndex = 5
        Me.lbl_status_funcionario_exc.Text = "-status-"
        Me.lbl_status_funcionario_exc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(160, 190)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 42)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Status"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 191)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(159, 42)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Cargo"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_procurar_funcionario_exc
        '
        Me.cmb_procurar_funcionario_exc.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.cmb_procurar_funcionario_exc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_procurar_funcionario_exc.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_procurar_funcionario_exc.FormattingEnabled = True
        Me.cmb_procurar_funcionario_exc.Items.AddRange(New Object() {"CPF", "NOME"})
        Me.cmb_procurar_funcionario_exc.Location = New System.Drawing.Point(38, 139)
        Me.cmb_procurar_funcionario_exc.Name = "cmb_procurar_funcionario_exc"
        Me.cmb_procurar_funcionario_exc.Size = New System.Drawing.Size(121, 31)
        Me.cmb_procurar_funcionario_exc.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Xolonium", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(25, 67)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(314, 42)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "Selecione CPF ou Nome:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_confirmar_funcionario_exc
        '
        Me.btn_confirmar_funcionario_exc.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirmar_funcionario_exc.Location = New System.Drawing.Point(504, 358)
        Me.btn_confirmar_funcionario_exc.Name = "btn_confirmar_funcionario_exc"
        Me.btn_confirmar_funcionario_exc.Size = New System.Drawing.Size(109, 40)
        Me.btn_confirmar_funcionario_exc.TabIndex = 16
        Me.btn_confirmar_funcionario_exc.Text = "Confirmar"
        Me.btn_confirmar_funcionario_exc.UseVisualStyleBackColor = True
        '
        'txtm_procurar_funcionario_exc
        '
        Me.txtm_procurar_funcionario_exc.Enabled = False
        Me.txtm_procurar_funcionario_exc.Font = New System.Drawing.Font("Xolonium", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtm_procurar_funcionario_exc.Location = New System.Drawing.Point(38, 177)
        Me.txtm_procurar_funcionario_exc.Name = "txtm_procurar_funcionario_exc"
        Me.txtm_procurar_funcionario_exc.Size = New System.Drawing.Size(334, 28)
        Me.txtm_procurar_funcionario_exc.TabIndex = 15
        Me.txtm_procurar_funcionario_exc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(251, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 42)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Excluir"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'group_funcionario_det
        '
        Me.group_funcionario_det.Controls.Add(Me.group_infos_funcionario_det)
        Me.group_funcionario_det.Controls.Add(Me.Label12)
        Me.group_funcionario_det.Controls.Add(Me.dgv_funcionario_det)
        Me.group_funcionario_det.Controls.Add(Me.cmb_ordenar_funcionario_det)
        Me.group_funcionario_det.Controls.Add(Me.Label2)
        Me.group_funcionario_det.Location = New System.Drawing.Point(95, 50)
        Me.group_funcionario_det.Name = "group_funcionario_det"
        Me.group_funcionario_det.Size = New System.Drawing.Size(654, 581)
        Me.group_funcionario_det.TabIndex = 5
        Me.group_funcionario_det.Visible = False
        '
        'group_infos_funcionario_det
        '
        Me.group_infos_funcionario_det.Controls.Add(Me.lbl_nome_funcionario_det)
        Me.group_infos_funcionario_det.Controls.Add(Me.lbl_id_funcionario_det)
        Me.group_infos_funcionario_det.Controls.Add(Me.Label19)
        Me.group_infos_funcionario_det.Controls.Add(Me.lbl_vendas_funcionario_det)
        Me.group_infos_funcionario_det.Controls.Add(Me.btn_status_funcionario_det)
        Me.group_infos_funcionario_det.Controls.Add(Me.lbl_titulo_vendas_funcionario_det)
        Me.group_infos_funcionario_det.Controls.Add(Me.Label14)
        Me.group_infos_funcionario_det.Controls.Add(Me.Label13)
        Me.group_infos_funcionario_det.Location = New System.Drawing.Point(25, 254)
        Me.group_infos_funcionario_det.Name = "group_infos_funcionario_det"
        Me.group_infos_funcionario_det.Size = New System.Drawing.Size(613, 323)
        Me.group_infos_funcionario_det.TabIndex = 12
        Me.group_infos_funcionario_det.Visible = False
        '
        'lbl_nome_funcionario_det
        '
        Me.lbl_nome_funcionario_det.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_funcionario_det.Location = New System.Drawing.Point(20, 104)
        Me.lbl_nome_funcionario_det.Name = "lbl_nome_funcionario_det"
        Me.lbl_nome_funcionario_det.Size = New System.Drawing.Size(568, 29)
        Me.lbl_nome_funcionario_det.TabIndex = 8
        Me.lbl_nome_funcionario_det.Text = "-nome-"
        Me.lbl_nome_funcionario_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_id_funcionario_det
        '
        Me.lbl_id_funcionario_det.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_id_funcionario_det.Location = New System.Drawing.Point(20, 28)
        Me.lbl_id_funcionario_det.Name = "lbl_id_funcionario_det"
        Me.lbl_id_funcionario_det.Size = New System.Drawing.Size(108, 29)
        Me.lbl_id_funcionario_det.TabIndex = 11
        Me.lbl_id_funcionario_det.Text = "-número-"
        Me.lbl_id_funcionario_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Xolonium", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 21)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "ID"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_vendas_funcionario_det
        '
        Me.lbl_vendas_funcionario_det.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vendas_funcionario_det.Location = New System.Drawing.Point(20, 264)
        Me.lbl_vendas_funcionario_det.Name = "lbl_vendas_funcionario_det"
        Me.lbl_vendas_funcionario_det.Size = New System.Drawing.Size(129, 29)
        Me.lbl_vendas_funcionario_det.TabIndex = 9
        Me.lbl_vendas_funcionario_det.Text = "-número-"
        Me.lbl_vendas_funcionario_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_vendas_funcionario_det.Visible = False
        '
        'btn_status_funcionario_det
        '
        Me.btn_status_funcionario_det.BackColor = System.Drawing.Color.Silver
        Me.btn_status_funcionario_det.Font = New System.Drawing.Font("Xolonium", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_status_funcionario_det.Location = New System.Drawing.Point(20, 177)
        Me.btn_status_funcionario_det.Name = "btn_status_funcionario_det"
        Me.btn_status_funcionario_det.Size = New System.Drawing.Size(126, 40)
        Me.btn_status_funcionario_det.TabIndex = 7
        Me.btn_status_funcionario_det.Text = "Button4"
        Me.btn_status_funcionario_det.UseVisualStyleBackColor = False
        '
        'lbl_titulo_vendas_funcionario_det
        '
        Me.lbl_titulo_vendas_funcionario_det.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo_vendas_funcionario_det.Location = New System.Drawing.Point(5, 227)
        Me.lbl_titulo_vendas_funcionario_det.Name = "lbl_titulo_vendas_funcionario_det"
        Me.lbl_titulo_vendas_funcionario_det.Size = New System.Drawing.Size(344, 42)
        Me.lbl_titulo_vendas_funcionario_det.TabIndex = 6
        Me.lbl_titulo_vendas_funcionario_det.Text = "Vendas Realizadas"
        Me.lbl_titulo_vendas_funcionario_det.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_titulo_vendas_funcionario_det.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 42)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Status"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(344, 42)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Nome Completo"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Xolonium", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 18)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Ordenar por:"
        '
        'dgv_funcionario_det
        '
        Me.dgv_funcionario_det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_funcionario_det.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_id, Me.col_nome, Me.col_cargo, Me.col_status})
        Me.dgv_funcionario_det.Location = New System.Drawing.Point(29, 122)
        Me.dgv_funcionario_det.Name = "dgv_funcionario_det"
        Me.dgv_funcionario_det.Size = New System.Drawing.Size(610, 117)
        Me.dgv_funcionario_det.TabIndex = 2
        '
        'col_id
        '
        Me.col_id.HeaderText = "ID"
        Me.col_id.Name = "col_id"
        Me.col_id.ReadOnly = True
        Me.col_id.Width = 40
        '
        'col_nome
        '
        Me.col_nome.HeaderText = "Nome"
        Me.col_nome.Name = "col_nome"
        Me.col_nome.ReadOnly = True
        Me.col_nome.Width = 280
        '
        'col_cargo
        '
        Me.col_cargo.HeaderText = "Cargo"
        Me.col_cargo.Name = "col_cargo"
        Me.col_cargo.ReadOnly = True
        Me.col_cargo.Width = 157
        '
        'col_status
        '
        Me.col_status.HeaderText = "Status"
        Me.col_status.Name = "col_status"
        Me.col_status.ReadOnly = True
        Me.col_status.Width = 90
        '
        'cmb_ordenar_funcionario_det
        '
        Me.cmb_ordenar_funcionario_det.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ordenar_funcionario_det.Font = New System.Drawing.Font("Xolonium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_ordenar_funcionario_det.FormattingEnabled = True
        Me.cmb_ordenar_funcionario_det.Items.AddRange(New Object() {"Nome", "Cargo", "Status"})
        Me.cmb_ordenar_funcionario_det.Location = New System.Drawing.Point(28, 89)
        Me.cmb_ordenar_funcionario_det.Name = "cmb_ordenar_funcionario_det"
        Me.cmb_ordenar_funcionario_det.Size = New System.Drawing.Size(151, 29)
        Me.cmb_ordenar_funcionario_det.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Xolonium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(251, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 42)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Detalhes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'group_usuario
        '
        Me.group_usuario.BackColor = System.Drawing.Color.Transparent
        Me.group_usuario.Controls.Add(Me.txt_confirma_senha)
        Me.group_usuario.Controls.Add(Me.txt_senha)
        Me.group_usuario.Controls.Add(Me.Label6)
        Me.group_usuario.Controls.Add(Me.Label5)
        Me.group_usuario.Controls.Add(Me.Label4)
        Me.group_usuario.Controls.Add(Me.txt_login)
        Me.group_usuario.Controls.Add(Me.btn_editar)
        Me.group_usuario.Controls.Add(Me.Label8)
        Me.group_usuario.Controls.Add(Me.lbl_usuario_completo)
        Me.group_usuario.Location = New System.Drawing.Point(5, 8)
        Me.group_usuario.Name = "group_usuario"
        Me.group_usuario.Size = New System.Drawing.Size(779, 659)
        Me.group_usuario.TabIndex = 25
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
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 36)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_usuario_completo
        '
        Me.lbl_usuario_completo.Font = New System.Drawing.Font("Xolonium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_usuario_completo.Location = New System.Drawing.Point(24, 56)
        Me.lbl_usuario_completo.Name = "lbl_usuario_completo"
        Me.lbl_usuario_completo.Size = New System.Drawing.Size(689, 36)
        Me.lbl_usuario_completo.TabIndex = 0
        Me.lbl_usuario_completo.Text = "-nome completo-"
        Me.lbl_usuario_completo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_pesquisar_relatorios
        '
        Me.btn_pesquisar_relatorios.BackgroundImage = CType(resources.GetObject("btn_pesquisar_relatorios.BackgroundImage"), System.Drawing.Image)
        Me.btn_pesquisar_relatorios.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_pesquisar_relatorios.Location = New System.Drawing.Point(290, 124)
        Me.btn_pesquisar_relatorios.Name = "btn_pesquisar_relatorios"
        Me.btn_pesquisar_relatorios.Size = New System.Drawing.Size(30, 30)
        Me.btn_pesquisar_relatorios.TabIndex = 16
        Me.btn_pesquisar_relatorios.UseVisualStyleBackColor = True
        '
        'col_id_vnd_relat
        '
        Me.col_id_vnd_relat.HeaderText = "ID"
        Me.col_id_vnd_relat.Name = "col_id_vnd_relat"
        Me.col_id_vnd_relat.ReadOnly = True
        Me.col_id_vnd_relat.Width = 30
        '
        'col_nome_relat
        '
        Me.col_nome_relat.HeaderText = "Nome do Produto"
        Me.col_nome_relat.Name = "col_nome_relat"
        Me.col_nome_relat.ReadOnly = True
        Me.col_nome_relat.Width = 320
        '
        'col_preco_relat
        '
        Me.col_preco_relat.HeaderText = "Preço Unitário (R$)"
        Me.col_preco_relat.Name = "col_preco_relat"
        Me.col_preco_relat.ReadOnly = True
        Me.col_preco_relat.Width = 140
        '
        'col_qnt_relat
        '
        Me.col_qnt_relat.HeaderText = "Quantidade"
        Me.col_qnt_relat.Name = "col_qnt_relat"
        Me.col_qnt_relat.ReadOnly = True
        Me.col_qnt_relat.Width = 70
        '
        'col_val_relat
        '
        Me.col_val_relat.HeaderText = "Valor Final (R$)"
        Me.col_val_relat.Name = "col_val_relat"
        Me.col_val_relat.ReadOnly = True
        Me.col_val_relat.Width = 120
        '
        'Gerencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1075, 705)
        Me.Controls.Add(Me.group2)
        Me.Controls.Add(Me.GROUPGERAL)
        Me.Controls.Add(Me.img_logo2)
        Me.Controls.Add(Me.group1)
        Me.Controls.Add(Me.img_btn_fechar)
        Me.Controls.Add(Me.img_btn_minimizar)
        Me.Controls.Add(Me.img_logo)
        Me.Controls.Add(Me.img_menu)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Gerencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grand Theft Gaming - Vendedor"
        CType(Me.img_menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_fechar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_minimizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_usuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_cad_usuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_clients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_logout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_sair, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group2.ResumeLayout(False)
        CType(Me.img_btn_products, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_btn_reports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group1.ResumeLayout(False)
        CType(Me.img_logo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GROUPGERAL.ResumeLayout(False)
        Me.group_relatorios.ResumeLayout(False)
        Me.group_relatorios.PerformLayout()
        CType(Me.dgv_produtos_vendidos_relatorios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_produtos.ResumeLayout(False)
        Me.group_produtos.PerformLayout()
        Me.group_produtos_det.ResumeLayout(False)
        Me.group_produtos_det.PerformLayout()
        CType(Me.dgv_lista_produtos_det, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_produtos_cad.ResumeLayout(False)
        Me.group_produtos_cad.PerformLayout()
        Me.group_clientes.ResumeLayout(False)
        Me.group_clientes_det.ResumeLayout(False)
        Me.group_clientes_det.PerformLayout()
        Me.group_infos_clientes_det.ResumeLayout(False)
        Me.group_infos_clientes_det.PerformLayout()
        CType(Me.dgv_infos_clientes_det, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_clientes_det, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_clientes_cad.ResumeLayout(False)
        Me.group_clientes_cad.PerformLayout()
        Me.group_funcionario.ResumeLayout(False)
        Me.group_funcionario_cad.ResumeLayout(False)
        Me.group_funcionario_cad.PerformLayout()
        Me.group_funcionario_exc.ResumeLayout(False)
        Me.group_funcionario_exc.PerformLayout()
        Me.group_infos_funcionario_exc.ResumeLayout(False)
        Me.group_funcionario_det.ResumeLayout(False)
        Me.group_funcionario_det.PerformLayout()
        Me.group_infos_funcionario_det.ResumeLayout(False)
        Me.group_infos_funcionario_det.PerformLayout()
        CType(Me.dgv_funcionario_det, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_usuario.ResumeLayout(False)
        Me.group_usuario.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
