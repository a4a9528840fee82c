' Runs the client, product and sales-report screens of the form: each handler that queries builds
' a SQL string, runs it with db.Execute and walks the recordset with EOF and MoveNext to fill a
' grid or labels. The form-level sql, rs and ts fields are shared by all these handlers. rs holds
' the outer query, and ts holds the per-row inner query wherever two loops nest, so reassigning rs
' discards the rows being read. Client registration checks the CPF before inserting. Product
' registration inserts the product, then reads back the newest id to create its stock row. The
' report sums the sales in a date range and lists each sale's items.
Partial Public Class Gerencia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each backslash and each single quote so the text can sit inside a quoted SQL
    ''' literal, and turns Nothing into an empty string; for example O'Brien becomes O''Brien and
    ''' a\b becomes a\\b.
    ''' </summary>
    Private Function texto_sql(valor As String) As String
        Return If(valor, "").Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Both key handlers pass the event unchanged to the shared Enter_KeyDown handler.
    ''' </summary>
    Private Sub txt_nome_clientes_cad_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_nome_clientes_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub
    Private Sub datanasc_clientes_cad_KeyDown(sender As Object, e As KeyEventArgs) Handles datanasc_clientes_cad.KeyDown
        Enter_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' The string compared here is the mask's blank pattern, so the lookup only runs once something
    ''' was typed; a CPF already in tb_clientes empties the box and returns focus to it.
    ''' </summary>
    Private Sub txt_cpf_clientes_cad_LostFocus(sender As Object, e As EventArgs) Handles txt_cpf_clientes_cad.LostFocus
        If txt_cpf_clientes_cad.Text <> "   .   .   -" Then
            sql = "Select * from tb_clientes where cpf='" & txt_cpf_clientes_cad.Text & "'"
            rs = db.Execute(sql)

            If rs.EOF <> True Then
                MsgBox("Cliente já cadastrado.", MsgBoxStyle.Information, "ATENÇÃO")
                txt_cpf_clientes_cad.Text = ""
                txt_cpf_clientes_cad.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both a double-click on the CPF box and the cancel button, clearing the
    ''' client fields either way.
    ''' </summary>
    Private Sub txt_cpf_clientes_cad_DoubleClick(sender As Object, e As EventArgs) Handles txt_cpf_clientes_cad.DoubleClick, btn_cancelar_clientes_cad.Click
        limpar_campos_clientes_cad()
        txt_cpf_clientes_cad.Focus()
    End Sub

    ''' <summary>
    ''' When both fields are empty, focus goes to the CPF box first; the duplicate check is repeated
    ''' here so this handler reaches the insert only for a CPF not found in tb_clientes.
    ''' </summary>
    Private Sub btn_confirmar_clientes_cad_Click(sender As Object, e As EventArgs) Handles btn_confirmar_clientes_cad.Click
        If txt_cpf_clientes_cad.Text = "   .   .   -" Or txt_nome_clientes_cad.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "ATENÇÃO")

            If txt_cpf_clientes_cad.Text = "   .   .   -" Then
                txt_cpf_clientes_cad.Focus()
            ElseIf txt_nome_clientes_cad.Text = "" Then
                txt_nome_clientes_cad.Focus()
            End If

        Else
            sql = "Select * from tb_clientes where cpf='" & txt_cpf_clientes_cad.Text & "'"
            rs = db.Execute(sql)

            If rs.EOF <> True Then
                MsgBox("Cliente já cadastrado.", MsgBoxStyle.Information, "ATENÇÃO")
                limpar_campos_clientes_cad()
                txt_cpf_clientes_cad.Focus()
            Else
                ' For example, 05/03/1990 becomes "1990-03-05" for the insert.
                Dim dataFormatada = datanasc_clientes_cad.Value.ToString("yyyy-MM-dd")
                ' The name goes through texto_sql so a quote in it does not end the literal; the
                ' date is already in the fixed yyyy-MM-dd form.
                sql = "insert into tb_clientes (cpf, nome, data_nasc) values('" & txt_cpf_clientes_cad.Text & "', '" & texto_sql(txt_nome_clientes_cad.Text) & "', '" & dataFormatada & "')"
                rs = db.Execute(sql)
                MsgBox("Cliente cadastrado.", MsgBoxStyle.Information, "INFORMAÇÃO")
                limpar_campos_clientes_cad()
                txt_cpf_clientes_cad.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the other client menus and buttons before showing the details group, so only that
    ''' panel is visible.
    ''' </summary>
    Private Sub btn_detalhes_clientes_Click(sender As Object, e As EventArgs) Handles btn_detalhes_clientes.Click
        esconder_menus_clientes()
        alternar_visib_btn_clientes(False)
        group_clientes_det.Visible = True
    End Sub

    ''' <summary>
    ''' Rebuilds the client summary: for each client row, a nested query on ts counts that client's
    ''' rows in tb_venda_cliente, and the grid gets field 0, field 2 and the count. Option 0 sorts
    ''' column 1 ascending; any other option sorts the count column descending, so clients with 3
    ''' and 5 sales list the one with 5 first.
    ''' </summary>
    Private Sub cmb_ordenar_clientes_det_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_ordenar_clientes_det.SelectedIndexChanged
        ' The detail panel is hidden because the rows it described are cleared below.
        group_infos_clientes_det.Visible = False
        With dgv_clientes_det
            dgv_clientes_det.DefaultCellStyle.Font = New Font("Xolonium", 9)
            .Rows.Clear()
            Dim total As Integer

            sql = "select * from tb_clientes"
            rs = db.Execute(sql)
            While Not rs.EOF
                sql = "select * from tb_venda_cliente where cliente=" & rs.Fields(0).Value & ""

                ts = db.Execute(sql)
                ' Reset for each client, otherwise the counts would accumulate across clients.
                total = 0
                While Not ts.EOF
                    total = total + 1

                    ts.MoveNext()
                End While

                .Rows.Add(rs.Fields(0).Value, rs.Fields(2).Value, total)

                rs.MoveNext()
            End While

            If cmb_ordenar_clientes_det.SelectedIndex = 0 Then
                .Sort(.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            Else
                .Sort(.Columns(2), System.ComponentModel.ListSortDirection.Descending)
            End If
        End With
    End Sub

    ''' <summary>
    ''' The header row has RowIndex -1 and is ignored. Only the newest sale is shown, chosen by
    ''' ordering venda descending with LIMIT 1; a client with no sale gets an empty item grid and
    ''' "N/D".
    ''' </summary>
    Private Sub dgv_clientes_det_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_clientes_det.CellDoubleClick
        If e.RowIndex >= 0 Then
            group_infos_clientes_det.Visible = True
            lbl_id_clientes_det.Text = dgv_clientes_det.Rows(e.RowIndex).Cells("col_id_cliente").Value.ToString
            lbl_nome_clientes_det.Text = dgv_clientes_det.Rows(e.RowIndex).Cells("col_nome_cliente").Value.ToString

            ' The id cell's text is converted to a number with Int before being placed in the
            ' query.
            sql = "SELECT * FROM tb_venda_cliente WHERE cliente =" & Int(dgv_clientes_det.Rows(e.RowIndex).Cells("col_id_cliente").Value.ToString) & " order by venda DESC LIMIT 1"
            rs = db.Execute(sql)
            If rs.EOF <> True Then
                With dgv_infos_clientes_det
                    dgv_infos_clientes_det.DefaultCellStyle.Font = New Font("Xolonium", 9)

                    ' Field 0 is read as the sale id for both the label and the item query, and
                    ' must be read before rs is replaced below.
                    lbl_id_compra_clientes_det.Text = "ID " & rs.Fields(0).Value.ToString

                    sql = "SELECT tb_produtos.nome, tb_descricao_venda.quantidade FROM tb_descricao_venda INNER JOIN tb_produtos ON tb_descricao_venda.produto = tb_produtos.id_produto  WHERE venda =" & rs.Fields(0).Value & ""

                    ' From here rs holds the item rows and the sale row is gone, which is why
                    ' field 0 was read above.
                    rs = db.Execute(sql)

                    .Rows.Clear()
                    While Not rs.EOF
                        .Rows.Add(rs.Fields(0).Value, rs.Fields(1).Value)

                        rs.MoveNext()
                    End While
                End With
            Else
                dgv_infos_clientes_det.Rows.Clear()
                lbl_id_compra_clientes_det.Text = "N/D"
            End If
        End If
    End Sub

    ''' <summary>
    ''' 1 shows the details panel, 2 shows the registration panel; any other value leaves both
    ''' panels as they are.
    ''' </summary>
    Private Sub alternar_menus_produtos(mostrar_qual As Integer)
        If mostrar_qual = 1 Then
            group_produtos_det.Visible = True
            group_produtos_cad.Visible = False
        ElseIf mostrar_qual = 2 Then
            group_produtos_det.Visible = False
            group_produtos_cad.Visible = True
        End If
    End Sub

    Private Sub limpar_campos_cad_produto()
        txt_nomeproduto_produtos_cad.Text = ""
        txt_tipo_produtos_cad.Text = ""
        txt_marca_produtos_cad.Text = ""
        txt_categoria_produtos_cad.Text = ""
        txt_unidades_produtos_cad.Text = ""
        txt_preco_produtos_cad.Text = ""
    End Sub

    Private Sub btn_voltar_produtos_cad_Click(sender As Object, e As EventArgs) Handles btn_voltar_produtos_cad.Click
        alternar_menus_produtos(1)
        limpar_campos_cad_produto()
    End Sub

    Private Sub btn_adicionar_produtos_det_Click(sender As Object, e As EventArgs) Handles btn_adicionar_produtos_det.Click
        alternar_menus_produtos(2)
    End Sub

    ''' <summary>
    ''' Empty fields are reported first, with focus on the first empty one in form order. Int is
    ''' called only to test that units and price parse as numbers: it throws on non-numeric text,
    ''' which shows the message and exits before any insert, and its result is discarded.
    ''' </summary>
    Private Sub btn_registrar_produtos_cad_Click(sender As Object, e As EventArgs) Handles btn_registrar_produtos_cad.Click
        If txt_nomeproduto_produtos_cad.Text = "" Or txt_tipo_produtos_cad.Text = "" Or txt_marca_produtos_cad.Text = "" Or txt_categoria_produtos_cad.Text = "" Or txt_unidades_produtos_cad.Text = "" Or txt_preco_produtos_cad.Text = "" Then
            MsgBox("Preencha todos os campos.", MsgBoxStyle.Information, "ATENÇÃO")

            If txt_nomeproduto_produtos_cad.Text = "" Then
                txt_nomeproduto_produtos_cad.Focus()
            ElseIf txt_tipo_produtos_cad.Text = "" Then
                txt_tipo_produtos_cad.Focus()
            ElseIf txt_marca_produtos_cad.Text = "" Then
                txt_marca_produtos_cad.Focus()
            ElseIf txt_categoria_produtos_cad.Text = "" Then
                txt_categoria_produtos_cad.Focus()
            ElseIf txt_unidades_produtos_cad.Text = "" Then
                txt_unidades_produtos_cad.Focus()
            ElseIf txt_preco_produtos_cad.Text = "" Then
                txt_preco_produtos_cad.Focus()
            End If
        Else
            Try
                Int(txt_unidades_produtos_cad.Text)
            Catch ex As Exception
                MsgBox("Unidades precisa ser um valor númerico.", MsgBoxStyle.Information, "ATENÇÃO")
                txt_unidades_produtos_cad.Focus()
                Exit Sub
            End Try
            Try
                Int(txt_preco_produtos_cad.Text)
            Catch ex As Exception
                MsgBox("Preço precisa ser um valor númerico.", MsgBoxStyle.Information, "ATENÇÃO")
                txt_preco_produtos_cad.Focus()
                Exit Sub
            End Try
            ' The price is formatted with two decimals and no group separators, then any comma
            ' becomes a dot; under a comma-decimal culture "12,5" becomes "12,50" and then
            ' "12.50".
            sql = "insert into tb_produtos (nome, tipo, marca, categoria, preco) values('" & texto_sql(txt_nomeproduto_produtos_cad.Text) & "', '" & texto_sql(txt_tipo_produtos_cad.Text) & "', '" & texto_sql(txt_marca_produtos_cad.Text) & "', '" & texto_sql(txt_categoria_produtos_cad.Text) & "', " & FormatNumber(txt_preco_produtos_cad.Text, 2, , , TriState.False).Replace(",", ".") & ")"
            rs = db.Execute(sql)

            ' The stock row takes the id of the highest-numbered product, which this code treats
            ' as the one just inserted, so this query must follow the insert directly.
            sql = "select * from tb_produtos order by id_produto DESC LIMIT 1"
            rs = db.Execute(sql)

            ' The stock quantity is the units text passed through Int, so a fractional entry is
            ' truncated.
            sql = "insert into tb_estoque (produto, quantidade) values(" & rs.Fields(0).Value & "," & Int(txt_unidades_produtos_cad.Text) & ")"
            rs = db.Execute(sql)

            MsgBox("Produto Registrado com Sucesso.", MsgBoxStyle.Information, "INFORMAÇÃO")
            limpar_campos_cad_produto()
            txt_nomeproduto_produtos_cad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The text "**" lists every product; any other text matches names containing it, since it is
    ''' wrapped in % on both sides.
    ''' </summary>
    Private Sub btn_pesquisar_produtos_det_Click(sender As Object, e As EventArgs) Handles btn_pesquisar_produtos_det.Click
        dgv_lista_produtos_det.DefaultCellStyle.Font = New Font("Xolonium", 9)
        If txt_pesquisar_produtos_det.Text = "**" Then
            sql = "Select tb_produtos.id_produto, tb_produtos.nome, tb_produtos.tipo, tb_produtos.marca, tb_produtos.categoria, tb_produtos.preco, tb_estoque.quantidade  from tb_produtos inner join tb_estoque on tb_produtos.id_produto = tb_estoque.produto"

        Else
            sql = "Select tb_produtos.id_produto, tb_produtos.nome, tb_produtos.tipo, tb_produtos.marca, tb_produtos.categoria, tb_produtos.preco, tb_estoque.quantidade  from tb_produtos inner join tb_estoque on tb_produtos.id_produto = tb_estoque.produto WHERE nome Like '%" & texto_sql(txt_pesquisar_produtos_det.Text) & "%'"
        End If

        rs = db.Execute(sql)

        With dgv_lista_produtos_det
            .Rows.Clear()
            While Not rs.EOF
                .Rows.Add(rs.Fields(0).Value, rs.Fields(1).Value, rs.Fields(2).Value, rs.Fields(3).Value, rs.Fields(4).Value, FormatNumber(rs.Fields(5).Value, 2), rs.Fields(6).Value)

                rs.MoveNext()
            End While

            ' Combo index i sorts grid column i+1, so column 0 is never a sort key; with nothing
            ' selected (-1) the grid sorts by column 1. For example, index 2 sorts column 3.
            If cmb_ordenar_produtos_det.SelectedIndex = -1 Then
                .Sort(.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            Else
                .Sort(.Columns(cmb_ordenar_produtos_det.SelectedIndex + 1), System.ComponentModel.ListSortDirection.Ascending)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Applies the same index-to-column mapping to the rows already loaded, without querying again.
    ''' </summary>
    Private Sub cmb_ordenar_produtos_det_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_ordenar_produtos_det.SelectedIndexChanged
        If cmb_ordenar_produtos_det.SelectedIndex = -1 Then
            dgv_lista_produtos_det.Sort(dgv_lista_produtos_det.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Else
            dgv_lista_produtos_det.Sort(dgv_lista_produtos_det.Columns(cmb_ordenar_produtos_det.SelectedIndex + 1), System.ComponentModel.ListSortDirection.Ascending)

        End If
    End Sub

    ''' <summary>
    ''' Changing either date clears the results and hides the subtotal, so the totals from an
    ''' earlier range are not shown for the new one.
    ''' </summary>
    Private Sub data_inicio_relatorios_ValueChanged(sender As Object, e As EventArgs) Handles data_inicio_relatorios.ValueChanged
        dgv_produtos_vendidos_relatorios.Rows.Clear()
        lbl_subtotal_relatorios.Visible = False
    End Sub

    Private Sub data_fim_relatorios_ValueChanged(sender As Object, e As EventArgs) Handles data_fim_relatorios.ValueChanged
        dgv_produtos_vendidos_relatorios.Rows.Clear()
        lbl_subtotal_relatorios.Visible = False
    End Sub

    ''' <summary>
    ''' BETWEEN includes both end dates, and both bounds use yyyy-MM-dd text. Each sale's field 1 is
    ''' added to the subtotal, and a nested query on ts lists that sale's items.
    ''' </summary>
    Private Sub btn_pesquisar_relatorios_Click(sender As Object, e As EventArgs) Handles btn_pesquisar_relatorios.Click
        dgv_produtos_vendidos_relatorios.Rows.Clear()
        dgv_produtos_vendidos_relatorios.DefaultCellStyle.Font = New Font("Xolonium", 9)

        'CONVERTER DATA PARA ANO-MES-DIA
        Dim data_inicio_formatacao = data_inicio_relatorios.Value.ToString("yyyy-MM-dd")

        'CONVERTER DATA PARA ANO-MES-DIA
        Dim data_fim_formatacao = data_fim_relatorios.Value.ToString("yyyy-MM-dd")

        sql = "SELECT * FROM tb_vendas WHERE data_venda BETWEEN '" & data_inicio_formatacao & "' and '" & data_fim_formatacao & "'"

        rs = db.Execute(sql)

        Dim subtotal As Double = 0

        While Not rs.EOF
            ' FormatNumber returns a string, which VB converts back to a number for the sum.
            subtotal = subtotal + FormatNumber(rs.Fields(1).Value)
            sql = "select tb_vendas.id_venda, tb_descricao_venda.produto, tb_descricao_venda.quantidade, tb_produtos.nome, tb_produtos.preco from tb_vendas INNER join tb_descricao_venda on tb_vendas.id_venda = tb_descricao_venda.venda INNER join tb_produtos on tb_descricao_venda.produto = tb_produtos.id_produto where id_venda=" & rs.Fields(0).Value & " "
            ts = db.Execute(sql)
            While Not ts.EOF
                With dgv_produtos_vendidos_relatorios
                    ' Line total = price rounded to two places × Int(quantity); a price of 2.50
                    ' with quantity 3 gives 7.50.
                    .Rows.Add(ts.Fields(0).Value, ts.Fields(3).Value, FormatNumber(ts.Fields(4).Value, 2), ts.Fields(2).Value, FormatNumber(FormatNumber(ts.Fields(4).Value, 2) * Int(ts.Fields(2).Value), 2))
                End With
                ts.MoveNext()
            End While
            rs.MoveNext()
        End While

        lbl_subtotal_relatorios.Visible = True
        ' The subtotal is shown in the current culture's currency format.
        lbl_subtotal_relatorios.Text = FormatCurrency(subtotal)

    End Sub

End Class
