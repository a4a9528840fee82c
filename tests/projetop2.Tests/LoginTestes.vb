''' <summary>
''' Tests of the login window as a user drives it, through the helpers of TesteDoPrograma. They
''' cover startup inside the program's own message loop, a manager landing in Gerencia and a seller
''' in Vendedor, refused logins, the password eye with Enter navigation, and the two ways out. Sair
''' and Fechar are public and shared so that Rodar can start them by name in another process,
''' because those paths end the program and only the exit code can be checked.
''' </summary>
Public Class LoginTestes
    Inherits TesteDoPrograma

    <Fact>
    Public Sub J0_o_inicio_abre_o_Login_e_o_programa_vive_enquanto_ha_janela()
        Dim vistas As New List(Of String)
        Dim relogio As New Timer With {.Interval = 300}
        ' Ticks run on the UI thread inside the loop started below, so the test acts while Run
        ' blocks. Tick 1 sees Login and logs in, tick 2 sees Gerencia, and tick 3 sees Gerencia
        ' still open and closes every window, which lets Run return.
        AddHandler relogio.Tick,
            Sub()
                vistas.Add(String.Join(",", Visiveis()))
                If vistas.Count = 1 Then
                    Entrar("admin", "admin")
                ElseIf vistas.Count = 3 Then
                    relogio.Stop()
                    ' ToList copies OpenForms first, because each Close removes a form from that
                    ' collection while it is being walked.
                    For Each janela In Application.OpenForms.Cast(Of Form).ToList()
                        janela.Close()
                    Next
                End If
            End Sub
        relogio.Start()
        Global.projeto_p2.My.MyProject.Application.Run({})
        Assert.Equal({"Login", "Gerencia", "Gerencia"}, vistas)
    End Sub

    <Fact>
    Public Sub J1_o_gerente_entra_e_a_Gerencia_abre_com_seus_nomes()
        Assert.Empty(Entrar("admin", "admin"))
        Assert.Equal({"Gerencia"}, Visiveis())
        Assert.Equal("Administrador", Janelas.Gerencia.lbl_usuario.Text)
        Assert.Equal("Administrador da Loja", Janelas.Gerencia.lbl_usuario_completo.Text)
        Assert.Equal("admin", Janelas.Gerencia.txt_login.Text)
    End Sub

    <Fact>
    Public Sub J2_o_vendedor_entra_e_o_Vendedor_abre_com_nomes_e_vendas()
        ' Profile 2 is the one that opens Vendedor, and the two sales below make the sales count
        ' read 2.
        Dim vendedor = NovoUsuario("Vera Lucia Prado", "vera", "v1", 2)
        Dim cliente = NovoCliente("111.111.111-11", "Ana", #1990-01-01#)
        NovaVenda(10D, Date.Today, vendedor, cliente)
        NovaVenda(20D, Date.Today, vendedor, cliente)
        Assert.Empty(Entrar("vera", "v1"))
        Assert.Equal({"Vendedor"}, Visiveis())
        Dim v = Janelas.Vendedor
        Assert.Equal({"Vera", "Vera Lucia Prado", "vera", "2"}, {v.lbl_usuario.Text, v.lbl_usuario_completo.Text, v.txt_login.Text, v.lbl_vendas_realizadas.Text})
        Assert.Equal(vendedor, idlogado)
    End Sub

    <Fact>
    Public Sub J3_campo_vazio_conta_invalida_e_conta_inativa_sao_recusados_e_limpam_os_campos()
        NovoUsuario("Ivo Santos", "ivo", "i1", 2, "inativo")
        Dim l = Janelas.Login
        Assert.Equal({"Preencha todos os campo para realizar o Login"}, Entrar("admin", ""))
        ' A wrong password is refused and empties both fields, and an inactive account is treated
        ' the same way.
        Assert.Equal({"Conta Inválida"}, Entrar("admin", "errada"))
        Assert.Equal("", l.txt_usuario.Text & l.txt_senha.Text)
        Assert.Equal({"Conta Inativa" & vbCrLf & "Contate a gerencia para resolver."}, Entrar("ivo", "i1"))
        Assert.Equal("", l.txt_usuario.Text & l.txt_senha.Text)
        Assert.Equal({"Login"}, Visiveis())
    End Sub

    <Fact>
    Public Sub J4_o_olho_mostra_e_esconde_a_senha_e_Enter_vai_ao_proximo_campo()
        Dim l = Janelas.Login
        l.Show()
        Clicar(l.lbl_login)
        Clicar(l.btn_vizualizar)
        ' ChrW(0) shows the password as plain text, and a second click brings the bullet back.
        Assert.Equal(ChrW(0), l.txt_senha.PasswordChar)
        Clicar(l.btn_vizualizar)
        Assert.Equal("●"c, l.txt_senha.PasswordChar)
        ' An ordinary key keeps focus, while Enter moves from user to password to the login
        ' button.
        Tecla(l.txt_usuario, Keys.A)
        Assert.True(l.txt_usuario.Focused)
        Tecla(l.txt_usuario, Keys.Enter)
        Assert.True(l.txt_senha.Focused)
        Tecla(l.txt_senha, Keys.Enter)
        Assert.True(l.btn_login.Focused)
    End Sub

    Public Shared Sub Sair()
        Clicar(Janelas.Login.lbl_sair)
    End Sub

    Public Shared Sub Fechar()
        Clicar(Janelas.Login.img_btn_fechar)
    End Sub

    <Fact>
    Public Sub J5_CONSULTAS_abre_o_totem_e_SAIR_ou_fechar_terminam_o_programa()
        Janelas.Login.Show()
        Clicar(Janelas.Login.lbl_consultas)
        Assert.Equal({"ConsultaC"}, Visiveis())
        Assert.Equal("Totem Cliente", usuariologado)
        ' Exit code 0 means the program ended itself, and Rodar gives -1 if it was still open
        ' after 30 seconds.
        Assert.Equal(0, Rodar(GetType(LoginTestes), NameOf(Sair)))
        Assert.Equal(0, Rodar(GetType(LoginTestes), NameOf(Fechar)))
    End Sub

End Class
