Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Base das classes de teste: nenhuma janela aberta e o banco só com o gerente da instalação.
Public MustInherit Class TesteDoPrograma
    Implements IDisposable

    ''' <summary>
    ''' Runs before each fact, as xUnit makes a new instance per fact. ConectaBancoMySql swallows a
    ''' failed open, so a missing server first fails at the Execute calls below.
    ''' </summary>
    Protected Sub New()
        Fechar_janelas()
        ConectaBancoMySql()
        ' Truncating, unlike delete, also restarts each table's AUTO_INCREMENT counter, so ids
        ' begin at 1 again in every fact.
        For Each tabela In {"tb_clientes", "tb_produtos", "tb_estoque", "tb_vendas", "tb_venda_vendedor", "tb_venda_cliente", "tb_descricao_venda"}
            db.Execute("truncate table " & tabela)
        Next
        ' User 1 gets password admin back, which GerenciaTestes logs in with even after a fact
        ' changed it; roles above 2, like an inserted id 4, are dropped.
        db.Execute("delete from tb_usuarios where id_usuario > 1")
        db.Execute("update tb_usuarios set senha = 'admin' where id_usuario = 1")
        db.Execute("delete from tb_cargos where id_cargo > 2")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fechar_janelas()
    End Sub

    Private Shared Sub Fechar_janelas()
        ' ToList takes a copy first because disposing a form removes it from Application.OpenForms
        ' while the loop would still be walking it.
        For Each janela In Application.OpenForms.Cast(Of Form).ToList()
            janela.Dispose()
        Next
    End Sub

End Class

Public Module Apoio

    ' As janelas como o programa as cria: as instâncias padrão de My.Forms.
    Friend ReadOnly Property Janelas As Global.projeto_p2.My.MyProject.MyForms
        Get
            Return Global.projeto_p2.My.MyProject.Forms
        End Get
    End Property

    Public Function Consultar(comando As String, ParamArray valores() As Object) As ADODB.Recordset
        ' Each value fills the next ? in order. CreateParameter here keeps only the value, so
        ' adVarChar and size 1 do not limit a Decimal, Date or Integer.
        Dim cmd As New ADODB.Command With {.ActiveConnection = db, .CommandText = comando}
        For Each item In valores
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 1, item))
        Next
        Return cmd.Execute()
    End Function

    ' Primeiro campo da primeira linha, ou Nothing sem linhas.
    Public Function Valor(comando As String, ParamArray valores() As Object) As Object
        Dim linhas = Consultar(comando, valores)
        ' Nothing on an empty result lets facts assert absence, as a having clause that drops the
        ' count row does.
        Return If(linhas.EOF, Nothing, linhas(0).Value)
    End Function

    Public Function NovoUsuario(nome As String, login As String, senha As String, cargo As Integer, Optional status As String = "ativo", Optional cpf As String = "") As Integer
        Consultar("insert into tb_usuarios (nome, login, senha, cargo, status, cpf) values (?, ?, ?, ?, ?, ?)", nome, login, senha, cargo, status, cpf)
        Return Valor("select id_usuario from tb_usuarios where login = ?", login)
    End Function

    Public Function NovoProduto(nome As String, tipo As String, marca As String, categoria As String, preco As Decimal, Optional estoque As Integer = 10) As Integer
        Consultar("insert into tb_produtos (nome, tipo, marca, categoria, preco) values (?, ?, ?, ?, ?)", nome, tipo, marca, categoria, preco)
        Dim id As Integer = Valor("select id_produto from tb_produtos where nome = ?", nome)
        Consultar("insert into tb_estoque (produto, quantidade) values (?, ?)", id, estoque)
        Return id
    End Function

    Public Function NovoCliente(cpf As String, nome As String, nascimento As Date) As Integer
        Consultar("insert into tb_clientes (cpf, nome, data_nasc) values (?, ?, ?)", cpf, nome, nascimento)
        Return Valor("select id_cliente from tb_clientes where cpf = ?", cpf)
    End Function

    ' itens: pares (produto, quantidade).
    Public Function NovaVenda(valor_venda As Decimal, dia As Date, vendedor As Integer, cliente As Integer, ParamArray itens() As Integer) As Integer
        Consultar("insert into tb_vendas (valor, data_venda) values (?, ?)", valor_venda, dia)
        Dim id As Integer = Valor("select max(id_venda) from tb_vendas")
        Consultar("insert into tb_venda_vendedor (venda, vendedor) values (?, ?)", id, vendedor)
        Consultar("insert into tb_venda_cliente (venda, cliente) values (?, ?)", id, cliente)
        ' itens is read in pairs: jogo_a, 2, jogo_b, 1 inserts (jogo_a, 2) and (jogo_b, 1); an odd
        ' count fails on itens(i + 1).
        For i = 0 To itens.Length - 1 Step 2
            Consultar("insert into tb_descricao_venda (venda, produto, quantidade) values (?, ?, ?)", id, itens(i), itens(i + 1))
        Next
        Return id
    End Function

    ' Um clique do usuário no controle (rótulo, imagem ou botão).
    Public Sub Clicar(controle As Control)
        ' Works for any Control, labels and picture boxes included, which have no PerformClick.
        Chamar(controle, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Tecla(controle As Control, tecla As Keys)
        ' Focusing first means that when a key handler moves focus on, as Enter_KeyDown does, the
        ' control really loses focus and its LostFocus handler runs.
        controle.Focus()
        Chamar(controle, "OnKeyDown", New KeyEventArgs(tecla))
    End Sub

    ' Chama o método protegido On... do controle, como o Windows faz num evento do usuário.
    Public Sub Chamar(controle As Control, metodo As String, argumentos As EventArgs)
        ' GetMethod needs the exact runtime type of argumentos, so KeyEventArgs finds
        ' OnKeyDown(KeyEventArgs); with no match it returns Nothing and Invoke throws.
        controle.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {argumentos.GetType()}, Nothing).Invoke(controle, {argumentos})
    End Sub

    ' Roda a ação respondendo, na ordem, cada janela modal que ela abrir: MsgBoxResult para um MsgBox,
    ' texto para um InputBox (OK). Sem resposta, um MsgBox recebe OK. Devolve o texto de cada janela.
    Public Function Dialogos(acao As Action, ParamArray respostas() As Object) As List(Of String)
        Dim textos As New List(Of String)
        Dim fila As New Queue(Of Object)(respostas)
        Dim respondidas As New HashSet(Of Form)
        ' A MsgBox or InputBox runs its own message loop inside acao, so this timer keeps ticking
        ' on the UI thread while the dialog waits.
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick,
            Sub()
                For Each janela In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not respondidas.Contains(f)).ToList()
                    respondidas.Add(janela)
                    ' The message form holds its text only in the private field msgbox_text; other
                    ' dialogs, such as an InputBox, give their first Label's text.
                    Dim mensagem = janela.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    textos.Add(If(mensagem IsNot Nothing, mensagem.GetValue(janela), janela.Controls.OfType(Of Label).First().Text))
                    ' With answers Yes and "c1", a confirmation gets Yes, the next InputBox gets
                    ' c1 and OK, and a third message gets OK.
                    Dim resposta = If(fila.Count > 0, fila.Dequeue(), MsgBoxResult.Ok)
                    If TypeOf resposta Is String Then
                        janela.Controls.OfType(Of TextBox).First().Text = resposta
                        resposta = MsgBoxResult.Ok
                    End If
                    ' BeginInvoke sets DialogResult after this handler returns, closing the
                    ' dialog; the cast relies on MsgBoxResult and DialogResult sharing the values
                    ' of OK, Yes and No.
                    janela.BeginInvoke(Sub() janela.DialogResult = CType(resposta, DialogResult))
                Next
            End Sub
        relogio.Start()
        Try
            acao()
        Finally
            ' Disposing in Finally stops the timer from answering dialogs opened by later actions,
            ' even when acao throws.
            relogio.Dispose()
        End Try
        Return textos
    End Function

    ' Deixa a janela trabalhar (timers, pintura) até a condição valer ou passarem 10 s.
    Public Sub Esperar(condicao As Func(Of Boolean))
        ' DoEvents lets timers such as the menu animation tick; on timeout it returns quietly and
        ' the caller's assertions report the state.
        Dim limite = Date.Now.AddSeconds(10)
        While Not condicao() AndAlso Date.Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Cada linha da grade como "célula|célula|...".
    Public Function Linhas(grade As DataGridView) As String()
        Return grade.Rows.Cast(Of DataGridViewRow).Where(Function(l) Not l.IsNewRow).Select(Function(l) String.Join("|", l.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue))).ToArray()
    End Function

    Public Sub DuploClique(grade As DataGridView, linha As Integer)
        Chamar(grade, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, linha))
    End Sub

    ' Abre o Login como o programa e entra com a conta; devolve as mensagens que aparecerem.
    Public Function Entrar(login As String, senha As String) As List(Of String)
        Janelas.Login.Show()
        Clicar(Janelas.Login.lbl_login)
        Janelas.Login.txt_usuario.Text = login
        Janelas.Login.txt_senha.Text = senha
        Return Dialogos(Sub() Clicar(Janelas.Login.btn_login))
    End Function

End Module
