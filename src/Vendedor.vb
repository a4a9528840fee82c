Imports ADODB

''' <summary>
''' Runs the seller's main window: custom close and minimize buttons, a side menu that swaps between
''' a user panel, a sales panel and a product search panel, and a side menu that slides in and out
''' under Timer1. On load it opens the database connection, fills the user's details and counts that
''' seller's sales; every later handler queries through the shared db connection, overwriting the
''' shared sql and rs variables each time. A sale moves from the product panel, where items collect
''' in lista_produtos with columns id, name, price text and quantity, to the payment panel. There
''' the client is found or inserted by CPF and the sale, its links and its item rows are written.
''' Editing the login or password ends with a forced logout so the user signs in again.
''' </summary>
Public Class Vendedor

    ''' <summary>
    ''' Slide direction read by Timer1_Tick: 1 collapses the menu, 2 expands it; it starts at 0, so
    ''' the first toggle collapses.
    ''' </summary>
    Dim direcao As Integer
    ''' <summary>
    ''' Reset to 10 on every tick, so the menu moves 10 pixels per tick and GROUPGERAL half that.
    ''' </summary>
    Dim velocidade As Integer

#Region " Sair do programa "
    Private Sub img_btn_fechar_Click(sender As Object, e As EventArgs) Handles img_btn_fechar.Click
        ' After closing, End stops the whole application, not just this form.
        Me.Close()
        End
    End Sub

    Private Sub img_btn_fechar_MouseEnter(sender As Object, e As EventArgs) Handles img_btn_fechar.MouseEnter
        ' Hover swaps in the highlighted image; MouseLeave restores the normal one.
        img_btn_fechar.BackgroundImage = My.Resources.fechar_v
    End Sub

    Private Sub img_btn_fechar_MouseLeave(sender As Object, e As EventArgs) Handles img_btn_fechar.MouseLeave
        img_btn_fechar.BackgroundImage = My.Resources.fechar
    End Sub
#End Region

#Region " MINIMIZAR "
    Private Sub img_btn_minimizar_Click(sender As Object, e As EventArgs) Handles img_btn_minimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub img_btn_minimizar_MouseEnter(sender As Object, e As EventArgs) Handles img_btn_minimizar.MouseEnter
        img_btn_minimizar.BackgroundImage = My.Resources.minimizar_b
    End Sub

    Private Sub img_btn_minimizar_MouseLeave(sender As Object, e As EventArgs) Handles img_btn_minimizar.MouseLeave
        img_btn_minimizar.BackgroundImage = My.Resources.minimizar
    End Sub
#End Region

#Region " TROCAR DE TELA PELO MENU "
    ''' <summary>
    ''' Callers hide all three panels first and then show one, so only the chosen panel stays
    ''' visible.
    ''' </summary>
    Private Sub esconder_grupos()
        group_usuario.Visible = False
        group_consulta.Visible = False
        group_vendas.Visible = False
    End Sub

    Private Sub lbl_usuario_Click(sender As Object, e As EventArgs) Handles lbl_usuario.Click, img_btn_usuario.Click
        ' Clicking the panel that is already open does nothing, so its contents are not reset.
        If group_usuario.Visible = False Then
            esconder_grupos()
            group_usuario.Visible = True
        End If
    End Sub

    Private Sub lbl_usuario_MouseEnter(sender As Object, e As EventArgs) Handles lbl_usuario.MouseEnter, img_btn_usuario.MouseEnter
        ' The label and the icon share this handler, but only the label changes colour.
        lbl_usuario.BackColor = Color.Silver
    End Sub

    Private Sub lbl_usuario_MouseLeave(sender As Object, e As EventArgs) Handles lbl_usuario.MouseLeave, img_btn_usuario.MouseLeave
        lbl_usuario.BackColor = Color.White
    End Sub

    Private Sub lbl_vendas_Click(sender As Object, e As EventArgs) Handles lbl_vendas.Click, img_btn_vendas.Click

        If group_vendas.Visible = False Then
            esconder_grupos()
            group_vendas.Visible = True
            ' Opening the sales panel from another panel clears the cart and client fields, so a
            ' half-built sale is lost when the user switches away and back.
            limpar_menu_vendas(True)
            group_vendas_produto.Visible = True
            group_vendas_pagamento.Visible = False
            txt_idproduto.Focus()
        End If
    End Sub

    Private Sub lbl_vendas_MouseEnter(sender As Object, e As EventArgs) Handles lbl_vendas.MouseEnter
        lbl_vendas.BackColor = Color.Silver
    End Sub

    Private Sub lbl_vendas_MouseLeave(sender As Object, e As EventArgs) Handles lbl_vendas.MouseLeave
        lbl_vendas.BackColor = Color.White
    End Sub

    Private Sub lbl_consultas_Click(sender As Object, e As EventArgs) Handles lbl_consultas.Click, img_btn_consultas.Click
        If group_consulta.Visible = False Then
            esconder_grupos()
            group_consulta.Visible = True
            txt_pesquisar.Focus()
        End If
    End Sub

    Private Sub lbl_consultas_MouseEnter(sender As Object, e As EventArgs) Handles lbl_consultas.MouseEnter
        lbl_consultas.BackColor = Color.Silver
    End Sub

    Private Sub lbl_consultas_MouseLeave(sender As Object, e As EventArgs) Handles lbl_consultas.MouseLeave
        lbl_consultas.BackColor = Color.White
    End Sub

    Private Sub lbl_logout_Click(sender As Object, e As EventArgs) Handles lbl_logout.Click, img_btn_logout.Click

        ' resp holds the MsgBox result and is compared with MsgBoxResult.Yes.
        resp = MsgBox("Deseja fazer Logout?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "LOGOUT")

        If resp = MsgBoxResult.Yes Then
            ' Login is shown before this form closes, so a window stays open across the swap.
            Me.Hide()
            Login.Show()
            Me.Close()
        End If
    End Sub

    Private Sub lbl_logout_MouseEnter(sender As Object, e As EventArgs) Handles lbl_logout.MouseEnter
        lbl_logout.BackColor = Color.Silver
    End Sub

    Private Sub lbl_logout_MouseLeave(sender As Object, e As EventArgs) Handles lbl_logout.MouseLeave
        lbl_logout.BackColor = Color.White
    End Sub

    Private Sub lbl_sair_Click(sender As Object, e As EventArgs) Handles lbl_sair.Click, img_btn_sair.Click
        resp = MsgBox("Deseja fechar e sair?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "FECHAR E SAIR")

        If resp = MsgBoxResult.Yes Then
            ' End terminates the process once the form has closed.
            Me.Close()
            End
        End If

    End Sub

    Private Sub lbl_sair_MouseEnter(sender As Object, e As EventArgs) Handles lbl_sair.MouseEnter
        lbl_sair.BackColor = Color.Silver
    End Sub

    Private Sub lbl_sair_MouseLeave(sender As Object, e As EventArgs) Handles lbl_sair.MouseLeave
        lbl_sair.BackColor = Color.White
    End Sub
#End Region

#Region " FUNÇÔES DO MENU LATERAL RECOLHIBLE + GERAL "

    ''' <summary>
    ''' Hides both logos and both menu groups for the duration of the slide, flips the direction and
    ''' toggles the timer. A click during a slide therefore stops it with those controls hidden, and
    ''' the next click restarts the timer in the flipped-back direction.
    ''' </summary>
    Private Sub alternar_menu_lateral()
        img_logo.Visible = False
        img_logo2.Visible = False
        group1.Visible = False
        group2.Visible = False

        ' From the initial 0 the else branch picks 1, the same as from 2.
        If direcao = 1 Then
            direcao = 2
        ElseIf direcao = 2 Then
            direcao = 1
        Else
            direcao = 1
        End If

        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub img_logo_Click(sender As Object, e As EventArgs) Handles img_logo.Click
        alternar_menu_lateral()
    End Sub

    Private Sub img_logo2_Click(sender As Object, e As EventArgs) Handles img_logo2.Click
        alternar_menu_lateral()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        velocidade = 10
        ' GROUPGERAL is hidden while moving and shown again only when a slide finishes.
        GROUPGERAL.Visible = False

        'recolher o menu lateral
        If direcao = 1 Then
            ' Collapses in 10-pixel steps until Left reaches -210; from the open position of -10
            ' that takes 20 ticks and moves GROUPGERAL 100 pixels left at 5 per tick.
            If img_menu.Left > -210 Then
                img_menu.Left -= velocidade
                GROUPGERAL.Left -= Int(velocidade / 2)
            Else
                ' At the collapsed limit the timer stops and the collapsed set, img_logo2 and
                ' group2, appears.
                Timer1.Enabled = False
                img_logo2.Visible = True
                group2.Visible = True
                GROUPGERAL.Visible = True
            End If

            'abrir o menu lateral do vendedor
        ElseIf direcao = 2 Then
            ' Expands by the same steps until Left reaches -10, which is 20 ticks from -210 and
            ' moves GROUPGERAL 100 pixels back.
            If img_menu.Left < -10 Then
                img_menu.Left += velocidade
                GROUPGERAL.Left += Int(velocidade / 2)
            Else
                ' At the open limit the expanded set, img_logo and group1, appears.
                Timer1.Enabled = False
                img_logo.Visible = True
                group1.Visible = True
                GROUPGERAL.Visible = True
            End If
        End If
    End Sub
#End Region

#Region " TELA INICIAL - ABRIR FORMULÁRIO "

    Private Sub Vendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is opened here, before any other handler in this form uses db.
        ConectaBancoMySql()

        lbl_usuario.Text = usuariologado

        ' With an empty login name both queries are skipped and the user fields stay as designed.
        If usuariologado <> "" Then
            sql = "select * from tb_usuarios where id_usuario='" & idlogado & "'"
            rs = db.Execute(sql)
            If rs.EOF = False Then
                ' Columns are read by position: 1 is the full name and 2 the login, and btn_editar
                ' also reads 3 as the password, so the column order of tb_usuarios must not
                ' change.
                lbl_usuario_completo.Text = rs(1).Value
                txt_login.Text = rs(2).Value
            End If

            ' Counts the seller's rows in tb_venda_vendedor by adding one to the label text per
            ' record; three linked sales leave "3".
            lbl_vendas_realizadas.Text = "0"
            sql = "select * from tb_venda_vendedor where vendedor='" & idlogado & "'"
            rs = db.Execute(sql)

            While rs.EOF = False
                lbl_vendas_realizadas.Text = (Int(lbl_vendas_realizadas.Text) + 1).ToString
                rs.MoveNext()
            End While
        End If

    End Sub

#End Region

#Region " ACESSO AO BANCO "

    ''' <summary>
    ''' Binds each value, in order, to the next ? placeholder as a varchar input parameter and
    ''' returns the recordset from Command.Execute on the shared connection.
    ''' </summary>
    Private Function ExecutarComParametros(comando As String, ParamArray valores() As String) As ADODB.Recordset
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = db
        cmd.CommandText = comando
        For Each valor As String In valores
            ' The size is the value's length with a minimum of 1, so an empty string is still
            ' given a size of 1.
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valor)), valor))
        Next
        Return cmd.Execute()
    End Function

#End Region

#Region " EDITAR USUÁRIO "

    Private Sub txt_login_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_login.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_senha_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_senha.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_confirma_senha_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_confirma_senha.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' A password mismatch clears both fields and stops. Otherwise it compares the form with the
    ''' stored row and lists each changed field, asks for confirmation and writes only when
    ''' something changed.
    ''' </summary>
    Private Sub btn_editar_Click(sender As Object, e As EventArgs) Handles btn_editar.Click

        If txt_senha.Text <> txt_confirma_senha.Text Then
            MsgBox("As senhas estão diferentes!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTERAÇÃO DE DADOS")
            txt_confirma_senha.Text = ""
            txt_senha.Text = ""
            txt_senha.Focus()
        Else
            ' resp starts as the bare prompt, and each changed field appends a line; it is then
            ' compared with the bare prompt to tell whether anything changed.
            resp = "Deseja alterar tais dados?"

            sql = "select * from tb_usuarios where id_usuario='" & idlogado & "'"
            rs = db.Execute(sql)
            If rs.EOF = False Then
                If rs(2).Value <> txt_login.Text Then
                    resp &= vbNewLine & "•Login"
                End If

                ' A blank password field means the password is kept, so it is neither listed nor
                ' written.
                If txt_senha.Text <> "" Then
                    If rs(3).Value <> txt_senha.Text Then
                        resp &= vbNewLine & "•Senha"
                    End If
                End If
            End If

            If resp <> "Deseja alterar tais dados?" Then
                resp = MsgBox(resp, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "ALTERAÇÃO DE DADOS")
                If resp = MsgBoxResult.Yes Then

                    ' With no new password only the login is updated; the login and password
                    ' values are passed as parameters, the user id is concatenated.
                    If txt_senha.Text = "" Then
                        sql = "update tb_usuarios SET login= ? where id_usuario='" & idlogado & "'"
                        rs = ExecutarComParametros(sql, txt_login.Text)
                    Else
                        sql = "update tb_usuarios SET login= ?, senha= ? where id_usuario='" & idlogado & "'"
                        rs = ExecutarComParametros(sql, txt_login.Text, txt_senha.Text)
                    End If

                    ' The user is sent back to Login so the session continues under the new
                    ' credentials.
                    MsgBox("Você será deslogado para confirmar as alterações!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTERAÇÃO DE DADOS")
                    Me.Hide()
                    Login.Show()
                    Me.Close()
                Else
                    MsgBox("Alterações Canceladas", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTERAÇÃO DE DADOS")
                End If
            Else
                MsgBox("Sem Alterações", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALTERAÇÃO DE DADOS")
            End If
        End If

    End Sub
#End Region

#Region " FAZER VENDAS "

    ''' <summary>
    ''' Always resets the product entry fields; completo also empties the cart, total, client and
    ''' payment fields. The "Produto" placeholder doubles as the marker btn_adicionar checks for "no
    ''' product loaded".
    ''' </summary>
    Private Sub limpar_menu_vendas(Optional completo As Boolean = False)
        If completo Then
            lista_produtos.Items.Clear()
            lbl_valor_total.Text = "-valor total-"
            txt_cpf_mask.Text = ""
            txt_nome_cliente.Text = ""
            cmb_form_pgmto.Text = ""
            cmb_parcelas.Text = ""
        End If

        txt_idproduto.Text = ""
        txt_quantidade.Text = ""
        lbl_nomeproduto.Text = "Produto"
        lbl_marcaproduto.Text = "Marca"
        lbl_precoproduto.Text = "Preço"
    End Sub

    ''' <summary>
    ''' Runs only when the id box is not empty: a non-numeric id is rejected, otherwise the
    ''' product's name, brand and price are loaded into the labels.
    ''' </summary>
    Private Sub txt_idproduto_LostFocus(sender As Object, e As EventArgs) Handles txt_idproduto.LostFocus
        If txt_idproduto.Text <> "" Then
            Try
                ' Int throws on text that is not numeric, and the Catch treats that as invalid
                ' input.
                Int(txt_idproduto.Text)
            Catch ex As Exception
                MsgBox("ID não é um valor numérico.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ATENÇÃO")
                txt_idproduto.Text = ""
                txt_idproduto.Focus()
                Exit Sub
            End Try

            Try
                sql = "select * from tb_produtos where id_produto='" & Int(txt_idproduto.Text) & "'"
                rs = db.Execute(sql)

                If rs.EOF = False Then
                    lbl_nomeproduto.Text = rs(1).Value
                    lbl_marcaproduto.Text = rs(3).Value
                    ' The price is stored as currency text; btn_pagamento later converts it back
                    ' with CDbl.
                    lbl_precoproduto.Text = FormatCurrency(rs(5).Value, 2)
                Else
                    MsgBox("Código de produto não cadastrado.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ATENÇÃO")
                    ' An unknown id clears only the entry fields, leaving the cart intact.
                    limpar_menu_vendas()
                    txt_idproduto.Focus()
                End If
            Catch ex As Exception
                MsgBox("Erro de Conexão com Produtos", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERRO")
            End Try
        End If
    End Sub

    Private Sub txt_idproduto_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_idproduto.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_quantidade_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_quantidade.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_idproduto_DoubleClick(sender As Object, e As EventArgs) Handles txt_idproduto.DoubleClick
        limpar_menu_vendas()
    End Sub

    Private Sub lista_produtos_DoubleClick(sender As Object, e As EventArgs) Handles lista_produtos.DoubleClick
        ' Double-clicking removes the first selected row from the cart.
        If lista_produtos.SelectedItems.Count > 0 Then
            Dim itemSelecionado As ListViewItem = lista_produtos.SelectedItems(0)
            lista_produtos.Items.Remove(itemSelecionado)
        End If
    End Sub

    Private Sub btn_adicionar_Click(sender As Object, e As EventArgs) Handles btn_adicionar.Click

        If txt_idproduto.Text = "" Or txt_quantidade.Text = "" Then
            MsgBox("Preencha todos os campos.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ATENÇÃO")
            txt_idproduto.Focus()
            Exit Sub
        End If

        Try
            Int(txt_quantidade.Text)
        Catch ex As Exception
            MsgBox("Quantidade sem valor numérico.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ATENÇÃO")
            txt_quantidade.Text = ""
            txt_quantidade.Focus()
            Exit Sub
        End Try

        ' The name label still holding its placeholder means no valid product was loaded from the
        ' id box.
        If lbl_nomeproduto.Text = "Produto" Then
            MsgBox("Erro! O Produto inexistente.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ATENÇÃO")
            txt_quantidade.Text = ""
            txt_idproduto.Focus()
            Exit Sub
        End If

        ' The quantity goes in as Int of the text, so a value that converts with a fraction is
        ' stored without it.
        lista_produtos.Items.Add(New ListViewItem(New String() {txt_idproduto.Text, lbl_nomeproduto.Text, lbl_precoproduto.Text, Int(txt_quantidade.Text)}))
        limpar_menu_vendas()
        txt_idproduto.Focus()
    End Sub

    Private Sub btn_cancelar_produtos_Click(sender As Object, e As EventArgs) Handles btn_cancelar_produtos.Click

        resp = MsgBox("Deseja cancelar a compra?" & vbNewLine & "Todos os registros serão apagados.", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CANCELAMENTO")
        If resp = MsgBoxResult.Yes Then
            limpar_menu_vendas(True)
        End If

    End Sub

    ''' <summary>
    ''' Sums price times quantity over every cart row; rows at 2.50 x 4 and 10.00 x 1 give a total
    ''' of 20.00, shown as currency.
    ''' </summary>
    Private Sub btn_pagamento_Click(sender As Object, e As EventArgs) Handles btn_pagamento.Click
        If lista_produtos.Items.Count > 0 Then
            group_vendas_produto.Visible = False
            group_vendas_pagamento.Visible = True

            ' A Double starts at 0, so the loop can add to it directly.
            Dim valor_total As Double

            For Each linha As ListViewItem In lista_produtos.Items
                valor_total += CDbl(linha.SubItems(2).Text) * CDbl(linha.SubItems(3).Text)
            Next

            lbl_valor_total.Text = FormatCurrency(valor_total)

            txt_cpf_mask.Focus()
        Else
            MsgBox("Não há itens na Lista de Compras!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ATENÇÃO")
            limpar_menu_vendas()
            txt_idproduto.Focus()
        End If
    End Sub

    Private Sub txt_cpf_mask_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_cpf_mask.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' A known CPF fills the name and birth date and moves on to payment; an unknown one sends
    ''' focus to the name box so the client can be entered.
    ''' </summary>
    Private Sub txt_cpf_mask_LostFocus(sender As Object, e As EventArgs) Handles txt_cpf_mask.LostFocus
        Try
            sql = "select * from tb_clientes where cpf= ?"
            rs = ExecutarComParametros(sql, txt_cpf_mask.Text)

            If rs.EOF = False Then
                txt_nome_cliente.Text = rs(2).Value
                ' Column 3 of tb_clientes is read as the birth date and column 2 as the name.
                data_nasc.Value = Convert.ToDateTime(rs(3).Value)
                cmb_form_pgmto.Focus()
            Else
                txt_nome_cliente.Focus()
            End If
        Catch ex As Exception
            MsgBox("Erro de Conexão com Clientes", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERRO")
        End Try

    End Sub

    Private Sub txt_nome_cliente_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_nome_cliente.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' The first payment option pins the instalment box to its first entry and locks it; any other
    ''' option resets it to the first entry and unlocks it.
    ''' </summary>
    Private Sub cmb_form_pgmto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_form_pgmto.SelectedIndexChanged
        If cmb_form_pgmto.SelectedIndex = 0 Then
            cmb_parcelas.SelectedIndex = 0
            cmb_parcelas.Enabled = False
        Else
            cmb_parcelas.SelectedIndex = 0
            cmb_parcelas.Enabled = True
        End If
    End Sub

    Private Sub btn_finalizar_compra_Click(sender As Object, e As EventArgs) Handles btn_finalizar_compra.Click

        ' An empty CPF, the masked box's blank pattern or an empty name ends the handler without a
        ' message.
        If txt_cpf_mask.Text = "" Or txt_cpf_mask.Text = "   .   .   -" Or txt_nome_cliente.Text = "" Then
            Exit Sub
        End If

        sql = "select * from tb_clientes where cpf= ?"
        rs = ExecutarComParametros(sql, txt_cpf_mask.Text)

        Dim dataFormatoMySql As String = data_nasc.Value.ToString("yyyy-MM-dd")

        ' The client is inserted only when the CPF is not found, with the birth date written as a
        ' yyyy-MM-dd literal.
        If rs.EOF Then
            sql = "insert into tb_clientes (cpf, nome, data_nasc) values(?, ?, '" & dataFormatoMySql & "')"
            rs = ExecutarComParametros(sql, txt_cpf_mask.Text, txt_nome_cliente.Text)
        End If

        dataFormatoMySql = Date.Today.ToString("yyyy-MM-dd")

        ' The displayed total is reformatted with two decimals and no digit grouping, then commas
        ' become dots; a total that formats as 1234,50 is written as 1234.50.
        sql = "insert into tb_vendas (valor, data_venda) values(" & FormatNumber(lbl_valor_total.Text, 2, , , TriState.False).Replace(",", ".") & ",'" & dataFormatoMySql & "')"
        rs = db.Execute(sql)

        ' The sale id is taken from the tb_vendas row with the highest id_venda, which is treated
        ' as the row just inserted.
        sql = "select * from tb_vendas order by id_venda DESC LIMIT 1"
        rs = db.Execute(sql)

        Dim idvenda
        idvenda = rs(0).Value

        ' Links the new sale to the logged-in seller.
        sql = "insert into tb_venda_vendedor (venda, vendedor) values(" & idvenda & "," & idlogado & ")"
        rs = db.Execute(sql)

        ' The client is queried again so that rs(0), its id, exists even when the client was
        ' inserted just above.
        sql = "select * from tb_clientes where cpf= ?"
        rs = ExecutarComParametros(sql, txt_cpf_mask.Text)

        sql = "insert into tb_venda_cliente (venda, cliente) values(" & idvenda & "," & rs(0).Value & ")"
        rs = db.Execute(sql)

        ' One tb_descricao_venda row per cart line, using the product id from column 0 and the
        ' quantity from column 3.
        For Each item As ListViewItem In lista_produtos.Items
            sql = "insert into tb_descricao_venda (venda, produto, quantidade) values(" & idvenda & "," & Int(item.SubItems(0).Text) & " ," & Int(item.SubItems(3).Text) & ")"
            MsgBox(sql)
            rs = db.Execute(sql)
        Next

        MsgBox("Venda Registrada com Sucesso!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "INFORMAÇÃO")

        ' After saving, the form returns to an empty product panel ready for the next sale.
        limpar_menu_vendas(True)
        group_vendas_produto.Visible = True
        group_vendas_pagamento.Visible = False
        txt_idproduto.Focus()

    End Sub

    Private Sub btn_cancelar_compra_Click(sender As Object, e As EventArgs) Handles btn_cancelar_compra.Click

        resp = MsgBox("Deseja cancelar a compra?" & vbNewLine & "Todos os registros serão apagados.", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CANCELAMENTO")
        If resp = MsgBoxResult.Yes Then
            limpar_menu_vendas(True)
            group_vendas_produto.Visible = True
            group_vendas_pagamento.Visible = False
            txt_idproduto.Focus()
        End If

    End Sub

#End Region

#Region " CONSULTAR PRODUTO "

    ''' <summary>
    ''' VisibleChanged fires on both showing and hiding, and each time resets the search type to the
    ''' first entry when the list has any.
    ''' </summary>
    Private Sub group_consulta_VisibleChanged(sender As Object, e As EventArgs) Handles group_consulta.VisibleChanged
        If cmb_tipo_pesquisa.Items.Count > 0 Then
            cmb_tipo_pesquisa.SelectedIndex = 0
        End If
    End Sub

    Private Sub txt_pesquisar_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_pesquisar.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub cmb_tipo_pesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_tipo_pesquisa.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub btn_pesquisar_Click(sender As Object, e As EventArgs) Handles btn_pesquisar.Click

        Try
            dgv_consulta_produtos.DefaultCellStyle.Font = New Font("Xolonium", 9)
            ' The column name comes from the combo's text and the term is bound as a parameter
            ' wrapped in %, so "arroz" matches any value containing it.
            sql = "Select * from tb_produtos WHERE " & cmb_tipo_pesquisa.Text & " Like ?"
            rs = ExecutarComParametros(sql, "%" & txt_pesquisar.Text & "%")

            With dgv_consulta_produtos
                .Rows.Clear()
                While rs.EOF = False
                    ' Grid columns are filled from table columns 0, 1, 4 and 2, then the price
                    ' from column 5 as currency, so the grid order differs from the table order.
                    .Rows.Add(rs(0).Value, rs(1).Value, rs(4).Value, rs(2).Value, FormatCurrency(rs(5).Value))
                    rs.MoveNext()
                End While
            End With
        Catch ex As Exception
            MsgBox("Erro de Conexão com Produtos", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERRO")
        End Try

        ' The search box and type are reset whether the search succeeded or failed.
        txt_pesquisar.Text = ""
        cmb_tipo_pesquisa.SelectedIndex = 0
        txt_pesquisar.Focus()
    End Sub

#End Region

End Class
