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

    'No Mono, Validate e EndEdit não levam os campos à linha atual: cada campo ligado é gravado nela aqui,
    'os TextBox por último (guardam as datas que os DateTimePicker da mesma coluna podem não ter)
    Public Sub GravaCampos(bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings.Cast(Of Binding)().OrderBy(Function(x) TypeOf x.Control Is TextBox)
            Try : b.WriteValue() : Catch : End Try
        Next
    End Sub

    'No Mono, as ligações perdem o formattingEnabled do designer (uma data vazia faz o DateTimePicker falhar) e uma caixa de
    'número vazia não é tomada como valor vazio (a caixa não podia ser deixada nem o formulário fechado)
    Public Sub AceitaVazios(bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            b.FormattingEnabled = True
            AddHandler b.Parse, Sub(o, ev) If Equals(ev.Value, "") AndAlso ev.DesiredType IsNot GetType(String) Then ev.Value = DBNull.Value
        Next
    End Sub

    'No Mono, MinimumSize e MaximumSize não crescem com o formulário quando ele se ajusta à fonte, como no .NET: um gerenciador
    'de janelas o prendia ao tamanho do designer e o cortava. Nos formulários de tamanho fixo, os limites passam ao tamanho ajustado
    Public Sub LimitesNaEscala(f As Form)
        f.MinimumSize = f.Size
        f.MaximumSize = f.Size
    End Sub

    'A busca por código de barras acha também os códigos que contêm o digitado; a linha cujo código é o próprio digitado
    'passa à frente, pois é a primeira linha que dá o produto
    Public Sub CodigoExatoPrimeiro(dt As DataTable, codigo As String)
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i)("codbarras").ToString() = codigo Then
                If i > 0 Then
                    Dim exato As DataRow = dt.NewRow()
                    exato.ItemArray = dt.Rows(i).ItemArray
                    dt.Rows.RemoveAt(i)
                    dt.Rows.InsertAt(exato, 0)
                End If
                Exit Sub
            End If
        Next
    End Sub

    'Mostra nos campos ligados os valores da linha atual
    Public Sub LeCampos(bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            Try : b.ReadValue() : Catch : End Try
        Next
    End Sub

End Module
