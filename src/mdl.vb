Imports System.Data.OleDb

Module mdl

    'Login e perfil do usuário que entrou no sistema
    Public strLogin As String
    Public strPerfil As String

    'Respostas das caixas de pergunta
    Public intPergunta As Integer
    Public intPerguntae As Integer

    'Conexão com o Banco de Dados do Sistema
    Public Function GetConnection() As OleDbConnection
        Return New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Sistema de Gerenciamento\sistema.dsg")
    End Function

End Module
