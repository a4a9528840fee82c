' Main menu window: each section button, whether its label or its image, shows exactly one of five
' group panels, while hover handlers give visual feedback by swapping images or label colours.
' Every section click first checks whether its own panel is already visible; only if it is hidden
' does it call esconder_grupos to hide all five groups and then show its own. So repeated clicks
' on the open section keep its current inner state. The close button ends the whole application,
' while logout hides this form, shows Login and then closes this form.
Partial Public Class Gerencia
    Inherits System.Windows.Forms.Form

    Private Sub img_btn_fechar_Click(sender As Object, e As EventArgs) Handles img_btn_fechar.Click
        ' End runs right after Close and stops the whole process, so any other open or hidden form
        ' also goes away.
        Me.Close() :  End
    End Sub
    Private Sub img_btn_fechar_MouseEnter(sender As Object, e As EventArgs) Handles img_btn_fechar.MouseEnter
        ' MouseEnter sets the hover image and MouseLeave puts back the normal one, so the two
        ' handlers must stay paired.
        img_btn_fechar.BackgroundImage = My.Resources.fechar_v
    End Sub
    Private Sub img_btn_fechar_MouseLeave(sender As Object, e As EventArgs) Handles img_btn_fechar.MouseLeave
        img_btn_fechar.BackgroundImage = My.Resources.fechar
    End Sub
    Private Sub img_btn_minimizar_Click(sender As Object, e As EventArgs) Handles img_btn_minimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub img_btn_minimizar_MouseEnter(sender As Object, e As EventArgs) Handles img_btn_minimizar.MouseEnter
        img_btn_minimizar.BackgroundImage = My.Resources.minimizar_b
    End Sub
    Private Sub img_btn_minimizar_MouseLeave(sender As Object, e As EventArgs) Handles img_btn_minimizar.MouseLeave
        img_btn_minimizar.BackgroundImage = My.Resources.minimizar
    End Sub

    ''' <summary>
    ''' This resets only the five top-level groups; sub-panels such as group_produtos_det and
    ''' group_produtos_cad keep their own visibility.
    ''' </summary>
    Private Sub esconder_grupos()

        group_usuario.Visible = False
        group_funcionario.Visible = False
        group_clientes.Visible = False
        group_produtos.Visible = False
        group_relatorios.Visible = False

    End Sub

    ''' <summary>
    ''' One handler serves both the label and its icon, so a click on either acts the same.
    ''' </summary>
    Private Sub lbl_usuario_Click(sender As Object, e As EventArgs) Handles lbl_usuario.Click, img_btn_usuario.Click

        If group_usuario.Visible = False Then
            Call esconder_grupos()
            group_usuario.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Hovering the icon also highlights the label, because both controls route to these handlers.
    ''' </summary>
    Private Sub lbl_usuario_MouseEnter(sender As Object, e As EventArgs) Handles lbl_usuario.MouseEnter, img_btn_usuario.MouseEnter
        lbl_usuario.BackColor = Color.Silver
    End Sub
    Private Sub lbl_usuario_MouseLeave(sender As Object, e As EventArgs) Handles lbl_usuario.MouseLeave, img_btn_usuario.MouseLeave
        lbl_usuario.BackColor = Color.White
    End Sub

    Private Sub lbl_cad_usuarios_Click(sender As Object, e As EventArgs) Handles img_btn_cad_usuarios.Click, lbl_cad_usuarios.Click

        If group_funcionario.Visible = False Then
            Call esconder_grupos()
            group_funcionario.Visible = True
            ' The sub-menu reset runs only when the section is entered from another one, never
            ' when it is already open.
            Call esconder_menus_funcionario()
            ' alternar_visib_btn_funcionario(True) is called only while btn_voltar_funcionarios is
            ' showing.
            If btn_voltar_funcionarios.Visible = True Then
                Call alternar_visib_btn_funcionario(True)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Only the label is wired for hover here, so hovering img_btn_cad_usuarios changes no colour.
    ''' </summary>
    Private Sub lbl_cad_usuarios_MouseEnter(sender As Object, e As EventArgs) Handles lbl_cad_usuarios.MouseEnter
        lbl_cad_usuarios.BackColor = Color.Silver
    End Sub
    Private Sub lbl_cad_usuarios_MouseLeave(sender As Object, e As EventArgs) Handles lbl_cad_usuarios.MouseLeave
        lbl_cad_usuarios.BackColor = Color.White
    End Sub

    Private Sub lbl_clients_Click(sender As Object, e As EventArgs) Handles img_btn_clients.Click, lbl_clients.Click

        If group_clientes.Visible = False Then
            Call esconder_grupos()
            ' Unlike the employee section, the client sub-menus are reset before the group becomes
            ' visible.
            Call esconder_menus_clientes()
            group_clientes.Visible = True
        End If

    End Sub
    Private Sub lbl_clients_MouseEnter(sender As Object, e As EventArgs) Handles lbl_clients.MouseEnter
        lbl_clients.BackColor = Color.Silver
    End Sub
    Private Sub lbl_clients_MouseLeave(sender As Object, e As EventArgs) Handles lbl_clients.MouseLeave
        lbl_clients.BackColor = Color.White
    End Sub

    Private Sub lbl_products_Click(sender As Object, e As EventArgs) Handles lbl_products.Click, img_btn_products.Click

        If group_produtos.Visible = False Then
            Call esconder_grupos()
            group_produtos.Visible = True
            ' On entering the products section, its detail panel is shown and its registration
            ' panel is hidden, so it always opens on details.
            group_produtos_det.Visible = True
            group_produtos_cad.Visible = False
        End If

    End Sub
    Private Sub lbl_products_MouseEnter(sender As Object, e As EventArgs) Handles lbl_products.MouseEnter
        lbl_products.BackColor = Color.Silver
    End Sub
    Private Sub lbl_products_MouseLeave(sender As Object, e As EventArgs) Handles lbl_products.MouseLeave
        lbl_products.BackColor = Color.White
    End Sub

    Private Sub lbl_reports_Click(sender As Object, e As EventArgs) Handles lbl_reports.Click, img_btn_reports.Click

        If group_relatorios.Visible = False Then
            Call esconder_grupos()
            group_relatorios.Visible = True
        End If

    End Sub
    Private Sub lbl_reports_MouseEnter(sender As Object, e As EventArgs) Handles lbl_reports.MouseEnter
        lbl_reports.BackColor = Color.Silver
    End Sub
    Private Sub lbl_reports_MouseLeave(sender As Object, e As EventArgs) Handles lbl_reports.MouseLeave
        lbl_reports.BackColor = Color.White
    End Sub

    Private Sub lbl_logout_Click(sender As Object, e As EventArgs) Handles lbl_logout.Click, img_btn_logout.Click

        ' The Yes/No answer is kept in resp, and only vbYes goes on to logout.
        resp = MsgBox("Deseja fazer Logout?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "LOGOUT")

        If resp = vbYes Then
            ' Hiding first and showing Login before Close moves the user to the login screen, and
            ' a No answer leaves this form untouched.
            Me.Hide()
            Login.Show()
            Me.Close()
        End If

    End Sub

End Class
