''' <summary>
''' Tests the query window that Login opens through lbl_consultas: searching products by part of the
''' name, and leaving or returning to Login only with a stored manager password. Abrir repeats that
''' path on each call, so every fact starts from the same window. The two Shared Subs are not facts;
''' J7 runs them through Rodar and expects code 0 from the first and 7 from the second.
''' </summary>
Public Class ConsultaTestes
    Inherits TesteDoPrograma

    ' O totem como o Login o abre pelo CONSULTAS.
    Private Shared Function Abrir() As ConsultaC
        Janelas.Login.Show()
        Clicar(Janelas.Login.lbl_consultas)
        Return Janelas.ConsultaC
    End Function

    Public Shared Sub Sair_com_senha_de_gerente()
        NovoUsuario("Gerente Dois", "g2", "senha-g2", 1)
        Dialogos(Sub() Abrir().SairToolStripMenuItem.PerformClick(), "senha-g2")
    End Sub

    ' Com o gerente da instalação de senha trocada, "admin" não fecha o totem: sai com 7.
    Public Shared Sub Sair_com_admin_de_senha_trocada()
        Consultar("update tb_usuarios set senha = 'chefe' where id_usuario = 1")
        Dialogos(Sub() Abrir().SairToolStripMenuItem.PerformClick(), "admin")
        ' Reached only when the admin password did not close the program, which is what the fact's
        ' expected 7 checks.
        Environment.ExitCode = 7
        Application.Exit()
    End Sub

    <Fact>
    Public Sub J6_pesquisa_por_parte_do_nome()
        Dim halo = NovoProduto("Halo Infinite", "Jogo", "Microsoft", "Tiro", 199.9D)
        Dim halo2 = NovoProduto("Halo 2", "Jogo", "Microsoft", "Tiro", 49.5D)
        NovoProduto("Zelda", "Jogo", "Nintendo", "Aventura", 299D)
        Dim c = Abrir()
        c.txt_pesquisar.Text = "alo"
        Clicar(c.btn_pesquisar)
        ' "alo" matches the first two names but not the third; rows show id, name, category, type
        ' and the price in the current culture's currency.
        Assert.Equal({$"{halo}|Halo Infinite|Tiro|Jogo|R$ 199,90", $"{halo2}|Halo 2|Tiro|Jogo|R$ 49,50"}, Linhas(c.dgv_consulta_produtos))
        Assert.Equal("", c.txt_pesquisar.Text)
    End Sub

    <Fact>
    Public Sub J7_Retornar_ao_Login_so_com_senha_de_gerente()
        NovoUsuario("Vera", "vera", "senha-v", 2)
        NovoUsuario("Gerente Dois", "g2", "senha-g2", 1)
        Consultar("update tb_usuarios set senha = 'chefe' where id_usuario = 1")
        Dim c = Abrir()
        Dim pedido = "Execução Interrompida." & vbCrLf & "Por favor digite a senha para retornar."
        ' A seller's password, admin after user 1's password changed, and a wrong one are each
        ' refused; only the second manager's password leaves.
        Assert.Equal({pedido, "Senha Inválida"}, Dialogos(Sub() c.RetornarAoLoginToolStripMenuItem.PerformClick(), "senha-v"))
        Assert.Equal({pedido, "Senha Inválida"}, Dialogos(Sub() c.RetornarAoLoginToolStripMenuItem.PerformClick(), "admin"))
        Assert.Equal({pedido, "Senha Inválida"}, Dialogos(Sub() c.SairToolStripMenuItem.PerformClick(), "errada"))
        Assert.Equal({"ConsultaC"}, Visiveis())
        Dialogos(Sub() c.RetornarAoLoginToolStripMenuItem.PerformClick(), "senha-g2")
        Assert.Equal({"Login"}, Visiveis())
    End Sub

    <Fact>
    Public Sub J7_Sair_e_Fechar_com_senha_de_gerente_termina_o_programa()
        Assert.Equal(0, Rodar(GetType(ConsultaTestes), NameOf(Sair_com_senha_de_gerente)))
        Assert.Equal(7, Rodar(GetType(ConsultaTestes), NameOf(Sair_com_admin_de_senha_trocada)))
    End Sub

End Class
