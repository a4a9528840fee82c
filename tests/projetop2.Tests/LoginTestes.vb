Public Class LoginTestes
    Inherits TesteDoPrograma

    <Fact>
    Public Sub J0_o_inicio_abre_o_Login_e_o_programa_vive_enquanto_ha_janela()
        Dim vistas As New List(Of String)
        Dim relogio As New Timer With {.Interval = 300}
        AddHandler relogio.Tick,
            Sub()
                vistas.Add(String.Join(",", Visiveis()))
                If vistas.Count = 1 Then
                    Entrar("admin", "admin")
                ElseIf vistas.Count = 3 Then
                    relogio.Stop()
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

End Class
