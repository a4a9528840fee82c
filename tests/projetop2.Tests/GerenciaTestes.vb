''' <summary>
''' Drives the Gerencia window after a manager logs in through Login, across its menu, logout and
''' exit, own-data editing, employees, customers, products and the sales report. Each fact seeds
''' rows with Apoio's helpers on tables the base constructor emptied, sets control values directly,
''' raises clicks and keys, answers dialogs with Dialogos, then checks grids, labels and database
''' rows. Sair_com_Sim and Fechar are not facts; J8_J9 runs them through Rodar and expects code 0
''' from both.
''' </summary>
Public Class GerenciaTestes
    Inherits TesteDoPrograma

    ' A Gerencia como o Login a abre para o gerente da instalação.
    Private Shared Function Abrir() As Gerencia
        ' admin/admin works because the base constructor resets user 1's password;
        ' Janelas.Gerencia is the window that login opens.
        Entrar("admin", "admin")
        Return Janelas.Gerencia
    End Function

    Public Shared Sub Sair_com_Sim()
        Dialogos(Sub() Clicar(Abrir().lbl_sair), MsgBoxResult.Yes)
    End Sub

    Public Shared Sub Fechar()
        Clicar(Abrir().img_btn_fechar)
    End Sub

    <Fact>
    Public Sub J8_cada_entrada_do_menu_mostra_so_seu_painel_e_o_logo_recolhe_e_abre_o_menu()
        Dim g = Abrir()
        Dim paineis = {g.group_usuario, g.group_funcionario, g.group_clientes, g.group_produtos, g.group_relatorios}
        Dim entradas As Control() = {g.lbl_usuario, g.lbl_cad_usuarios, g.lbl_clients, g.lbl_products, g.lbl_reports}
        For i = 0 To 4
            Clicar(entradas(i))
            ' Entry i must leave only panel i visible: for i = 2 the expected pattern is False,
            ' False, True, False, False.
            Assert.Equal(paineis.Select(Function(p, j) j = i), paineis.Select(Function(p) p.Visible))
        Next
        Clicar(g.img_logo)
        ' Clicking the logo starts Timer1's slide, and Esperar pumps messages until it stops; the
        ' collapsed state has img_menu at -210 or less with group2 and img_logo2 shown.
        Esperar(Function() Not g.Timer1.Enabled)
        Assert.True(g.img_menu.Left <= -210 AndAlso g.img_logo2.Visible AndAlso g.group2.Visible AndAlso Not g.group1.Visible)
        Clicar(g.img_logo2)
        Esperar(Function() Not g.Timer1.Enabled)
        Assert.True(g.img_menu.Left >= -10 AndAlso g.img_logo.Visible AndAlso g.group1.Visible AndAlso Not g.group2.Visible)
    End Sub

    <Fact>
    Public Sub J9_logout_com_Sim_volta_ao_Login_e_Nao_mantem_a_janela()
        Dim g = Abrir()
        ' Answering No to either question must leave Gerencia as the only visible window; Yes to
        ' logout brings back Login.
        Assert.Equal({"Deseja fazer Logout?"}, Dialogos(Sub() Clicar(g.lbl_logout), MsgBoxResult.No))
        Assert.Equal({"Deseja fechar e sair?"}, Dialogos(Sub() Clicar(g.lbl_sair), MsgBoxResult.No))
        Assert.Equal({"Gerencia"}, Visiveis())
        Dialogos(Sub() Clicar(g.lbl_logout), MsgBoxResult.Yes)
        Assert.Equal({"Login"}, Visiveis())
    End Sub

    <Fact>
    Public Sub J8_J9_fechar_e_Sair_com_Sim_terminam_o_programa()
        Assert.Equal(0, Rodar(GetType(GerenciaTestes), NameOf(Sair_com_Sim)))
        Assert.Equal(0, Rodar(GetType(GerenciaTestes), NameOf(Fechar)))
    End Sub

    <Fact>
    Public Sub J10_alterar_os_proprios_dados()
        ' Logging in as a new manager leaves user 1's admin login untouched while this account's
        ' login and password are changed.
        NovoUsuario("Gerente Teste", "gteste", "g1", 1)
        Entrar("gteste", "g1")
        Dim g = Janelas.Gerencia
        g.txt_senha.Text = "nova"
        g.txt_confirma_senha.Text = "outra"
        ' Mismatched passwords are refused and both password boxes are cleared, so the next click
        ' finds nothing changed.
        Assert.Equal({"As senhas estão diferentes!"}, Dialogos(Sub() Clicar(g.btn_editar)))
        Assert.Equal("", g.txt_senha.Text & g.txt_confirma_senha.Text)
        Assert.Equal({"Sem Alterações"}, Dialogos(Sub() Clicar(g.btn_editar)))
        g.txt_login.Text = "gnovo"
        g.txt_senha.Text = "g2"
        g.txt_confirma_senha.Text = "g2"
        ' Changing login and password lists both in the confirmation; Yes saves them, announces
        ' the logout and returns to Login.
        Assert.Equal({"Deseja alterar tais dados?" & vbCrLf & "•Login" & vbCrLf & "•Senha", "Você será deslogado para confirmar as alterações!"},
                     Dialogos(Sub() Clicar(g.btn_editar), MsgBoxResult.Yes))
        Assert.Equal("g2", Valor("select senha from tb_usuarios where login = ?", "gnovo"))
        Assert.Equal({"Login"}, Visiveis())
    End Sub

    ''' <summary>
    ''' The CPF is typed as bare digits into the masked box; the stored and queried form carries the
    ''' punctuation, as 123.456.789-00. No role is chosen here.
    ''' </summary>
    Private Shared Sub Preencher_funcionario(g As Gerencia, cpf As String)
        Clicar(g.lbl_cad_usuarios)
        Clicar(g.btn_cadastrar_funcionario)
        g.txt_cpf_funcionario_cad.Text = cpf
        g.txt_nome_funcionario_cad.Text = "Paula Dias"
        g.txt_login_funcionario_cad.Text = "paula"
        g.txt_senha_funcionario_cad.Text = "p1"
    End Sub

    <Fact>
    Public Sub J11_cadastrar_funcionario_com_o_cargo_escolhido()
        ' Role 4 is inserted directly; the base constructor removes it again for the next fact.
        Consultar("insert into tb_cargos (id_cargo, cargo) values (4, 'Caixa')")
        Dim g = Abrir()
        Preencher_funcionario(g, "12345678900")
        g.cmb_cargo_funcionario_cad.Focus()
        ' The combo lists the two kept roles and then the inserted one, so index 2 picks role 4.
        Assert.Equal({"Gerente", "Vendedor", "Caixa"}, g.cmb_cargo_funcionario_cad.Items.Cast(Of String))
        g.cmb_cargo_funcionario_cad.SelectedIndex = 2
        Assert.Equal({"Usuário cadastrado com sucesso."}, Dialogos(Sub() Clicar(g.btn_confirmar_funcionario_cad)))
        Dim novo = Consultar("select nome, login, senha, cargo, status from tb_usuarios where cpf = ?", "123.456.789-00")
        Assert.Equal({"Paula Dias", "paula", "p1", "4", "ativo"}, Enumerable.Range(0, 5).Select(Function(i) novo(i).Value.ToString))
        Assert.Equal("", g.txt_nome_funcionario_cad.Text)
    End Sub

    <Fact>
    Public Sub J11_cadastro_de_funcionario_recusa_CPF_usado_e_campo_vazio()
        NovoUsuario("Ana Reis", "ana", "a1", 2, cpf:="111.111.111-11")
        Dim g = Abrir()
        Preencher_funcionario(g, "11111111111")
        ' Enter on a used CPF shows the duplicate message and empties the box back to its bare
        ' mask.
        Assert.Equal({"CPF de usuário já cadastrado."}, Dialogos(Sub() Tecla(g.txt_cpf_funcionario_cad, Keys.Enter)))
        Assert.Equal("   .   .   -", g.txt_cpf_funcionario_cad.Text)
        ' With the CPF gone, confirming asks for all fields; once a role is chosen and the CPF
        ' retyped, confirming repeats the duplicate check.
        Assert.Equal({"Preencha todos os campos."}, Dialogos(Sub() Clicar(g.btn_confirmar_funcionario_cad)))
        g.cmb_cargo_funcionario_cad.Focus()
        g.cmb_cargo_funcionario_cad.SelectedIndex = 1
        g.txt_cpf_funcionario_cad.Text = "11111111111"
        Assert.Equal({"CPF de usuário já cadastrado."}, Dialogos(Sub() Clicar(g.btn_confirmar_funcionario_cad)))
        Assert.Equal(2L, Valor("select count(*) from tb_usuarios"))
    End Sub

    <Fact>
    Public Sub J11_J14_Cancelar_limpa_os_cadastros_e_volta_ao_CPF()
        Dim g = Abrir()
        Preencher_funcionario(g, "12345678900")
        g.txt_nome_funcionario_cad.Focus()
        Clicar(g.btn_cancelar_funcionario_cad)
        ' Concatenating the four boxes leaves only the CPF mask, so the other three are empty;
        ' focus was on the name box, so Cancel moved it back.
        Assert.Equal("   .   .   -", g.txt_cpf_funcionario_cad.Text & g.txt_nome_funcionario_cad.Text & g.txt_login_funcionario_cad.Text & g.txt_senha_funcionario_cad.Text)
        Assert.True(g.txt_cpf_funcionario_cad.Focused)

        Clicar(g.lbl_clients)
        Clicar(g.btn_cadastrar_clientes)
        g.txt_cpf_clientes_cad.Text = "12345678900"
        g.txt_nome_clientes_cad.Text = "Maria"
        g.datanasc_clientes_cad.Value = #1990-03-05#
        g.txt_nome_clientes_cad.Focus()
        Clicar(g.btn_cancelar_clientes_cad)
        Assert.Equal("   .   .   -", g.txt_cpf_clientes_cad.Text & g.txt_nome_clientes_cad.Text)
        ' Cancel on the customer form also puts the birth date back to today.
        Assert.Equal(Date.Today, g.datanasc_clientes_cad.Value)
        Assert.True(g.txt_cpf_clientes_cad.Focused)
    End Sub

    <Fact>
    Public Sub J12_lista_de_funcionarios_nas_tres_ordens_vendas_e_status()
        Dim ana = NovoUsuario("Ana Reis", "ana", "a1", 2)
        NovoUsuario("Bruno Lima", "bruno", "b1", 2, "inativo")
        NovoUsuario("Zeca Alves", "zeca", "z1", 1)
        Dim cliente = NovoCliente("222.222.222-22", "Cliente", #1990-01-01#)
        NovaVenda(10D, Date.Today, ana, cliente)
        NovaVenda(20D, Date.Today, ana, cliente)
        Dim g = Abrir()
        Clicar(g.lbl_cad_usuarios)
        Clicar(g.btn_detalhes_funcionario)
        Dim nomes = Function() Linhas(g.dgv_funcionario_det).Select(Function(l) l.Split("|"c)(1))
        g.cmb_ordenar_funcionario_det.SelectedIndex = 0
        ' Index 0 orders by name, index 1 puts role-1 users ahead of role-2 ones, and index 2 puts
        ' inactive users last, names ascending inside each group.
        Assert.Equal({"Administrador da Loja", "Ana Reis", "Bruno Lima", "Zeca Alves"}, nomes())
        g.cmb_ordenar_funcionario_det.SelectedIndex = 1
        Assert.Equal({"Administrador da Loja", "Zeca Alves", "Ana Reis", "Bruno Lima"}, nomes())
        g.cmb_ordenar_funcionario_det.SelectedIndex = 2
        Assert.Equal({"Administrador da Loja", "Ana Reis", "Zeca Alves", "Bruno Lima"}, nomes())

        ' With the status order, row 1 is ana's: the panel shows her id, name, status as the
        ' button text and her two sales.
        DuploClique(g.dgv_funcionario_det, 1)
        Assert.Equal({ana.ToString, "Ana Reis", "ativo", "2"}, {g.lbl_id_funcionario_det.Text, g.lbl_nome_funcionario_det.Text, g.btn_status_funcionario_det.Text, g.lbl_vendas_funcionario_det.Text})
        Assert.True(g.lbl_vendas_funcionario_det.Visible)
        Clicar(g.btn_status_funcionario_det)
        Assert.Equal("inativo", Valor("select status from tb_usuarios where id_usuario = ?", ana))
        ' After the toggle the grid shows ana's row, now inactive, at row 2, after the still
        ' active third user.
        Assert.Equal($"{ana}|Ana Reis|Vendedor|inativo", Linhas(g.dgv_funcionario_det)(2))
        Clicar(g.btn_status_funcionario_det)
        Assert.Equal("ativo", Valor("select status from tb_usuarios where id_usuario = ?", ana))

        DuploClique(g.dgv_funcionario_det, 0)
        ' Row 0 is the installation manager, for whom the sales count is hidden.
        Assert.False(g.lbl_vendas_funcionario_det.Visible)
    End Sub

    Private Shared Function Procurar_funcionario(g As Gerencia, por As Integer, texto As String) As List(Of String)
        Clicar(g.lbl_cad_usuarios)
        Clicar(g.btn_excluir_funcionario)
        ' por is the search mode: 0 searches by CPF, 1 by name; Enter runs the search and any
        ' messages are returned.
        g.cmb_procurar_funcionario_exc.SelectedIndex = por
        g.txtm_procurar_funcionario_exc.Text = texto
        Return Dialogos(Sub() Tecla(g.txtm_procurar_funcionario_exc, Keys.Enter))
    End Function

    <Fact>
    Public Sub J13_procurar_funcionario_por_CPF_e_por_nome()
        NovoUsuario("Carlos Souza", "carlos", "c1", 2, cpf:="123.456.789-00")
        Dim g = Abrir()
        ' No message at all: the CPF typed as digits finds the punctuated CPF stored for the
        ' seeded user and fills the panel.
        Assert.Empty(Procurar_funcionario(g, 0, "12345678900"))
        Assert.Equal({"Carlos Souza", "Vendedor", "ativo"}, {g.lbl_nome_funcionario_exc.Text, g.lbl_cargo_funcionario_exc.Text, g.lbl_status_funcionario_exc.Text})
        Assert.True(g.group_infos_funcionario_exc.Visible)
        Assert.Equal({"Usuário não cadastrado." & vbCrLf & "Tente novamente procurando por CPF."}, Procurar_funcionario(g, 1, "Ninguém"))
        Assert.Equal("", g.txtm_procurar_funcionario_exc.Text)
    End Sub

    <Fact>
    Public Sub J13_excluir_funcionario_so_com_a_propria_senha()
        NovoUsuario("Carlos Souza", "carlos", "c1", 2)
        NovoUsuario("Carlos Souza", "carlos2", "c2", 2)
        Dim g = Abrir()
        Procurar_funcionario(g, 0, "")
        ' Confirming after an empty CPF search is refused before any question is asked.
        Assert.Equal({"O campo de pesquisa está vazio"}, Dialogos(Sub() Clicar(g.btn_confirmar_funcionario_exc)))
        Procurar_funcionario(g, 1, "Carlos Souza")
        ' Two users share the name; c1, the password of login carlos, is refused because the
        ' prompt checks the logged-in manager's password, and nothing is deleted.
        Assert.Equal({"Deseja realmente excluir este funcionário?" & vbCrLf & "Esta ação não terá volta.",
                      "Por motivos de segurança digite sua senha de acesso para concluir a ação:",
                      "Senha Inválida! Ação cancelada."},
                     Dialogos(Sub() Clicar(g.btn_confirmar_funcionario_exc), MsgBoxResult.Yes, "c1"))
        Assert.NotNull(Valor("select id_usuario from tb_usuarios where login = 'carlos'"))
        ' With admin, the logged-in manager's password, login carlos is deleted and carlos2 stays,
        ' leaving two users.
        Assert.Equal("Exclusão realizada.", Dialogos(Sub() Clicar(g.btn_confirmar_funcionario_exc), MsgBoxResult.Yes, "admin").Last())
        Assert.Null(Valor("select id_usuario from tb_usuarios where login = 'carlos'"))
        Assert.Equal(2L, Valor("select count(*) from tb_usuarios"))
    End Sub

    <Fact>
    Public Sub J14_cadastrar_cliente()
        NovoCliente("111.111.111-11", "Já Cliente", #1980-01-01#)
        Dim g = Abrir()
        Clicar(g.lbl_clients)
        Clicar(g.btn_cadastrar_clientes)
        ' The mask punctuates the eleven digits, matching the stored 111.111.111-11, so Enter
        ' reports the duplicate.
        g.txt_cpf_clientes_cad.Text = "11111111111"
        Assert.Equal({"Cliente já cadastrado."}, Dialogos(Sub() Tecla(g.txt_cpf_clientes_cad, Keys.Enter)))
        g.txt_cpf_clientes_cad.Text = "22222222222"
        Assert.Equal({"Preencha todos os campos"}, Dialogos(Sub() Clicar(g.btn_confirmar_clientes_cad)))
        ' The apostrophe must survive texto_sql's doubling and be stored as typed.
        g.txt_nome_clientes_cad.Text = "Maria D'Ávila"
        g.datanasc_clientes_cad.Value = #1990-03-05#
        Assert.Equal({"Cliente cadastrado."}, Dialogos(Sub() Clicar(g.btn_confirmar_clientes_cad)))
        ' date_format returns the stored date as text, showing the picker's day was written
        ' unchanged.
        Dim novo = Consultar("select nome, date_format(data_nasc, '%Y-%m-%d') from tb_clientes where cpf = ?", "222.222.222-22")
        Assert.Equal({"Maria D'Ávila", "1990-03-05"}, {novo(0).Value, novo(1).Value})
    End Sub

    <Fact>
    Public Sub J15_clientes_com_suas_compras_e_a_ultima_compra()
        Dim vendedor = NovoUsuario("Vera", "vera", "v1", 2)
        Dim jogo_a = NovoProduto("Jogo A", "Jogo", "Marca", "Ação", 10D)
        Dim jogo_b = NovoProduto("Jogo B", "Jogo", "Marca", "Ação", 20D)
        Dim ana = NovoCliente("111.111.111-11", "Ana", #1990-01-01#)
        Dim bia = NovoCliente("222.222.222-22", "Bia", #1990-01-01#)
        Dim caio = NovoCliente("333.333.333-33", "Caio", #1990-01-01#)
        NovaVenda(10D, Date.Today, vendedor, bia, jogo_a, 1)
        Dim ultima = NovaVenda(40D, Date.Today, vendedor, bia, jogo_a, 2, jogo_b, 1)
        NovaVenda(20D, Date.Today, vendedor, caio, jogo_b, 1)
        Dim g = Abrir()
        Clicar(g.lbl_clients)
        Clicar(g.btn_detalhes_clientes)
        g.cmb_ordenar_clientes_det.SelectedIndex = 0
        ' bia has two sales, caio one and ana none; index 0 orders by name, index 1 by that count,
        ' highest first.
        Assert.Equal({$"{ana}|Ana|0", $"{bia}|Bia|2", $"{caio}|Caio|1"}, Linhas(g.dgv_clientes_det))
        g.cmb_ordenar_clientes_det.SelectedIndex = 1
        Assert.Equal({$"{bia}|Bia|2", $"{caio}|Caio|1", $"{ana}|Ana|0"}, Linhas(g.dgv_clientes_det))

        ' After the count order, row 0 is bia, whose latest sale is the one with the highest id;
        ' its items are listed with their quantities.
        DuploClique(g.dgv_clientes_det, 0)
        Assert.Equal("ID " & ultima, g.lbl_id_compra_clientes_det.Text)
        Assert.Equal({"Jogo A|2", "Jogo B|1"}, Linhas(g.dgv_infos_clientes_det))
        ' Row 2 is ana, with no sales: the label shows N/D and the previous customer's items are
        ' cleared.
        DuploClique(g.dgv_clientes_det, 2)
        Assert.Equal("N/D", g.lbl_id_compra_clientes_det.Text)
        Assert.Empty(Linhas(g.dgv_infos_clientes_det))
    End Sub

    <Fact>
    Public Sub J16_pesquisar_e_ordenar_produtos()
        Dim asteroids = NovoProduto("Asteroids", "Retro", "Sega", "Tiro", 59.9D, 9)
        NovoProduto("Bomberman", "Jogo", "Konami", "Ação", 15.5D, 1)
        NovoProduto("Controle Pro", "Acessório", "Nintendo", "Periférico", 34.9D, 5)
        Dim g = Abrir()
        Clicar(g.lbl_products)
        g.txt_pesquisar_produtos_det.Text = "**"
        Clicar(g.btn_pesquisar_produtos_det)
        Assert.Equal({"Asteroids", "Bomberman", "Controle Pro"}, Linhas(g.dgv_lista_produtos_det).Select(Function(l) l.Split("|"c)(1)))
        ' Price comes formatted to two places in the current culture, and quantity is the stock
        ' count.
        Assert.Equal($"{asteroids}|Asteroids|Retro|Sega|Tiro|59,90|9", Linhas(g.dgv_lista_produtos_det)(0))
        Dim ordens = {"ABC", "CBA", "BCA", "BCA", "BCA", "BCA"}
        ' Index i sorts column i + 1 ascending: by type, Acessório, Jogo, Retro gives CBA; brand,
        ' category, price and stock each give BCA.
        For i = 0 To 5
            g.cmb_ordenar_produtos_det.SelectedIndex = i
            Assert.Equal(ordens(i), String.Concat(Linhas(g.dgv_lista_produtos_det).Select(Function(l) l.Split("|"c)(1)(0))))
        Next
        g.txt_pesquisar_produtos_det.Text = "omb"
        Clicar(g.btn_pesquisar_produtos_det)
        Assert.Equal({"Bomberman"}, Linhas(g.dgv_lista_produtos_det).Select(Function(l) l.Split("|"c)(1)))
    End Sub

    <Fact>
    Public Sub J16_registrar_produto_e_seu_estoque()
        Dim g = Abrir()
        Clicar(g.lbl_products)
        Clicar(g.btn_adicionar_produtos_det)
        g.txt_nomeproduto_produtos_cad.Text = "Celeste"
        g.txt_tipo_produtos_cad.Text = "Jogo"
        g.txt_marca_produtos_cad.Text = "Indie"
        g.txt_categoria_produtos_cad.Text = "Plataforma"
        g.txt_preco_produtos_cad.Text = "12,5"
        Assert.Equal({"Preencha todos os campos."}, Dialogos(Sub() Clicar(g.btn_registrar_produtos_cad)))
        g.txt_unidades_produtos_cad.Text = "dez"
        Assert.Equal({"Unidades precisa ser um valor númerico."}, Dialogos(Sub() Clicar(g.btn_registrar_produtos_cad)))
        g.txt_unidades_produtos_cad.Text = "4"
        g.txt_preco_produtos_cad.Text = "doze"
        Assert.Equal({"Preço precisa ser um valor númerico."}, Dialogos(Sub() Clicar(g.btn_registrar_produtos_cad)))
        ' The having clause drops the count row when there are no such products, so Nothing proves
        ' none of the refused clicks inserted one.
        Assert.Null(Valor("select count(*) from tb_produtos where nome = 'Celeste' having count(*) > 0"))
        g.txt_preco_produtos_cad.Text = "12,5"
        ' The decimal-comma price 12,5 is stored as 12.5 and units 4 go to tb_estoque.
        Assert.Equal({"Produto Registrado com Sucesso."}, Dialogos(Sub() Clicar(g.btn_registrar_produtos_cad)))
        Dim novo = Consultar("select tb_produtos.preco, tb_estoque.quantidade from tb_produtos inner join tb_estoque on tb_estoque.produto = tb_produtos.id_produto where nome = ?", "Celeste")
        Assert.Equal(12.5D, CDec(novo(0).Value))
        Assert.Equal(4, novo(1).Value)
        Assert.Equal("", g.txt_nomeproduto_produtos_cad.Text)
    End Sub

    <Fact>
    Public Sub J17_relatorio_de_vendas_entre_duas_datas()
        Dim vendedor = NovoUsuario("Vera", "vera", "v1", 2)
        Dim cliente = NovoCliente("111.111.111-11", "Ana", #1990-01-01#)
        Dim jogo_a = NovoProduto("Jogo A", "Jogo", "Marca", "Ação", 10.5D)
        Dim jogo_b = NovoProduto("Jogo B", "Jogo", "Marca", "Ação", 20D)
        ' Sales on the day before the start and the day after the end fall outside the range.
        NovaVenda(99D, #2026-02-28#, vendedor, cliente, jogo_a, 1)
        Dim primeira = NovaVenda(41D, #2026-03-01#, vendedor, cliente, jogo_a, 2, jogo_b, 1)
        Dim ultima = NovaVenda(20D, #2026-03-31#, vendedor, cliente, jogo_b, 1)
        NovaVenda(99D, #2026-04-01#, vendedor, cliente, jogo_a, 1)
        Dim g = Abrir()
        Clicar(g.lbl_reports)
        ' The pickers carry times of day, but the handler sends only the date, so both end days
        ' count in full.
        g.data_inicio_relatorios.Value = #2026-03-01 15:00#
        g.data_fim_relatorios.Value = #2026-03-31 10:00#
        Clicar(g.btn_pesquisar_relatorios)
        ' Each item row is sale id, name, price, quantity and line total: 2 × 10,50 gives 21,00.
        Assert.Equal({$"{primeira}|Jogo A|10,50|2|21,00", $"{primeira}|Jogo B|20,00|1|20,00", $"{ultima}|Jogo B|20,00|1|20,00"}, Linhas(g.dgv_produtos_vendidos_relatorios))
        ' The subtotal adds the stored sale values 41 and 20, not the item totals.
        Assert.Equal("R$ 61,00", g.lbl_subtotal_relatorios.Text)
    End Sub

End Class
