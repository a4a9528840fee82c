''' <summary>
''' Searches products by name into a grid and puts a password prompt in front of leaving the form.
''' Load opens the database connection that every query here runs on through ConsultaParametrizada,
''' which binds a single text parameter. Both menu handlers accept the password only when some row
''' in tb_usuarios has that senha with cargo 1.
''' </summary>
Public Class ConsultaC

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Dim pwd As String = InputBox("Execução Interrompida." & vbNewLine & "Por favor digite a senha para retornar.",
                   "Restrição de Acesso")
        sql = "select * from tb_usuarios where senha=? and cargo = 1"
        rs = ConsultaParametrizada(sql, pwd)
        If rs.EOF = False Then
            ' A matching row closes the form, and the following End then stops the whole
            ' application.
            Me.Close()
            End

        Else
            MsgBox("Senha Inválida", vbCritical, "ACESSO NEGADO")
        End If

    End Sub

    Private Sub RetornarAoLoginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetornarAoLoginToolStripMenuItem.Click
        Dim pwd As String = InputBox("Execução Interrompida." & vbNewLine & "Por favor digite a senha para retornar.",
                   "Restrição de Acesso")
        sql = "select * from tb_usuarios where senha=? and cargo = 1"
        rs = ConsultaParametrizada(sql, pwd)
        If rs.EOF = False Then
            ' Unlike the Sair handler, this only hides the form, so the same instance stays alive
            ' for later reuse.
            Login.Show()
            Me.Hide()

        Else
            MsgBox("Senha Inválida", vbCritical, "ACESSO NEGADO")
        End If

    End Sub

    Private Sub ConsultaC_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        txt_pesquisar.Text = ""
    End Sub



    Private Sub ConsultaC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ConectaBancoMySql()
    End Sub


    Private Sub btn_pesquisar_Click(sender As Object, e As EventArgs) Handles btn_pesquisar.Click
        Try
            dgv_consulta_produtos.DefaultCellStyle.Font = New Font("Xolonium", 9.0!)


            sql = "Select * from tb_produtos WHERE nome Like ?"
            ' Wrapping the text in % matches it anywhere in nome, and an empty box gives %%, which
            ' lists every product.
            rs = ConsultaParametrizada(sql, "%" & txt_pesquisar.Text & "%")

            With Me.dgv_consulta_produtos
                .Rows.Clear() 'limpar as linhas
                Do While rs.EOF = False  'enquanto rs.eof for diferente de verdadeiro
                    ' Grid columns take fields 0, 1, 4 and 2 in that order, with field 5 shown as
                    ' currency.
                    .Rows.Add(rs.Fields(0).Value, rs.Fields(1).Value, rs.Fields(4).Value, rs.Fields(2).Value, FormatCurrency(rs.Fields(5).Value))
                    rs.MoveNext()
                Loop
            End With
        Catch ex As Exception
            MsgBox("Erro de Conexão com Produtos", vbExclamation, "ERRO")
        End Try
        txt_pesquisar.Text = ""
        txt_pesquisar.Focus()
    End Sub

    Private Function ConsultaParametrizada(comando As String, valor As String) As ADODB.Recordset
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = db
        cmd.CommandText = comando
        ' The size is the text length but at least 1, so an empty string still gets a valid size;
        ' for example, %ab% gives 4.
        cmd.Parameters.Append(cmd.CreateParameter("valor", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valor)), valor))
        Return cmd.Execute()
    End Function
End Class
