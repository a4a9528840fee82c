' Variáveis e rotinas compartilhadas por todos os formulários.
Module Conexao

    Public db As ADODB.Connection
    Public rs As ADODB.Recordset
    Public ts As ADODB.Recordset
    Public sql As String
    Public resp As String
    Public idlogado As Integer
    Public usuariologado As String
    Public splitarray As String()

    Public Sub ConectaBancoMySql() ' conecta ao banco da loja nesta máquina
        Try
            db = New ADODB.Connection
            db.Open("Server=localhost;Database=projeto_p2;User ID=projeto_p2;Password=projeto_p2")
        Catch ex As Exception ' sem servidor a janela abre mesmo assim; cada consulta avisa o erro
        End Try
    End Sub

    Public Sub Enter_KeyDown(sender As Object, e As KeyEventArgs) ' Enter passa para o próximo campo, como o Tab
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            sender.FindForm().SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

End Module
