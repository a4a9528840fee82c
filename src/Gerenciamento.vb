Imports ADODB

Partial Public Class Gerencia
    Inherits Form

    ''' <summary>
    ''' Builds an ADODB Command on the shared connection db and binds each value, in order, to the
    ''' next ? placeholder in comando as an input adVarChar parameter named p0, p1 and so on. For
    ''' example, executar_com_parametros("update tb_usuarios SET login= ? ...", "ana") binds "ana"
    ''' as p0 with size 3. The recordset from Execute is returned even for update, insert and delete
    ''' statements, and callers still assign it to rs.
    ''' </summary>
    Private Function executar_com_parametros(comando As String, ParamArray valores() As String) As ADODB.Recordset
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = db
        cmd.CommandText = comando
        For i As Integer = 0 To valores.Length - 1
            ' The parameter size is the value's length, raised to at least 1, so an empty string
            ' gets size 1 rather than 0.
            cmd.Parameters.Append(cmd.CreateParameter("p" & i, DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valores(i))), valores(i)))
        Next
        Return cmd.Execute()
    End Function

    ''' <summary>
    ''' This handler and the MouseLeave handler below form a hover highlight: Silver while the
    ''' pointer is over the label, White once it leaves. The lbl_sair pair below works the same way.
    ''' </summary>
    Private Sub lbl_logout_MouseEnter(sender As Object, e As EventArgs) Handles lbl_logout.MouseEnter
        lbl_logout.BackColor = Color.Silver
    End Sub
    Private Sub lbl_logout_MouseLeave(sender As Object, e As EventArgs) Handles lbl_logout.MouseLeave
        lbl_logout.BackColor = Color.White
    End Sub
    Private Sub lbl_sair_Click(sender As Object, e As EventArgs) Handles img_btn_sair.Click, lbl_sair.Click
        ' resp receives the MsgBox result here, and only Yes continues. The same variable holds
        ' plain text in btn_editar_Click.
        resp = MsgBox("Deseja fechar e sair?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "FECHAR E SAIR")
        If resp = MsgBoxResult.Yes Then
            ' Close shuts this form, and End then terminates the whole application, not just this
            ' window.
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

    ''' <summary>
    ''' Starts or reverses the side-menu slide. Both logos and both groups are hidden while the menu
    ''' moves, and Timer1_Tick shows the right pair again only when the menu reaches an end
    ''' position.
    ''' </summary>
    Private Sub alternar_menu_lateral()
        img_logo.Visible = False
        img_logo2.Visible = False
        group1.Visible = False
        group2.Visible = False

        ' Direction 1 moves the menu left and direction 2 moves it right. Any other value, such as
        ' an unset 0, becomes 1, so the first click slides the menu left.
        If direcao = 1 Then
            direcao = 2
        ElseIf direcao = 2 Then
            direcao = 1
        Else
            direcao = 1
        End If

        ' The timer drives the animation. Toggling it here starts the slide that Timer1_Tick runs
        ' and later stops.
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
        Else
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub img_logo_Click(sender As Object, e As EventArgs) Handles img_logo.Click
        alternar_menu_lateral()
    End Sub

    Private Sub img_logo2_Click(sender As Object, e As EventArgs) Handles img_logo2.Click
        alternar_menu_lateral()
    End Sub

    ''' <summary>
    ''' Each tick moves img_menu 10 px and GROUPGERAL Int(10/2) = 5 px the same way, so the content
    ''' panel travels half the menu's distance. For example, if img_menu starts at -10 with
    ''' direction 1, twenty ticks bring it to -210. On the next tick the test fails, the timer
    ''' stops, img_logo2 and group2 appear, and GROUPGERAL has moved 100 px. GROUPGERAL is hidden on
    ''' every tick and becomes visible again only at an end position.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        velocidade = 10
        GROUPGERAL.Visible = False
        If direcao = 1 Then
            If img_menu.Left > -210 Then
                img_menu.Left = img_menu.Left - velocidade

                GROUPGERAL.Left = GROUPGERAL.Left - Int(velocidade / 2)
            Else
                Timer1.Enabled = False
                img_logo2.Visible = True
                group2.Visible = True
                GROUPGERAL.Visible = True

            End If
        ElseIf direcao = 2 Then
            ' The return slide runs until Left reaches -10 or more and then restores the first
            ' logo and group.
            If img_menu.Left < -10 Then
                img_menu.Left = img_menu.Left + velocidade
                GROUPGERAL.Left = GROUPGERAL.Left + Int(velocidade / 2)
            Else
                Timer1.Enabled = False
                img_logo.Visible = True
                group1.Visible = True
                GROUPGERAL.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the database connection first, because every other handler here runs its queries
    ''' through db and rs.
    ''' </summary>
    Private Sub Gerencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConectaBancoMySql()
        lbl_usuario.Text = usuariologado

        ' The logged-in user's row is read by idlogado. Columns are taken by position: 1 is the
        ' full name and 2 is the login. btn_editar_Click reads column 3 as the password, so this
        ' code depends on the column order of tb_usuarios.
        If usuariologado <> "" Then
            sql = "select * from tb_usuarios where id_usuario='" & idlogado & "'"
            rs = db.Execute(sql)
            If rs.EOF = False Then
                lbl_usuario_completo.Text = rs(1).Value
                txt_login.Text = rs(2).Value
            End If
        End If
    End Sub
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
    ''' Saves the logged-in user's own login and, optionally, password. Matching password boxes are
    ''' required. A blank password means keep the current one.
    ''' </summary>
    Private Sub btn_editar_Click(sender As Object, e As EventArgs) Handles btn_editar.Click
        If txt_senha.Text <> txt_confirma_senha.Text Then
            MsgBox("As senhas estão diferentes!", MsgBoxStyle.Information, "ALTERAÇÃO DE DADOS")
            txt_confirma_senha.Text = ""
            txt_senha.Text = ""
            txt_senha.Focus()
        Else
            ' resp starts as the bare question, and a bullet is appended for each field that
            ' differs from the stored row. For example, a changed login with a blank password
            ' gives the question plus "•Login".
            resp = "Deseja alterar tais dados?"
            sql = "select * from tb_usuarios where id_usuario='" & idlogado & "'"
            rs = db.Execute(sql)
            If rs.EOF = False Then
                If rs(2).Value <> txt_login.Text Then
                    resp += vbNewLine & "•Login"
                End If

                ' The password counts as a change only when something was typed and it differs
                ' from the stored column 3.
                If txt_senha.Text <> "" Then
                    If rs(3).Value <> txt_senha.Text Then
                        resp += vbNewLine & "•Senha"
                    End If
                End If
            End If
            ' If resp still equals the bare question, no bullet was added, so nothing changed and
            ' no update runs.
            If resp <> "Deseja alterar tais dados?" Then
                ' resp is reused here to hold the Yes/No answer instead of the message text.
                resp = MsgBox(resp, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "ALTERAÇÃO DE DADOS")
                If resp = MsgBoxResult.Yes Then
                    ' With a blank password, only login is bound, as the single parameter.
                    ' Otherwise login and senha fill the two placeholders in that order.
                    If txt_senha.Text <> "" Then
                        sql = "update tb_usuarios SET login= ?, senha= ? where id_usuario='" & idlogado & "'"
                        rs = executar_com_parametros(sql, txt_login.Text, txt_senha.Text)
                    Else
                        sql = "update tb_usuarios SET login= ? where id_usuario='" & idlogado & "'"
                        rs = executar_com_parametros(sql, txt_login.Text)
                    End If

                    ' After a save the user must log in again: this form is hidden, the Login form
                    ' is shown, and then this form is closed.
                    MsgBox("Você será deslogado para confirmar as alterações!", MsgBoxStyle.Information, "ALTERAÇÃO DE DADOS")
                    Me.Hide()
                    Login.Show()
                    Me.Close()

                Else
                    MsgBox("Alterações Canceladas", MsgBoxStyle.Information, "ALTERAÇÃO DE DADOS")
                End If


            Else
                MsgBox("Sem Alterações", MsgBoxStyle.Information, "ALTERAÇÃO DE DADOS")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides all three employee panels (register, details, delete). The caller then shows the
    ''' single panel it needs.
    ''' </summary>
    Private Sub esconder_menus_funcionario()
        group_funcionario_cad.Visible = False
        group_funcionario_det.Visible = False
        group_funcionario_exc.Visible = False
    End Sub


    ''' <summary>
    ''' Empties the register fields and clears the role selection with index -1.
    ''' </summary>
    Private Sub limpar_campos_funcionario()
        txt_cpf_funcionario_cad.Text = ""
        txt_nome_funcionario_cad.Text = ""
        txt_login_funcionario_cad.Text = ""
        txt_senha_funcionario_cad.Text = ""

        cmb_cargo_funcionario_cad.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Keeps the two button sets mutually exclusive. True shows the three action buttons and hides
    ''' Back, and False does the reverse.
    ''' </summary>
    Private Sub alternar_visib_btn_funcionario(Optional mostrar_btns_gerais As Boolean = True)
        If mostrar_btns_gerais = True Then
            btn_cadastrar_funcionario.Visible = True
            btn_detalhes_funcionario.Visible = True
            btn_excluir_funcionario.Visible = True

            btn_voltar_funcionarios.Visible = False
        Else
            btn_cadastrar_funcionario.Visible = False
            btn_detalhes_funcionario.Visible = False
            btn_excluir_funcionario.Visible = False

            btn_voltar_funcionarios.Visible = True
        End If
    End Sub

    ' ABA FUNCIONARIO =========================================================================================================================================================================

    Private Sub btn_cadastrar_funcionario_Click(sender As Object, e As EventArgs) Handles btn_cadastrar_funcionario.Click
        ' Each action button follows the same order: hide every panel, swap the action buttons for
        ' Back, then show its own panel.
        esconder_menus_funcionario()
        alternar_visib_btn_funcionario(False)

        group_funcionario_cad.Visible = True
        txt_cpf_funcionario_cad.Focus()
    End Sub

    Private Sub btn_detalhes_funcionario_Click(sender As Object, e As EventArgs) Handles btn_detalhes_funcionario.Click
        esconder_menus_funcionario()
        alternar_visib_btn_funcionario(False)

        group_funcionario_det.Visible = True
    End Sub

    Private Sub btn_excluir_funcionario_Click(sender As Object, e As EventArgs) Handles btn_excluir_funcionario.Click
        esconder_menus_funcionario()
        alternar_visib_btn_funcionario(False)

        group_funcionario_exc.Visible = True
    End Sub

    ''' <summary>
    ''' Back only hides the panels and restores the buttons. Text typed in the register fields stays
    ''' there.
    ''' </summary>
    Private Sub btn_voltar_funcionarios_Click(sender As Object, e As EventArgs) Handles btn_voltar_funcionarios.Click
        esconder_menus_funcionario()
        alternar_visib_btn_funcionario(True)
    End Sub

    ' CADASTRAR
    Private Sub txt_cpf_funcionario_cad_LostFocus(sender As Object, e As EventArgs) Handles txt_cpf_funcionario_cad.LostFocus
        ' verificação de cpf ja existente
        sql = "select * from tb_usuarios where cpf=?"
        ' Checks for a duplicate CPF as soon as the field loses focus. A match clears the box and
        ' returns focus to it. An empty box is still searched and matches only rows with an empty
        ' cpf.
        rs = executar_com_parametros(sql, txt_cpf_funcionario_cad.Text)
        If rs.EOF = False Then
            MsgBox("CPF de usuário já cadastrado.", MsgBoxStyle.Information, "ATENÇÃO")
            txt_cpf_funcionario_cad.Text = ""
            txt_cpf_funcionario_cad.Focus()
        End If
    End Sub

    Private Sub txt_cpf_funcionario_cad_KeyDown(sender As Object, e As EventArgs) Handles txt_cpf_funcionario_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_nome_funcionario_cad_KeyDown(sender As Object, e As EventArgs) Handles txt_nome_funcionario_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_login_funcionario_cad_KeyDown(sender As Object, e As EventArgs) Handles txt_login_funcionario_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub txt_senha_funcionario_cad_KeyDown(sender As Object, e As EventArgs) Handles txt_senha_funcionario_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    Private Sub cmb_cargo_funcionario_cad_KeyDown(sender As Object, e As EventArgs) Handles cmb_cargo_funcionario_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' This handler serves both a double-click on the CPF box and the Cancel button, and either one
    ''' resets the whole register form.
    ''' </summary>
    Private Sub txt_cpf_funcionario_cad_DoubleClick(sender As Object, e As EventArgs) Handles txt_cpf_funcionario_cad.DoubleClick, btn_cancelar_funcionario_cad.Click
        limpar_campos_funcionario()
        txt_cpf_funcionario_cad.Focus()
    End Sub

    ''' <summary>
    ''' The role list is rebuilt from tb_cargos each time the combo gets focus, using column 1 as
    ''' the text. Clearing first stops items from being added twice.
    ''' </summary>
    Private Sub cmb_cargo_funcionario_cad_GotFocus(sender As Object, e As EventArgs) Handles cmb_cargo_funcionario_cad.GotFocus
        cmb_cargo_funcionario_cad.Items.Clear()
        sql = "select * from tb_cargos"
        rs = db.Execute(sql)

        Do Until rs.EOF
            cmb_cargo_funcionario_cad.Items.Add(rs(1).Value)
            rs.MoveNext()
        Loop
    End Sub
    Private Sub btn_confirmar_funcionario_cad_Click(sender As Object, e As EventArgs) Handles btn_confirmar_funcionario_cad.Click
        ' Name, login, password and role are required, but CPF is not checked here. Focus goes to
        ' the first empty field in that same order.
        If txt_nome_funcionario_cad.Text = "" Or txt_login_funcionario_cad.Text = "" Or txt_senha_funcionario_cad.Text = "" Or cmb_cargo_funcionario_cad.Text = "" Then
            MsgBox("Preencha todos os campos.", MsgBoxStyle.Information, "ATENÇÃO")

            If txt_nome_funcionario_cad.Text = "" Then
                txt_nome_funcionario_cad.Focus()
            ElseIf txt_login_funcionario_cad.Text = "" Then
                txt_login_funcionario_cad.Focus()
            ElseIf txt_senha_funcionario_cad.Text = "" Then
                txt_senha_funcionario_cad.Focus()
            ElseIf cmb_cargo_funcionario_cad.Text = "" Then
                cmb_cargo_funcionario_cad.Focus()
            End If
        Else

            ' CPF is checked again just before the insert, so a duplicate entered after the
            ' LostFocus check is still refused.
            sql = "select * from tb_usuarios where cpf=?"
            rs = executar_com_parametros(sql, txt_cpf_funcionario_cad.Text)
            If rs.EOF = False Then
                MsgBox("CPF de usuário já cadastrado.", MsgBoxStyle.Information, "ATENÇÃO")
                txt_cpf_funcionario_cad.Text = ""
                txt_cpf_funcionario_cad.Focus()
            Else
                ' The role is stored as its id, looked up by the chosen role name in a subquery,
                ' and every new user starts with status 'ativo'. The five values are bound in the
                ' order nome, login, senha, cargo, cpf to match the placeholders.
                sql = "insert into tb_usuarios (nome, login, senha, cargo, status, cpf) values(?,?,?,(select id_cargo from tb_cargos where cargo=?),'ativo',?)"
                rs = executar_com_parametros(sql, txt_nome_funcionario_cad.Text, txt_login_funcionario_cad.Text, txt_senha_funcionario_cad.Text, cmb_cargo_funcionario_cad.Text, txt_cpf_funcionario_cad.Text)

                MsgBox("Usuário cadastrado com sucesso.", MsgBoxStyle.Information, "INFORMAÇÃO")
                limpar_campos_funcionario()
                txt_cpf_funcionario_cad.Focus()
            End If
        End If

    End Sub


    ' DETALHES
    Private Sub cmb_ordenar_funcionario_det_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_ordenar_funcionario_det.SelectedIndexChanged
        ' The info panel is hidden because the grid is about to be reloaded and the shown employee
        ' may no longer be selected.
        group_infos_funcionario_det.Visible = False

        ' The combo text becomes the ORDER BY column. "Nome" sorts by itself, and any other choice
        ' adds nome as a tiebreaker. For example, a choice of Cargo gives "order by Cargo, nome".
        If cmb_ordenar_funcionario_det.Text = "Nome" Then
            sql = "SELECT tb_usuarios.id_usuario, tb_usuarios.nome, tb_cargos.cargo, tb_usuarios.status FROM tb_usuarios INNER JOIN tb_cargos ON tb_usuarios.cargo = tb_cargos.id_cargo order by " & cmb_ordenar_funcionario_det.Text & ""
        Else
            sql = "SELECT tb_usuarios.id_usuario, tb_usuarios.nome, tb_cargos.cargo, tb_usuarios.status FROM tb_usuarios INNER JOIN tb_cargos ON tb_usuarios.cargo = tb_cargos.id_cargo order by " & cmb_ordenar_funcionario_det.Text & ", nome"
        End If

        rs = db.Execute(sql)
        dgv_funcionario_det.DefaultCellStyle.Font = New Font("Xolonium", 9)
        With dgv_funcionario_det
            .Rows.Clear()
            ' Rows are added positionally as id, nome, cargo, status, so the grid's column order
            ' has to match this select list.
            Do Until rs.EOF
                .Rows.Add(rs(0).Value, rs(1).Value, rs(2).Value, rs(3).Value)
                rs.MoveNext()
            Loop
        End With
    End Sub

    Private Sub dgv_funcionario_det_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_funcionario_det.CellDoubleClick
        ' A double-click on the header row gives RowIndex -1, which is skipped.
        If e.RowIndex >= 0 Then
            ' The sales labels are hidden first so a count from an earlier Vendedor row does not
            ' stay on screen for other roles.
            lbl_titulo_vendas_funcionario_det.Visible = False
            lbl_vendas_funcionario_det.Visible = False

            group_infos_funcionario_det.Visible = True
            lbl_id_funcionario_det.Text = dgv_funcionario_det.Rows(e.RowIndex).Cells("col_id").Value.ToString
            lbl_nome_funcionario_det.Text = dgv_funcionario_det.Rows(e.RowIndex).Cells("col_nome").Value.ToString
            ' The status button's caption shows the current status.
            ' btn_status_funcionario_det_Click uses that caption to decide the new value.
            btn_status_funcionario_det.Text = dgv_funcionario_det.Rows(e.RowIndex).Cells("col_status").Value.ToString

            Dim cargo_verificador As String = dgv_funcionario_det.Rows(e.RowIndex).Cells("col_cargo").Value.ToString
            ' Sales are counted only for the Vendedor role, by walking every tb_venda_vendedor row
            ' whose vendedor matches the id and adding 1 per row.
            If cargo_verificador = "Vendedor" Then
                Dim qnt_vendas As Integer = 0

                sql = "SELECT * FROM tb_venda_vendedor WHERE vendedor =" & Int(dgv_funcionario_det.Rows(e.RowIndex).Cells("col_id").Value.ToString()) & ""
                rs = db.Execute(sql)
                Do Until rs.EOF
                    qnt_vendas = qnt_vendas + 1
                    rs.MoveNext()
                Loop

                lbl_titulo_vendas_funcionario_det.Visible = True
                lbl_vendas_funcionario_det.Visible = True
                lbl_vendas_funcionario_det.Text = qnt_vendas.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Flips the status between "ativo" and "inativo", and any caption other than "ativo" becomes
    ''' "ativo". The id comes from lbl_id_funcionario_det, so a row must have been double-clicked
    ''' first.
    ''' </summary>
    Private Sub btn_status_funcionario_det_Click(sender As Object, e As EventArgs) Handles btn_status_funcionario_det.Click
        If btn_status_funcionario_det.Text = "ativo" Then
            btn_status_funcionario_det.Text = "inativo"
        Else
            btn_status_funcionario_det.Text = "ativo"
        End If

        sql = "update tb_usuarios SET status= '" & btn_status_funcionario_det.Text & "' where id_usuario='" & Int(lbl_id_funcionario_det.Text) & "'"
        rs = db.Execute(sql)

        ' The grid is reloaded with the same ordering rule as the sort combo so the new status
        ' shows in place.
        If cmb_ordenar_funcionario_det.Text = "Nome" Then
            sql = "SELECT tb_usuarios.id_usuario, tb_usuarios.nome, tb_cargos.cargo, tb_usuarios.status FROM tb_usuarios INNER JOIN tb_cargos ON tb_usuarios.cargo = tb_cargos.id_cargo order by " & cmb_ordenar_funcionario_det.Text & ""
        Else
            sql = "SELECT tb_usuarios.id_usuario, tb_usuarios.nome, tb_cargos.cargo, tb_usuarios.status FROM tb_usuarios INNER JOIN tb_cargos ON tb_usuarios.cargo = tb_cargos.id_cargo order by " & cmb_ordenar_funcionario_det.Text & ", nome"
        End If

        rs = db.Execute(sql)
        dgv_funcionario_det.DefaultCellStyle.Font = New Font("Xolonium", 9)
        With dgv_funcionario_det
            .Rows.Clear()
            Do Until rs.EOF
                .Rows.Add(rs(0).Value, rs(1).Value, rs(2).Value, rs(3).Value)
                rs.MoveNext()
            Loop
        End With
    End Sub

    ' EXCLUIR
    Private Sub cmb_procurar_funcionario_exc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_procurar_funcionario_exc.SelectedIndexChanged
        ' Choosing a search type resets the search box and hides any earlier result. The box is
        ' then enabled and focused.
        txtm_procurar_funcionario_exc.Text = ""
        group_infos_funcionario_exc.Visible = False

        ' Index 0 searches by CPF with a digit mask, and index 1 searches by name with no mask.
        ' The messages in the search handler below depend on this order.
        If cmb_procurar_funcionario_exc.SelectedIndex = 0 Then
            txtm_procurar_funcionario_exc.Mask = "999,999,999-99"
        ElseIf cmb_procurar_funcionario_exc.SelectedIndex = 1 Then
            txtm_procurar_funcionario_exc.Mask = ""
        End If

        txtm_procurar_funcionario_exc.Enabled = True
        txtm_procurar_funcionario_exc.Focus()
    End Sub
    Private Sub txtm_procurar_funcionario_exc_LostFocus(sender As Object, e As EventArgs) Handles txtm_procurar_funcionario_exc.LostFocus
        ' An empty box is skipped. Under a culture that uses "." as the group separator, the empty
        ' CPF mask reads "   .   .   -", which also counts as empty here and in the delete
        ' handler.
        If txtm_procurar_funcionario_exc.Text <> "" And txtm_procurar_funcionario_exc.Text <> "   .   .   -" Then
            ' The combo's item text is used directly as the WHERE column, so each item must be a
            ' column name, while the search value is bound as a parameter. Only the first match by
            ' id_usuario is shown.
            sql = "SELECT tb_usuarios.id_usuario, tb_usuarios.nome, tb_cargos.cargo, tb_usuarios.status FROM tb_usuarios INNER JOIN tb_cargos ON tb_usuarios.cargo = tb_cargos.id_cargo where " & cmb_procurar_funcionario_exc.Text & " = ? order by tb_usuarios.id_usuario"
            rs = executar_com_parametros(sql, txtm_procurar_funcionario_exc.Text)
            If rs.EOF = False Then
                lbl_nome_funcionario_exc.Text = rs(1).Value
                lbl_cargo_funcionario_exc.Text = rs(2).Value
                lbl_status_funcionario_exc.Text = rs(3).Value
                group_infos_funcionario_exc.Visible = True
            Else
                ' A miss suggests trying the other search type and clears the box.
                If cmb_procurar_funcionario_exc.SelectedIndex = 0 Then
                    MsgBox("Usuário não cadastrado." & vbNewLine & "Tente novamente procurando por Nome.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
                ElseIf cmb_procurar_funcionario_exc.SelectedIndex = 1 Then
                    MsgBox("Usuário não cadastrado." & vbNewLine & "Tente novamente procurando por CPF.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
                End If
                txtm_procurar_funcionario_exc.Text = ""
            End If
        End If
    End Sub

    Private Sub txtm_procurar_funcionario_exc_KeyDown(sender As Object, e As EventArgs) Handles txtm_procurar_funcionario_exc.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' Deleting takes the same search value, a Yes/No confirmation, and the logged-in user's own
    ''' password.
    ''' </summary>
    Private Sub btn_confirmar_funcionario_exc_Click(sender As Object, e As EventArgs) Handles btn_confirmar_funcionario_exc.Click
        If txtm_procurar_funcionario_exc.Text = "" Or txtm_procurar_funcionario_exc.Text = "   .   .   -" Then
            MsgBox("O campo de pesquisa está vazio", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ATENÇÃO")
            txtm_procurar_funcionario_exc.Focus()
        Else

            resp = MsgBox("Deseja realmente excluir este funcionário?" & vbNewLine & "Esta ação não terá volta.", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "EXCLUINDO")
            If resp = MsgBoxResult.Yes Then
                ' The typed password is checked against the logged-in user's row. An empty reply,
                ' such as from Cancel, is checked like any other password.
                Dim senha_confirmadora As String = InputBox("Por motivos de segurança digite sua senha de acesso para concluir a ação:", "EXCLUINDO")

                sql = "select * from tb_usuarios where senha=? and id_usuario='" & idlogado & "'"
                rs = executar_com_parametros(sql, senha_confirmadora)
                If rs.EOF = False Then
                    ' Ordering by id_usuario with limit 1 removes the same first match that the
                    ' search showed, even when several rows share the value.
                    sql = "delete from tb_usuarios where " & cmb_procurar_funcionario_exc.Text & " = ? order by id_usuario limit 1"
                    rs = executar_com_parametros(sql, txtm_procurar_funcionario_exc.Text)
                    MsgBox("Exclusão realizada.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "EXCLUINDO")
                    ' Setting index -1 fires the search-type handler, which clears the box and
                    ' hides the info panel but also re-enables the box. That is why the box is
                    ' disabled again right after.
                    cmb_procurar_funcionario_exc.SelectedIndex = -1
                    txtm_procurar_funcionario_exc.Enabled = False
                Else
                    MsgBox("Senha Inválida! Ação cancelada.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "EXCLUINDO")
                End If
            Else
                MsgBox("Ação cancelada.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "EXCLUINDO")
            End If
        End If
    End Sub
    ' END ABA FUNCIONARIO =========================================================================================================================================================================


    ' ABA CLIENTES =========================================================================================================================================================================
    Private Sub esconder_menus_clientes()
        ' Hides both client panels, register and details, so the caller can show one.
        group_clientes_cad.Visible = False
        group_clientes_det.Visible = False
    End Sub


    Private Sub limpar_campos_clientes_cad()
        txt_cpf_clientes_cad.Text = ""
        txt_nome_clientes_cad.Text = ""

        ' The birth date picker returns to today's date as its empty state.
        datanasc_clientes_cad.Value = Date.Today
    End Sub

    ''' <summary>
    ''' Works like the employee version: True shows Register and Details and hides Back, and False
    ''' does the reverse.
    ''' </summary>
    Public Sub alternar_visib_btn_clientes(Optional mostrar_btns_gerais As Boolean = True)
        If mostrar_btns_gerais = True Then
            btn_cadastrar_clientes.Visible = True
            btn_detalhes_clientes.Visible = True

            btn_voltar_clientes.Visible = False
        Else
            btn_cadastrar_clientes.Visible = False
            btn_detalhes_clientes.Visible = False

            btn_voltar_clientes.Visible = True
        End If
    End Sub

    Private Sub btn_voltar_clientes_Click(sender As Object, e As EventArgs) Handles btn_voltar_clientes.Click
        ' Leaving the details panel clears its grid and hides the info section, so it opens empty
        ' next time. Register fields are left as typed.
        If group_clientes_det.Visible = True Then
            dgv_clientes_det.Rows.Clear()
            group_infos_clientes_det.Visible = False
        End If

        esconder_menus_clientes()
        alternar_visib_btn_clientes(True)
    End Sub

    Private Sub btn_cadastrar_clientes_Click(sender As Object, e As EventArgs) Handles btn_cadastrar_clientes.Click
        ' Follows the same order as the employee tab: hide the panels, swap in Back, then show the
        ' register panel.
        esconder_menus_clientes()
        alternar_visib_btn_clientes(False)
        group_clientes_cad.Visible = True
    End Sub

    Private Sub txt_cpf_clientes_cad_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_cpf_clientes_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ' ABA CLIENTES =========================================================================================================================================================================


End Class
