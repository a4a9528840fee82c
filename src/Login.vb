Public Class Login

    Private Sub alterar_visib_campos() ' procedimento para alterar o visibility dos campos de login 

        If lbl_usuario.Visible = True Then ' caso seja visivel 
            lbl_usuario.Visible = False 'alterar para invisivel 
            txt_usuario.Visible = False
            lbl_senha.Visible = False
            txt_senha.Visible = False
            btn_vizualizar.Visible = False
            btn_login.Visible = False
        Else
            lbl_usuario.Visible = True ' caso seja invisivel
            txt_usuario.Visible = True
            lbl_senha.Visible = True 'alterar para visível 
            txt_senha.Visible = True
            btn_vizualizar.Visible = True
            btn_login.Visible = True
        End If

    End Sub

    Private Sub limpar_campos() ' procedimento para limpar os campos de login
        txt_senha.Clear()
        txt_usuario.Clear()
        txt_usuario.Focus()
    End Sub

    Private Sub img_btn_fechar_Click(sender As Object, e As EventArgs) Handles img_btn_fechar.Click 'botão fechar
        Me.Close()
        End
    End Sub

    Private Sub img_btn_fechar_MouseEnter(sender As Object, e As EventArgs) Handles img_btn_fechar.MouseEnter 'muda imagem do botão fechar
        img_btn_fechar.BackgroundImage = My.Resources.fechar_v
    End Sub
    Private Sub img_btn_fechar_MouseLeave(sender As Object, e As EventArgs) Handles img_btn_fechar.MouseLeave 'muda imagem do botão fechar
        img_btn_fechar.BackgroundImage = My.Resources.fechar
    End Sub
    Private Sub img_btn_minimizar_Click(sender As Object, e As EventArgs) Handles img_btn_minimizar.Click ' botão minimizar
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub img_btn_minimizar_MouseEnter(sender As Object, e As EventArgs) Handles img_btn_minimizar.MouseEnter ' muda imagem do botão minimizar
        img_btn_minimizar.BackgroundImage = My.Resources.minimizar_b
    End Sub
    Private Sub img_btn_minimizar_MouseLeave(sender As Object, e As EventArgs) Handles img_btn_minimizar.MouseLeave 'muda imagem do botão minimizar
        img_btn_minimizar.BackgroundImage = My.Resources.minimizar
    End Sub

    Private Sub btn_vizualizar_Click(sender As Object, e As EventArgs) Handles btn_vizualizar.Click 'mostrar ou esconder senha
        If txt_senha.PasswordChar = "●" Then ' caso seja bolinha
            txt_senha.PasswordChar = ""  ' desativar a bolinha
        Else
            txt_senha.PasswordChar = "●" ' caso não, mostrar a bolinha
        End If
    End Sub

    Private Sub lbl_login_MouseEnter(sender As Object, e As EventArgs) Handles lbl_login.MouseEnter 'highlight do botão login
        lbl_login.BackColor = Color.Silver
    End Sub

    Private Sub lbl_login_MouseLeave(sender As Object, e As EventArgs) Handles lbl_login.MouseLeave
        lbl_login.BackColor = Color.White
    End Sub

    Private Sub lbl_consultas_MouseEnter(sender As Object, e As EventArgs) Handles lbl_consultas.MouseEnter 'higlight no botão consultas
        lbl_consultas.BackColor = Color.Silver
    End Sub

    Private Sub lbl_consultas_MouseLeave(sender As Object, e As EventArgs) Handles lbl_consultas.MouseLeave
        lbl_consultas.BackColor = Color.White
    End Sub

    Private Sub lbl_sair_MouseEnter(sender As Object, e As EventArgs) Handles lbl_sair.MouseEnter 'highlight no botão sair
        lbl_sair.BackColor = Color.Silver
    End Sub

    Private Sub lbl_sair_MouseLeave(sender As Object, e As EventArgs) Handles lbl_sair.MouseLeave
        lbl_sair.BackColor = Color.White
    End Sub

    Private Sub lbl_sair_Click(sender As Object, e As EventArgs) Handles lbl_sair.Click 'botão sair
        Me.Close()
        End
    End Sub

    Private Sub lbl_consultas_Click(sender As Object, e As EventArgs) Handles lbl_consultas.Click 'botão consultas 
        usuariologado = "Totem Cliente" ' atribuir nick valor totem cliente
        Me.Hide()
        ConsultaC.Show()
        Me.Close()
    End Sub

    Private Sub txt_usuario_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_usuario.KeyDown ' pressionar enter
        Enter_KeyDown(sender, e) ' para clicar no botão de logar
    End Sub

    Private Sub txt_senha_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_senha.KeyDown ' pressionar enter
        Enter_KeyDown(sender, e) ' para clicar no botão de logar
    End Sub

    Private Sub lbl_login_Click(sender As Object, e As EventArgs) Handles lbl_login.Click 'botão login
        Call alterar_visib_campos() 'alterar visibilidade dos campos
        If txt_usuario.Visible = True Then ' chamar procedimento para limpar campos de login
            Call limpar_campos()
        End If
    End Sub

    Private Sub btn_login_Click(sender As Object, e As EventArgs) Handles btn_login.Click ' clicar no botão de login 

        If txt_usuario.Text = "" Or txt_senha.Text = "" Then 'se campos estiverem em branco mensagem de erro
            MsgBox("Preencha todos os campo para realizar o Login", vbInformation, "ATENÇÃO")
            Call limpar_campos()
        Else
                Try
                    sql = "select * from tb_usuarios where login=? and senha =?" ' faz consulta ao banco usuários com login e senha correspondentes
                    Dim cmd As New ADODB.Command
                    cmd.ActiveConnection = db
                    cmd.CommandText = sql
                    cmd.Parameters.Append(cmd.CreateParameter("login", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(txt_usuario.Text)), txt_usuario.Text))
                    cmd.Parameters.Append(cmd.CreateParameter("senha", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(txt_senha.Text)), txt_senha.Text))
                    rs = cmd.Execute() ' executa consulta

                    If Not rs.EOF Then ' se encontrar 
                        If (rs.Fields(5).Value.ToString) = "ativo" Then  'caso a conta esteja ativa
                            idlogado = rs.Fields(0).Value

                            splitarray = Split(rs.Fields(1).Value) 'separar o valor do nome
                            usuariologado = (splitarray(0)) 'selecionar apenas o primeiro nome 
                            If rs.Fields(4).Value = 1 Then ' se o cargo for de gerenciamento
                                Me.Hide()
                                Gerencia.Show() 'abrir janela de gerenciamento
                                Me.Close() 'fechar login
                            ElseIf rs.Fields(4).Value = 2 Then ' caso seja de vendedor

                                Me.Hide()
                                Vendedor.Show() 'abrir janela de vendedor
                                Me.Close() 'fechar login
                            End If
                        Else
                            MsgBox("Conta Inativa" & vbCrLf & "Contate a gerencia para resolver.", vbInformation, "STATUS DE CONTA")
                            Call limpar_campos()

                        End If

                    Else 'caso não seja encontrado na tabela usuários
                        MsgBox("Conta Inválida", vbInformation, "ACESSO NEGADO")
                        Call limpar_campos()
                    End If

                Catch ex As Exception ' caso apresente um erro de conexão com o banco
                    MsgBox("Erro de Conexão", vbExclamation, "ERRO")
                    Call limpar_campos()
                End Try

        End If

    End Sub

    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load 'ao abrir janela limpar variaveis que armazenam informações do ultimo usuário logado
        Call ConectaBancoMySql()
        idlogado = 0
        usuariologado = ""
    End Sub

    Private Sub Login_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged 'ao aparecer, limpar os campos preenchidos 
        Call limpar_campos()
    End Sub

End Class
