' Stand-in for Microsoft's ADODB COM library (there is no COM under Mono): only the members that
' the program calls, handing the SQL to MariaDB/MySQL through the MySqlConnector package.
Imports MySqlConnector

Public Enum DataTypeEnum
    adVarChar = 200
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Class Connection
    Private texto_conexao As String

    ' Opens a connection to check the server, then leaves it to the pool; each Execute takes one.
    Public Sub Open(ConnectionString As String)
        Using conexao As New MySqlConnection(ConnectionString)
            conexao.Open()
        End Using
        texto_conexao = ConnectionString
    End Sub

    Public Function Execute(CommandText As String) As Recordset
        Return Executar(CommandText, New List(Of Parameter))
    End Function

    Friend Function Executar(comando As String, parametros As List(Of Parameter)) As Recordset
        Using conexao As New MySqlConnection(texto_conexao)
            conexao.Open()
            Using cmd As New MySqlCommand(comando, conexao)
                For Each parametro As Parameter In parametros
                    cmd.Parameters.Add(New MySqlParameter With {.Value = parametro.Value})
                Next
                Using leitor = cmd.ExecuteReader()
                    Return New Recordset(leitor)
                End Using
            End Using
        End Using
    End Function
End Class

Public Class Parameter
    Public Property Value As Object
End Class

Public Class Parameters
    Friend ReadOnly Lista As New List(Of Parameter)

    Public Sub Append(Objeto As Parameter)
        Lista.Add(Objeto)
    End Sub
End Class

Public Class Command
    Public Property ActiveConnection As Connection
    Public Property CommandText As String
    Public ReadOnly Property Parameters As New Parameters

    ' ADO's positional "?" parameters: the name, type, direction and size are not needed here.
    Public Function CreateParameter(Name As String, Type As DataTypeEnum, Direction As ParameterDirectionEnum, Size As Integer, Value As Object) As Parameter
        Return New Parameter With {.Value = Value}
    End Function

    Public Function Execute() As Recordset
        Return ActiveConnection.Executar(CommandText, Parameters.Lista)
    End Function
End Class

Public Class Field
    Public Property Value As Object
End Class

' Holds every row of the result, so the connection is free while the program walks it.
Public Class Recordset
    Private ReadOnly linhas As New List(Of Object())
    Private posicao As Integer

    Friend Sub New(leitor As MySqlDataReader)
        While leitor.FieldCount > 0 AndAlso leitor.Read()
            Dim valores(leitor.FieldCount - 1) As Object
            leitor.GetValues(valores)
            linhas.Add(valores)
        End While
    End Sub

    Public ReadOnly Property EOF As Boolean
        Get
            Return posicao >= linhas.Count
        End Get
    End Property

    Default Public ReadOnly Property Fields(Index As Integer) As Field
        Get
            Return New Field With {.Value = linhas(posicao)(Index)}
        End Get
    End Property

    Public Sub MoveNext()
        posicao += 1
    End Sub
End Class
