' Entrada do executável de testes: abre o programa como ele mesmo se inicia e, com ele aberto, roda
' o cenário pedido (classe e método), para os caminhos que terminam o processo com End.
Public Module Processo

    Public Sub Main(args As String())
        Dim cenario = GetType(Processo).Assembly.GetType(args(0)).GetMethod(args(1))
        Dim relogio As New Timer With {.Interval = 500}
        AddHandler relogio.Tick,
            Sub()
                relogio.Stop()
                cenario.Invoke(Nothing, Nothing)
            End Sub
        relogio.Start()
        Global.projeto_p2.My.MyProject.Application.Run(args)
    End Sub

    ' Código de saída do programa depois do cenário, ou -1 se ele seguia aberto após 30 s.
    Public Function Rodar(classe As Type, cenario As String) As Integer
        Dim inicio As New ProcessStartInfo("mono", $"""{New Uri(classe.Assembly.CodeBase).LocalPath}"" {classe.FullName} {cenario}") With {.UseShellExecute = False}
        Using programa = Process.Start(inicio)
            If programa.WaitForExit(30000) Then Return programa.ExitCode
            programa.Kill()
            Return -1
        End Using
    End Function

    ' Nomes das janelas visíveis.
    Public Function Visiveis() As String()
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.Name).ToArray()
    End Function

End Module
