<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsultaC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConsultaC))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OpçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetornarAoLoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.img_produto = New System.Windows.Forms.PictureBox()
        Me.txt_pesquisar = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_pesquisar = New System.Windows.Forms.Button()
        Me.dgv_consulta_produtos = New System.Windows.Forms.DataGridView()
        Me.id_produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.preco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.img_produto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_consulta_produtos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpçõesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1075, 29)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpçõesToolStripMenuItem
        '
        Me.OpçõesToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.OpçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SairToolStripMenuItem, Me.RetornarAoLoginToolStripMenuItem})
        Me.OpçõesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OpçõesToolStripMenuItem.Name = "OpçõesToolStripMenuItem"
        Me.OpçõesToolStripMenuItem.Size = New System.Drawing.Size(74, 25)
        Me.OpçõesToolStripMenuItem.Text = "&Opções"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(205, 26)
        Me.SairToolStripMenuItem.Text = "Sair e Fechar"
        '
        'RetornarAoLoginToolStripMenuItem
        '
        Me.RetornarAoLoginToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RetornarAoLoginToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RetornarAoLoginToolStripMenuItem.Name = "RetornarAoLoginToolStripMenuItem"
        Me.RetornarAoLoginToolStripMenuItem.Size = New System.Drawing.Size(205, 26)
        Me.RetornarAoLoginToolStripMenuItem.Text = "Retornar ao Login"
        '
        'img_produto
        '
        Me.img_produto.BackColor = System.Drawing.Color.Transparent
        Me.img_produto.BackgroundImage = CType(resources.GetObject("img_produto.BackgroundImage"), System.Drawing.Image)
        Me.img_produto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_produto.Location = New System.Drawing.Point(12, 36)
        Me.img_produto.Name = "img_produto"
        Me.img_produto.Size = New System.Drawing.Size(254, 235)
        Me.img_produto.TabIndex = 2
        Me.img_produto.TabStop = False
        '
        'txt_pesquisar
        '
        Me.txt_pesquisar.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pesquisar.Location = New System.Drawing.Point(284, 77)
        Me.txt_pesquisar.Name = "txt_pesquisar"
        Me.txt_pesquisar.Size = New System.Drawing.Size(406, 39)
        Me.txt_pesquisar.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Font = New System.Drawing.Font("Xolonium", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(284, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 30)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Pesquisar um Produto"
        '
        'btn_pesquisar
        '
        Me.btn_pesquisar.BackgroundImage = CType(resources.GetObject("btn_pesquisar.BackgroundImage"), System.Drawing.Image)
        Me.btn_pesquisar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_pesquisar.Location = New System.Drawing.Point(702, 77)
        Me.btn_pesquisar.Name = "btn_pesquisar"
        Me.btn_pesquisar.Size = New System.Drawing.Size(39, 39)
        Me.btn_pesquisar.TabIndex = 5
        Me.btn_pesquisar.UseVisualStyleBackColor = True
        '
        'dgv_consulta_produtos
        '
        Me.dgv_consulta_produtos.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.dgv_consulta_produtos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_consulta_produtos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_produto, Me.nome, Me.categoria, Me.tipo, Me.preco})
        Me.dgv_consulta_produtos.Location = New System.Drawing.Point(289, 170)
        Me.dgv_consulta_produtos.Name = "dgv_consulta_produtos"
        Me.dgv_consulta_produtos.Size = New System.Drawing.Size(755, 509)
        Me.dgv_consulta_produtos.TabIndex = 11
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
        'ConsultaC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1075, 705)
        Me.Controls.Add(Me.dgv_consulta_produtos)
        Me.Controls.Add(Me.btn_pesquisar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_pesquisar)
        Me.Controls.Add(Me.img_produto)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConsultaC"
        Me.Text = "Grand Theft Gaming - Totem de Consulta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.img_produto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_consulta_produtos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents OpçõesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents img_produto As PictureBox
    Friend WithEvents txt_pesquisar As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btn_pesquisar As Button
    Friend WithEvents RetornarAoLoginToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents dgv_consulta_produtos As DataGridView
    Friend WithEvents id_produto As DataGridViewTextBoxColumn
    Friend WithEvents nome As DataGridViewTextBoxColumn
    Friend WithEvents categoria As DataGridViewTextBoxColumn
    Friend WithEvents tipo As DataGridViewTextBoxColumn
    Friend WithEvents preco As DataGridViewTextBoxColumn
End Class
