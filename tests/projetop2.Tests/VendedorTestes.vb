''' <summary>
''' Tests of the seller window, each opened by Abrir through a real login of a new profile-2 user.
''' They cover the side menu with its logout and exit prompts, editing one's own login, product
''' search, and the sale flow from product code to stored sale. Dialogos takes an action and, where
''' a prompt is expected, the answer to give, and its result is compared with the message texts
''' shown. Sair_com_Sim is public and shared so that Rodar can start it by name in another process,
''' where answering Yes ends the program.
''' </summary>
Public Class VendedorTestes
    Inherits TesteDoPrograma

    ' O Vendedor como o Login o abre para uma vendedora nova.
    Private Shared Function Abrir() As Vendedor
        NovoUsuario("Vera Prado", "vera", "v1", 2)
        Entrar("vera", "v1")
        Return Janelas.Vendedor
    End Function

    Public Shared Sub Sair_com_Sim()
        Dialogos(Sub() Clicar(Abrir().lbl_sair), MsgBoxResult.Yes)
    End Sub

    <Fact>
    Public Sub J18_menu_logout_e_Sair()
        Dim v = Abrir()
        Dim paineis = {v.group_usuario, v.group_consulta, v.group_vendas}
        Dim entradas As Control() = {v.lbl_usuario, v.lbl_consultas, v.lbl_vendas}
        For i = 0 To 2
            Clicar(entradas(i))
            ' For i = 1 the expected sequence is False, True, False, so each menu entry shows its
            ' own panel and hides the other two.
            Assert.Equal(paineis.Select(Function(p, j) j = i), paineis.Select(Function(p) p.Visible))
        Next
        Clicar(v.img_logo)
        ' The logo click starts Timer1, and waiting until it stops lets the slide finish before
        ' checking that the menu sits at -210 or further left.
        Esperar(Function() Not v.Timer1.Enabled)
        Assert.True(v.img_menu.Left <= -210 AndAlso v.img_logo2.Visible AndAlso v.group2.Visible)
        Assert.Equal({"Deseja fechar e sair?"}, Dialogos(Sub() Clicar(v.lbl_sair), MsgBoxResult.No))
        Assert.Equal({"Deseja fazer Logout?"}, Dialogos(Sub() Clicar(v.lbl_logout), MsgBoxResult.No))
        Assert.Equal({"Vendedor"}, Visiveis())
        ' Answering No keeps the seller window open, while Yes on logout leaves only Login
        ' visible.
        Dialogos(Sub() Clicar(v.lbl_logout), MsgBoxResult.Yes)
        Assert.Equal({"Login"}, Visiveis())
        Assert.Equal(0, Rodar(GetType(VendedorTestes), NameOf(Sair_com_Sim)))
    End Sub

    <Fact>
    Public Sub J19_alterar_o_proprio_login()
        Dim v = Abrir()
        v.txt_senha.Text = "nova"
        ' A new password alone is refused with the mismatch message.
        Assert.Equal({"As senhas estão diferentes!"}, Dialogos(Sub() Clicar(v.btn_editar)))
        v.txt_login.Text = "vera.prado"
        Assert.Equal({"Deseja alterar tais dados?" & vbCrLf & "•Login", "Você será deslogado para confirmar as alterações!"},
                     Dialogos(Sub() Clicar(v.btn_editar), MsgBoxResult.Yes))
        ' The confirmation lists only Login and the stored password is still v1, so the refused
        ' password edit is not saved along with the login change.
        Assert.Equal("v1", Valor("select senha from tb_usuarios where login = ?", "vera.prado"))
        Assert.Equal({"Login"}, Visiveis())
    End Sub

    <Fact>
    Public Sub J20_consulta_de_produto_por_nome_tipo_marca_e_categoria()
        Dim halo = NovoProduto("Halo", "Jogo", "Microsoft", "Tiro", 199.9D)
        Dim controle = NovoProduto("Controle", "Acessório", "Sony", "Periférico", 349D)
        Dim v = Abrir()
        Clicar(v.lbl_consultas)
        ' Expected rows are id, name, category, type and price, with the price in Brazilian
        ' currency using a decimal comma.
        Dim linha_halo = $"{halo}|Halo|Tiro|Jogo|R$ 199,90"
        Dim linha_controle = $"{controle}|Controle|Periférico|Acessório|R$ 349,00"
        ' Each entry gives the field, the typed fragment and the single expected row. Fragments
        ' such as al in Halo or soft in Microsoft sit inside the value, so matching is not tied to
        ' its start.
        Dim buscas = {({"Nome", "al", linha_halo}), ({"Tipo", "cess", linha_controle}), ({"Marca", "soft", linha_halo}), ({"Categoria", "rif", linha_controle})}
        For Each busca In buscas
            v.cmb_tipo_pesquisa.Text = busca(0)
            v.txt_pesquisar.Text = busca(1)
            Clicar(v.btn_pesquisar)
            Assert.Equal({busca(2)}, Linhas(v.dgv_consulta_produtos))
        Next
    End Sub

    ' Digita o código e sai da caixa com Enter, como o vendedor.
    Private Shared Function Codigo(v As Vendedor, texto As String) As List(Of String)
        v.txt_idproduto.Text = texto
        ' The lookup runs on Enter, and any message it raises is returned.
        Return Dialogos(Sub() Tecla(v.txt_idproduto, Keys.Enter))
    End Function

    Private Shared Sub Adicionar(v As Vendedor, produto As Integer, quantidade As String)
        Codigo(v, produto.ToString)
        v.txt_quantidade.Text = quantidade
        Clicar(v.btn_adicionar)
    End Sub

    <Fact>
    Public Sub J21_codigo_e_quantidade_invalidos_sao_recusados()
        Dim v = Abrir()
        Clicar(v.lbl_vendas)
        Assert.Equal({"ID não é um valor numérico."}, Codigo(v, "abc"))
        Assert.Equal({"Código de produto não cadastrado."}, Codigo(v, "999"))
        Dim jogo = NovoProduto("Jogo A", "Jogo", "Marca", "Ação", 10D)
        Codigo(v, jogo.ToString)
        Assert.Equal("Jogo A", v.lbl_nomeproduto.Text)
        v.txt_quantidade.Text = "duas"
        Assert.Equal({"Quantidade sem valor numérico."}, Dialogos(Sub() Clicar(v.btn_adicionar)))
        Codigo(v, jogo.ToString)
        Assert.Equal({"Código de produto não cadastrado."}, Codigo(v, "999"))
        ' An unknown code after a valid one resets the name label to Produto, so the add below
        ' puts nothing in the list.
        Assert.Equal("Produto", v.lbl_nomeproduto.Text)
        v.txt_quantidade.Text = "1"
        Dialogos(Sub() Clicar(v.btn_adicionar))
        Assert.Equal(0, v.lista_produtos.Items.Count)
    End Sub

    <Fact>
    Public Sub J21_venda_completa_com_cliente_novo()
        Dim jogo_a = NovoProduto("Jogo A", "Jogo", "Marca", "Ação", 12.5D)
        Dim jogo_b = NovoProduto("Jogo B", "Jogo", "Marca", "Ação", 20D)
        Dim jogo_c = NovoProduto("Jogo C", "Jogo", "Marca", "Ação", 99D)
        Dim v = Abrir()
        Clicar(v.lbl_vendas)
        Adicionar(v, jogo_a, "2")
        Adicionar(v, jogo_c, "1")
        Adicionar(v, jogo_b, "3")
        ' Index 1 is Jogo C, the second item added, and double-clicking it removes it. That leaves
        ' 2 × 12.50 + 3 × 20 = 85.00.
        v.lista_produtos.Items(1).Selected = True
        Chamar(v.lista_produtos, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"Jogo A", "Jogo B"}, v.lista_produtos.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Clicar(v.btn_pagamento)
        Assert.Equal("R$ 85,00", v.lbl_valor_total.Text)
        v.txt_nome_cliente.Text = "Cliente Novo"
        ' With a name but no CPF, finishing shows no message.
        Assert.Empty(Dialogos(Sub() Clicar(v.btn_finalizar_compra)))
        v.txt_cpf_mask.Text = "98765432100"
        Tecla(v.txt_cpf_mask, Keys.Enter)
        v.txt_nome_cliente.Text = "Cliente Novo"
        v.data_nasc.Value = #2001-07-09#
        Dim mensagens = Dialogos(Sub() Clicar(v.btn_finalizar_compra))
        Assert.Equal("Venda Registrada com Sucesso!", mensagens.Last())

        ' The CPF typed as digits is stored masked, and the new client must match it along with
        ' the name and birth date given.
        Dim cliente As Integer = Valor("select id_cliente from tb_clientes where cpf = ? and nome = 'Cliente Novo' and data_nasc = '2001-07-09'", "987.654.321-00")
        Dim venda = Consultar("select id_venda, valor, data_venda from tb_vendas")
        Dim id As Integer = venda(0).Value
        Assert.Equal(85D, CDec(venda(1).Value))
        Assert.Equal(Date.Today, CDate(venda(2).Value))
        Assert.Equal(CLng(idlogado), Valor("select vendedor from tb_venda_vendedor where venda = ?", id))
        Assert.Equal(CLng(cliente), Valor("select cliente from tb_venda_cliente where venda = ?", id))
        ' Only Jogo A with quantity 2 and Jogo B with quantity 3 are stored for the sale, and the
        ' removed Jogo C must not appear.
        Assert.Equal($"{jogo_a}x2 {jogo_b}x3", Valor("select group_concat(produto, 'x', quantidade order by produto separator ' ') from tb_descricao_venda where venda = ?", id))
        Assert.Equal(0, v.lista_produtos.Items.Count)
    End Sub

    <Fact>
    Public Sub J21_CPF_conhecido_preenche_o_cliente_e_Cancelar_Venda_limpa_a_lista()
        NovoCliente("111.222.333-44", "Ana Cliente", #1985-12-24#)
        Dim jogo = NovoProduto("Jogo A", "Jogo", "Marca", "Ação", 10D)
        Dim v = Abrir()
        Clicar(v.lbl_vendas)
        Adicionar(v, jogo, "1")
        Clicar(v.btn_pagamento)
        v.txt_cpf_mask.Text = "11122233344"
        ' Enter on a known CPF fills the client's name and birth date from the stored record.
        Tecla(v.txt_cpf_mask, Keys.Enter)
        Assert.Equal("Ana Cliente", v.txt_nome_cliente.Text)
        Assert.Equal(#1985-12-24#, v.data_nasc.Value.Date)
        Assert.Equal({"Deseja cancelar a compra?" & vbCrLf & "Todos os registros serão apagados."}, Dialogos(Sub() Clicar(v.btn_cancelar_compra), MsgBoxResult.Yes))
        Assert.Equal(0, v.lista_produtos.Items.Count)
        Assert.True(v.group_vendas_produto.Visible)
        Adicionar(v, jogo, "1")
        Dialogos(Sub() Clicar(v.btn_cancelar_produtos), MsgBoxResult.Yes)
        Assert.Equal(0, v.lista_produtos.Items.Count)
        ' Neither cancel writes a sale, so the query returns Nothing.
        Assert.Null(Valor("select id_venda from tb_vendas"))
    End Sub

End Class
