Option Strict Off
Option Explicit On

Imports System.Data.OleDb

' The TableAdapters of sistemaDataSet and their TableAdapterManager. Each adapter uses its own
' connection from mdl.GetConnection; Fill and Update open and close it.
Namespace sistemaDataSetTableAdapters
    
    '''<summary>
    '''Reads and writes the table usuarios.
    '''</summary>
    Partial Public Class usuariosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [Código], [login], [senha], [perfil], [estabelecimentonome], [cnpj], [tipo], [endereco] FROM [usuarios]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [usuarios] ([login], [senha], [perfil], [estabelecimentonome], [cnpj], [tipo], [endereco]) VALUES (?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("login", OleDbType.WChar, 0, "login"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("senha", OleDbType.WChar, 0, "senha"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("perfil", OleDbType.WChar, 0, "perfil"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("estabelecimentonome", OleDbType.WChar, 0, "estabelecimentonome"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("cnpj", OleDbType.WChar, 0, "cnpj"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("tipo", OleDbType.WChar, 0, "tipo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("endereco", OleDbType.WChar, 0, "endereco"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [usuarios] SET [login] = ?, [senha] = ?, [perfil] = ?, [estabelecimentonome] = ?, [cnpj] = ?, [tipo] = ?, [endereco] = ? WHERE ([Código] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("login", OleDbType.WChar, 0, "login"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("senha", OleDbType.WChar, 0, "senha"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("perfil", OleDbType.WChar, 0, "perfil"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("estabelecimentonome", OleDbType.WChar, 0, "estabelecimentonome"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("cnpj", OleDbType.WChar, 0, "cnpj"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("tipo", OleDbType.WChar, 0, "tipo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("endereco", OleDbType.WChar, 0, "endereco"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, "Código")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [usuarios] WHERE ([Código] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, "Código")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.usuariosDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''The users whose perfil is Operador.
        '''</summary>
        Public Function FillByOPerador(ByVal dataTable As sistemaDataSet.usuariosDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql & " WHERE ([perfil] = 'Operador')", Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on Código.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tcartao.
    '''</summary>
    Partial Public Class tcartaoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [bandeira], [txjuros], [txparcelado], [tipo], [txjurosM], [txparceladoM], [id] FROM [tcartao]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tcartao] ([bandeira], [txjuros], [txparcelado], [tipo], [txjurosM], [txparceladoM]) VALUES (?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("bandeira", OleDbType.WChar, 0, "bandeira"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("txjuros", OleDbType.[Single], 0, "txjuros"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("txparcelado", OleDbType.[Single], 0, "txparcelado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("tipo", OleDbType.WChar, 0, "tipo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("txjurosM", OleDbType.WChar, 0, "txjurosM"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("txparceladoM", OleDbType.WChar, 0, "txparceladoM"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tcartao] SET [bandeira] = ?, [txjuros] = ?, [txparcelado] = ?, [tipo] = ?, [txjurosM] = ?, [txparceladoM] = ? WHERE ([bandeira] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("bandeira", OleDbType.WChar, 0, "bandeira"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("txjuros", OleDbType.[Single], 0, "txjuros"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("txparcelado", OleDbType.[Single], 0, "txparcelado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("tipo", OleDbType.WChar, 0, "tipo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("txjurosM", OleDbType.WChar, 0, "txjurosM"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("txparceladoM", OleDbType.WChar, 0, "txparceladoM"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_bandeira", OleDbType.WChar, 0, "bandeira")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tcartao] WHERE ([bandeira] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_bandeira", OleDbType.WChar, 0, "bandeira")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tcartaoDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on bandeira.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tcontas.
    '''</summary>
    Partial Public Class tcontasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [descricao], [classificacao], [valorliquido], [forma], [vencimento], [observacoes], [cod], [situacao], [valorfaturado], [formaPagamento], [forma2], [Mês], [bandeira], [idcancela] FROM [tcontas]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tcontas] ([descricao], [classificacao], [valorliquido], [forma], [vencimento], [observacoes], [situacao], [valorfaturado], [formaPagamento], [forma2], [Mês], [bandeira], [idcancela]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("descricao", OleDbType.WChar, 0, "descricao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("classificacao", OleDbType.WChar, 0, "classificacao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("valorliquido", OleDbType.[Double], 0, "valorliquido"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("forma", OleDbType.WChar, 0, "forma"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("vencimento", OleDbType.[Date], 0, "vencimento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("observacoes", OleDbType.WChar, 0, "observacoes"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("situacao", OleDbType.WChar, 0, "situacao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("valorfaturado", OleDbType.[Double], 0, "valorfaturado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("formaPagamento", OleDbType.WChar, 0, "formaPagamento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("forma2", OleDbType.[Integer], 0, "forma2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Mês", OleDbType.WChar, 0, "Mês"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("bandeira", OleDbType.WChar, 0, "bandeira"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("idcancela", OleDbType.WChar, 0, "idcancela"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tcontas] SET [descricao] = ?, [classificacao] = ?, [valorliquido] = ?, [forma] = ?, [vencimento] = ?, [observacoes] = ?, [situacao] = ?, [valorfaturado] = ?, [formaPagamento] = ?, [forma2] = ?, [Mês] = ?, [bandeira] = ?, [idcancela] = ? WHERE ([cod] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("descricao", OleDbType.WChar, 0, "descricao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("classificacao", OleDbType.WChar, 0, "classificacao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("valorliquido", OleDbType.[Double], 0, "valorliquido"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("forma", OleDbType.WChar, 0, "forma"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("vencimento", OleDbType.[Date], 0, "vencimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("observacoes", OleDbType.WChar, 0, "observacoes"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("situacao", OleDbType.WChar, 0, "situacao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("valorfaturado", OleDbType.[Double], 0, "valorfaturado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("formaPagamento", OleDbType.WChar, 0, "formaPagamento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("forma2", OleDbType.[Integer], 0, "forma2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Mês", OleDbType.WChar, 0, "Mês"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("bandeira", OleDbType.WChar, 0, "bandeira"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("idcancela", OleDbType.WChar, 0, "idcancela"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_cod", OleDbType.[Integer], 0, "cod")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tcontas] WHERE ([cod] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_cod", OleDbType.[Integer], 0, "cod")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tcontasDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on cod.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table testoque.
    '''</summary>
    Partial Public Class testoqueTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idproduto], [produtorecebido], [precocompra], [precovenda], [validade], [lote], [quantidade], [status] FROM [testoque]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [testoque] ([produtorecebido], [precocompra], [precovenda], [validade], [lote], [quantidade], [status]) VALUES (?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precocompra", OleDbType.[Double], 0, "precocompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("validade", OleDbType.[Date], 0, "validade"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("lote", OleDbType.WChar, 0, "lote"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantidade", OleDbType.[Integer], 0, "quantidade"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [testoque] SET [produtorecebido] = ?, [precocompra] = ?, [precovenda] = ?, [validade] = ?, [lote] = ?, [quantidade] = ?, [status] = ? WHERE ([idproduto] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("precocompra", OleDbType.[Double], 0, "precocompra"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("validade", OleDbType.[Date], 0, "validade"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("lote", OleDbType.WChar, 0, "lote"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("quantidade", OleDbType.[Integer], 0, "quantidade"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_idproduto", OleDbType.[Integer], 0, "idproduto")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [testoque] WHERE ([idproduto] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_idproduto", OleDbType.[Integer], 0, "idproduto")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.testoqueDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on idproduto.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tfornecedores.
    '''</summary>
    Partial Public Class tfornecedoresTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [empresa], [responsavel], [telefone], [segmento] FROM [tfornecedores]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tfornecedores] ([empresa], [responsavel], [telefone], [segmento]) VALUES (?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("empresa", OleDbType.WChar, 0, "empresa"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("responsavel", OleDbType.WChar, 0, "responsavel"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("telefone", OleDbType.WChar, 0, "telefone"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("segmento", OleDbType.WChar, 0, "segmento"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tfornecedores] SET [empresa] = ?, [responsavel] = ?, [telefone] = ?, [segmento] = ? WHERE ([empresa] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("empresa", OleDbType.WChar, 0, "empresa"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("responsavel", OleDbType.WChar, 0, "responsavel"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("telefone", OleDbType.WChar, 0, "telefone"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("segmento", OleDbType.WChar, 0, "segmento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_empresa", OleDbType.WChar, 0, "empresa")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tfornecedores] WHERE ([empresa] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_empresa", OleDbType.WChar, 0, "empresa")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tfornecedoresDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on empresa.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tfuncionarios.
    '''</summary>
    Partial Public Class tfuncionariosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [matricula], [nome], [cargo], [endereco], [admissao], [telefone], [salário] FROM [tfuncionarios]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tfuncionarios] ([nome], [cargo], [endereco], [admissao], [telefone], [salário]) VALUES (?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("nome", OleDbType.WChar, 0, "nome"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("cargo", OleDbType.WChar, 0, "cargo"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("endereco", OleDbType.WChar, 0, "endereco"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("admissao", OleDbType.[Date], 0, "admissao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("telefone", OleDbType.WChar, 0, "telefone"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("salário", OleDbType.[Double], 0, "salário"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tfuncionarios] SET [nome] = ?, [cargo] = ?, [endereco] = ?, [admissao] = ?, [telefone] = ?, [salário] = ? WHERE ([matricula] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("nome", OleDbType.WChar, 0, "nome"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("cargo", OleDbType.WChar, 0, "cargo"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("endereco", OleDbType.WChar, 0, "endereco"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("admissao", OleDbType.[Date], 0, "admissao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("telefone", OleDbType.WChar, 0, "telefone"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("salário", OleDbType.[Double], 0, "salário"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_matricula", OleDbType.[Integer], 0, "matricula")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tfuncionarios] WHERE ([matricula] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_matricula", OleDbType.[Integer], 0, "matricula")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tfuncionariosDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on matricula.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table titensdavenda.
    '''</summary>
    Partial Public Class titensdavendaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idvenda], [idproduto], [nomeproduto], [precoproduto], [DataVenda] FROM [titensdavenda]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [titensdavenda] ([idproduto], [nomeproduto], [precoproduto], [DataVenda]) VALUES (?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("idproduto", OleDbType.WChar, 0, "idproduto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("nomeproduto", OleDbType.WChar, 0, "nomeproduto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precoproduto", OleDbType.[Double], 0, "precoproduto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DataVenda", OleDbType.[Date], 0, "DataVenda"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [titensdavenda] SET [idproduto] = ?, [nomeproduto] = ?, [precoproduto] = ?, [DataVenda] = ? WHERE ([idvenda] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("idproduto", OleDbType.WChar, 0, "idproduto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("nomeproduto", OleDbType.WChar, 0, "nomeproduto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("precoproduto", OleDbType.[Double], 0, "precoproduto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DataVenda", OleDbType.[Date], 0, "DataVenda"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_idvenda", OleDbType.[Integer], 0, "idvenda")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [titensdavenda] WHERE ([idvenda] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_idvenda", OleDbType.[Integer], 0, "idvenda")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.titensdavendaDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on idvenda.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tprodutos.
    '''</summary>
    Partial Public Class tprodutosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idproduto], [codbarras], [produtorecebido], [quantnoestoque], [precovenda], [status] FROM [tprodutos]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tprodutos] ([codbarras], [produtorecebido], [quantnoestoque], [precovenda], [status]) VALUES (?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("codbarras", OleDbType.WChar, 0, "codbarras"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantnoestoque", OleDbType.[Double], 0, "quantnoestoque"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tprodutos] SET [codbarras] = ?, [produtorecebido] = ?, [quantnoestoque] = ?, [precovenda] = ?, [status] = ? WHERE ([idproduto] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("codbarras", OleDbType.WChar, 0, "codbarras"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("quantnoestoque", OleDbType.[Double], 0, "quantnoestoque"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_idproduto", OleDbType.[Integer], 0, "idproduto")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tprodutos] WHERE ([idproduto] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_idproduto", OleDbType.[Integer], 0, "idproduto")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tprodutosDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on idproduto.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table trecebermercadorias.
    '''</summary>
    Partial Public Class trecebermercadoriasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idproduto], [nota fiscal], [fornecedor], [produtorecebido], [validade], [precocompra], [precovenda], [quantidadecomprada], [datacompra], [codbarras], [lote], [quantidadevendida], [quantdadeestoque], [status], [baixa] FROM [trecebermercadorias]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [trecebermercadorias] ([nota fiscal], [fornecedor], [produtorecebido], [validade], [precocompra], [precovenda], [quantidadecomprada], [datacompra], [codbarras], [lote], [quantidadevendida], [quantdadeestoque], [status], [baixa]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("nota_fiscal", OleDbType.WChar, 0, "nota fiscal"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("fornecedor", OleDbType.WChar, 0, "fornecedor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("validade", OleDbType.[Date], 0, "validade"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precocompra", OleDbType.[Double], 0, "precocompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantidadecomprada", OleDbType.[Double], 0, "quantidadecomprada"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("datacompra", OleDbType.[Date], 0, "datacompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("codbarras", OleDbType.WChar, 0, "codbarras"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("lote", OleDbType.WChar, 0, "lote"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantidadevendida", OleDbType.[Integer], 0, "quantidadevendida"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantdadeestoque", OleDbType.[Integer], 0, "quantdadeestoque"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("baixa", OleDbType.[Double], 0, "baixa"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [trecebermercadorias] SET [nota fiscal] = ?, [fornecedor] = ?, [produtorecebido] = ?, [validade] = ?, [precocompra] = ?, [precovenda] = ?, [quantidadecomprada] = ?, [datacompra] = ?, [codbarras] = ?, [lote] = ?, [quantidadevendida] = ?, [quantdadeestoque] = ?, [status] = ?, [baixa] = ? WHERE ([idproduto] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("nota_fiscal", OleDbType.WChar, 0, "nota fiscal"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("fornecedor", OleDbType.WChar, 0, "fornecedor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("validade", OleDbType.[Date], 0, "validade"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("precocompra", OleDbType.[Double], 0, "precocompra"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("quantidadecomprada", OleDbType.[Double], 0, "quantidadecomprada"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("datacompra", OleDbType.[Date], 0, "datacompra"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("codbarras", OleDbType.WChar, 0, "codbarras"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("lote", OleDbType.WChar, 0, "lote"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("quantidadevendida", OleDbType.[Integer], 0, "quantidadevendida"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("quantdadeestoque", OleDbType.[Integer], 0, "quantdadeestoque"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("baixa", OleDbType.[Double], 0, "baixa"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_idproduto", OleDbType.[Integer], 0, "idproduto")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [trecebermercadorias] WHERE ([idproduto] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_idproduto", OleDbType.[Integer], 0, "idproduto")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.trecebermercadoriasDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''The products whose name contains the given text.
        '''</summary>
        Public Function FillByProd(ByVal dataTable As sistemaDataSet.trecebermercadoriasDataTable, ByVal produtorecebido As String) As Integer
            Dim command As New OleDbCommand(SelectSql & " WHERE ([produtorecebido] LIKE ?)", Me.Connection)
            command.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido")).Value = If(produtorecebido Is Nothing, DBNull.Value, CObj("%" & produtorecebido & "%"))
            Return Me.FillWith(command, dataTable)
        End Function
        
        '''<summary>
        '''The products whose name contains the given text.
        '''</summary>
        Public Function FillByProduto(ByVal dataTable As sistemaDataSet.trecebermercadoriasDataTable, ByVal produtorecebido As String) As Integer
            Dim command As New OleDbCommand(SelectSql & " WHERE ([produtorecebido] LIKE ?)", Me.Connection)
            command.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido")).Value = If(produtorecebido Is Nothing, DBNull.Value, CObj("%" & produtorecebido & "%"))
            Return Me.FillWith(command, dataTable)
        End Function
        
        '''<summary>
        '''The products of one invoice (nota fiscal).
        '''</summary>
        Public Function PequisarNota(ByVal dataTable As sistemaDataSet.trecebermercadoriasDataTable, ByVal nota_fiscal As String) As Integer
            Dim command As New OleDbCommand(SelectSql & " WHERE ([nota fiscal] = ?)", Me.Connection)
            command.Parameters.Add(New OleDbParameter("nota_fiscal", OleDbType.WChar, 0, "nota fiscal")).Value = If(nota_fiscal Is Nothing, DBNull.Value, CObj(nota_fiscal))
            Return Me.FillWith(command, dataTable)
        End Function
        
        '''<summary>
        '''The products with the given barcode.
        '''</summary>
        Public Function pCodbarras(ByVal dataTable As sistemaDataSet.trecebermercadoriasDataTable, ByVal codbarras As String) As Integer
            Dim command As New OleDbCommand(SelectSql & " WHERE ([codbarras] = ?)", Me.Connection)
            command.Parameters.Add(New OleDbParameter("codbarras", OleDbType.WChar, 0, "codbarras")).Value = If(codbarras Is Nothing, DBNull.Value, CObj(codbarras))
            Return Me.FillWith(command, dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on idproduto.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tvendas.
    '''</summary>
    Partial Public Class tvendasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idvenda], [data], [valor], [status], [ncaixa], [operador], [formapagamento], [parcelas], [previsaorecebimento], [idcancela] FROM [tvendas]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tvendas] ([data], [valor], [status], [ncaixa], [operador], [formapagamento], [parcelas], [previsaorecebimento], [idcancela]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("data", OleDbType.[Date], 0, "data"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("valor", OleDbType.[Double], 0, "valor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ncaixa", OleDbType.[Integer], 0, "ncaixa"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("formapagamento", OleDbType.WChar, 0, "formapagamento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("parcelas", OleDbType.[Integer], 0, "parcelas"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("previsaorecebimento", OleDbType.WChar, 0, "previsaorecebimento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("idcancela", OleDbType.WChar, 0, "idcancela"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tvendas] SET [data] = ?, [valor] = ?, [status] = ?, [ncaixa] = ?, [operador] = ?, [formapagamento] = ?, [parcelas] = ?, [previsaorecebimento] = ?, [idcancela] = ? WHERE ([idvenda] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("data", OleDbType.[Date], 0, "data"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("valor", OleDbType.[Double], 0, "valor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ncaixa", OleDbType.[Integer], 0, "ncaixa"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("formapagamento", OleDbType.WChar, 0, "formapagamento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("parcelas", OleDbType.[Integer], 0, "parcelas"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("previsaorecebimento", OleDbType.WChar, 0, "previsaorecebimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("idcancela", OleDbType.WChar, 0, "idcancela"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_idvenda", OleDbType.[Integer], 0, "idvenda")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tvendas] WHERE ([idvenda] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_idvenda", OleDbType.[Integer], 0, "idvenda")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tvendasDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on idvenda.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tcontas1.
    '''</summary>
    Partial Public Class tcontas1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [cod], [situacao], [descricao], [classificacao], [valorliquido], [valorfaturado], [formaPagamento], [vencimento], [observacoes], [forma1], [forma2], [Mês] FROM [tcontas1]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tcontas1] ([situacao], [descricao], [classificacao], [valorliquido], [valorfaturado], [formaPagamento], [vencimento], [observacoes], [forma1], [forma2], [Mês]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("situacao", OleDbType.WChar, 0, "situacao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("descricao", OleDbType.WChar, 0, "descricao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("classificacao", OleDbType.WChar, 0, "classificacao"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("valorliquido", OleDbType.[Double], 0, "valorliquido"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("valorfaturado", OleDbType.[Double], 0, "valorfaturado"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("formaPagamento", OleDbType.WChar, 0, "formaPagamento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("vencimento", OleDbType.[Date], 0, "vencimento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("observacoes", OleDbType.WChar, 0, "observacoes"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("forma1", OleDbType.WChar, 0, "forma1"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("forma2", OleDbType.[Integer], 0, "forma2"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Mês", OleDbType.WChar, 0, "Mês"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tcontas1] SET [situacao] = ?, [descricao] = ?, [classificacao] = ?, [valorliquido] = ?, [valorfaturado] = ?, [formaPagamento] = ?, [vencimento] = ?, [observacoes] = ?, [forma1] = ?, [forma2] = ?, [Mês] = ? WHERE ([cod] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("situacao", OleDbType.WChar, 0, "situacao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("descricao", OleDbType.WChar, 0, "descricao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("classificacao", OleDbType.WChar, 0, "classificacao"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("valorliquido", OleDbType.[Double], 0, "valorliquido"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("valorfaturado", OleDbType.[Double], 0, "valorfaturado"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("formaPagamento", OleDbType.WChar, 0, "formaPagamento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("vencimento", OleDbType.[Date], 0, "vencimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("observacoes", OleDbType.WChar, 0, "observacoes"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("forma1", OleDbType.WChar, 0, "forma1"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("forma2", OleDbType.[Integer], 0, "forma2"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Mês", OleDbType.WChar, 0, "Mês"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_cod", OleDbType.[Integer], 0, "cod")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tcontas1] WHERE ([cod] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_cod", OleDbType.[Integer], 0, "cod")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tcontas1DataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''All bills, as Fill: after each save fcontasPg reloads with it and sums both the open and the paid ones.
        '''</summary>
        Public Function FillByP(ByVal dataTable As sistemaDataSet.tcontas1DataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''The open bills.
        '''</summary>
        Public Function FillBySitua(ByVal dataTable As sistemaDataSet.tcontas1DataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql & " WHERE ([situacao] = 'Aberto')", Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''The open bills due in the given month (forma2) of the given year (forma1).
        '''</summary>
        Public Function FillByAbertaAtual(ByVal dataTable As sistemaDataSet.tcontas1DataTable, ByVal forma2 As Integer?, ByVal forma1 As String) As Integer
            Dim command As New OleDbCommand(SelectSql & " WHERE ([situacao] = 'Aberto') AND ([forma2] = ?) AND ([forma1] = ?)", Me.Connection)
            command.Parameters.Add(New OleDbParameter("forma2", OleDbType.[Integer], 0, "forma2")).Value = If(forma2.HasValue, CObj(forma2.Value), DBNull.Value)
            command.Parameters.Add(New OleDbParameter("forma1", OleDbType.WChar, 0, "forma1")).Value = If(forma1 Is Nothing, DBNull.Value, CObj(forma1))
            Return Me.FillWith(command, dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on cod.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table Despesas Anuais.
    '''</summary>
    Partial Public Class Despesas_AnuaisTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [Identificação], [Despesas], [Janeiro], [Fevereiro], [Março], [Abril], [Maio], [Junho], [Julho], [Agosto], [Setembro], [Outubro], [Novembro], [Dezembro] FROM [Despesas Anuais]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [Despesas Anuais] ([Despesas], [Janeiro], [Fevereiro], [Março], [Abril], [Maio], [Junho], [Julho], [Agosto], [Setembro], [Outubro], [Novembro], [Dezembro]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Despesas", OleDbType.WChar, 0, "Despesas"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Janeiro", OleDbType.WChar, 0, "Janeiro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Fevereiro", OleDbType.WChar, 0, "Fevereiro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Março", OleDbType.WChar, 0, "Março"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Abril", OleDbType.WChar, 0, "Abril"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Maio", OleDbType.WChar, 0, "Maio"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Junho", OleDbType.WChar, 0, "Junho"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Julho", OleDbType.WChar, 0, "Julho"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Agosto", OleDbType.WChar, 0, "Agosto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Setembro", OleDbType.WChar, 0, "Setembro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Outubro", OleDbType.WChar, 0, "Outubro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Novembro", OleDbType.WChar, 0, "Novembro"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Dezembro", OleDbType.WChar, 0, "Dezembro"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [Despesas Anuais] SET [Despesas] = ?, [Janeiro] = ?, [Fevereiro] = ?, [Março] = ?, [Abril] = ?, [Maio] = ?, [Junho] = ?, [Julho] = ?, [Agosto] = ?, [Setembro] = ?, [Outubro] = ?, [Novembro] = ?, [Dezembro] = ? WHERE ([Identificação] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Despesas", OleDbType.WChar, 0, "Despesas"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Janeiro", OleDbType.WChar, 0, "Janeiro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Fevereiro", OleDbType.WChar, 0, "Fevereiro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Março", OleDbType.WChar, 0, "Março"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Abril", OleDbType.WChar, 0, "Abril"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Maio", OleDbType.WChar, 0, "Maio"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Junho", OleDbType.WChar, 0, "Junho"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Julho", OleDbType.WChar, 0, "Julho"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Agosto", OleDbType.WChar, 0, "Agosto"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Setembro", OleDbType.WChar, 0, "Setembro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Outubro", OleDbType.WChar, 0, "Outubro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Novembro", OleDbType.WChar, 0, "Novembro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Dezembro", OleDbType.WChar, 0, "Dezembro"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Identificação", OleDbType.[Integer], 0, "Identificação")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [Despesas Anuais] WHERE ([Identificação] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Identificação", OleDbType.[Integer], 0, "Identificação")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.Despesas_AnuaisDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on Identificação.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table conf.
    '''</summary>
    Partial Public Class confTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [Estabelecimento], [Endereco], [Cidade], [CNPJ], [NdoCaixa], [Imagem] FROM [conf]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [conf] ([Estabelecimento], [Endereco], [Cidade], [CNPJ], [NdoCaixa], [Imagem]) VALUES (?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Estabelecimento", OleDbType.WChar, 0, "Estabelecimento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Endereco", OleDbType.WChar, 0, "Endereco"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Cidade", OleDbType.WChar, 0, "Cidade"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CNPJ", OleDbType.[Integer], 0, "CNPJ"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NdoCaixa", OleDbType.WChar, 0, "NdoCaixa"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Imagem", OleDbType.Binary, 0, "Imagem"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [conf] SET [Estabelecimento] = ?, [Endereco] = ?, [Cidade] = ?, [CNPJ] = ?, [NdoCaixa] = ?, [Imagem] = ? WHERE ([Estabelecimento] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Estabelecimento", OleDbType.WChar, 0, "Estabelecimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Endereco", OleDbType.WChar, 0, "Endereco"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Cidade", OleDbType.WChar, 0, "Cidade"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CNPJ", OleDbType.[Integer], 0, "CNPJ"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NdoCaixa", OleDbType.WChar, 0, "NdoCaixa"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Imagem", OleDbType.Binary, 0, "Imagem"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Estabelecimento", OleDbType.WChar, 0, "Estabelecimento")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [conf] WHERE ([Estabelecimento] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Estabelecimento", OleDbType.WChar, 0, "Estabelecimento")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.confDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on Estabelecimento.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table tvendas2.
    '''</summary>
    Partial Public Class tvendas2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idvenda], [data], [valor], [status], [ncaixa], [operador], [formapagamento], [parcelas], [previsaorecebimento], [idvendaParcela], [idcancela] FROM [tvendas2]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [tvendas2] ([data], [valor], [status], [ncaixa], [operador], [formapagamento], [parcelas], [previsaorecebimento], [idvendaParcela], [idcancela]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("data", OleDbType.[Date], 0, "data"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("valor", OleDbType.[Double], 0, "valor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ncaixa", OleDbType.[Integer], 0, "ncaixa"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("formapagamento", OleDbType.WChar, 0, "formapagamento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("parcelas", OleDbType.WChar, 0, "parcelas"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("previsaorecebimento", OleDbType.WChar, 0, "previsaorecebimento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("idvendaParcela", OleDbType.WChar, 0, "idvendaParcela"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("idcancela", OleDbType.WChar, 0, "idcancela"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [tvendas2] SET [data] = ?, [valor] = ?, [status] = ?, [ncaixa] = ?, [operador] = ?, [formapagamento] = ?, [parcelas] = ?, [previsaorecebimento] = ?, [idvendaParcela] = ?, [idcancela] = ? WHERE ([idvenda] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("data", OleDbType.[Date], 0, "data"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("valor", OleDbType.[Double], 0, "valor"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ncaixa", OleDbType.[Integer], 0, "ncaixa"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("formapagamento", OleDbType.WChar, 0, "formapagamento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("parcelas", OleDbType.WChar, 0, "parcelas"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("previsaorecebimento", OleDbType.WChar, 0, "previsaorecebimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("idvendaParcela", OleDbType.WChar, 0, "idvendaParcela"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("idcancela", OleDbType.WChar, 0, "idcancela"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_idvenda", OleDbType.[Integer], 0, "idvenda")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [tvendas2] WHERE ([idvenda] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_idvenda", OleDbType.[Integer], 0, "idvenda")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.tvendas2DataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''The sales of one operator.
        '''</summary>
        Public Function FillByDadosOp(ByVal dataTable As sistemaDataSet.tvendas2DataTable, ByVal operador As String) As Integer
            Dim command As New OleDbCommand(SelectSql & " WHERE ([operador] = ?)", Me.Connection)
            command.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador")).Value = If(operador Is Nothing, DBNull.Value, CObj(operador))
            Return Me.FillWith(command, dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on idvenda.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table talivioSangria.
    '''</summary>
    Partial Public Class talivioSangriaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [Código], [sangria], [alivio], [data], [operador] FROM [talivioSangria]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [talivioSangria] ([sangria], [alivio], [data], [operador]) VALUES (?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("sangria", OleDbType.[Double], 0, "sangria"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("alivio", OleDbType.[Double], 0, "alivio"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("data", OleDbType.WChar, 0, "data"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [talivioSangria] SET [sangria] = ?, [alivio] = ?, [data] = ?, [operador] = ? WHERE ([Código] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("sangria", OleDbType.[Double], 0, "sangria"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("alivio", OleDbType.[Double], 0, "alivio"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("data", OleDbType.WChar, 0, "data"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("operador", OleDbType.WChar, 0, "operador"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, "Código")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [talivioSangria] WHERE ([Código] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, "Código")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.talivioSangriaDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on Código.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table Erros ao colar.
    '''</summary>
    Partial Public Class Erros_ao_colarTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [idproduto], [nota fiscal], [fornecedor], [produtorecebido], [validade], [precocompra], [precovenda], [quantidadecomprada], [quantidadevendida], [datacompra], [codbarras], [lote], [quantdadeestoque], [status] FROM [Erros ao colar]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [Erros ao colar] ([idproduto], [nota fiscal], [fornecedor], [produtorecebido], [validade], [precocompra], [precovenda], [quantidadecomprada], [quantidadevendida], [datacompra], [codbarras], [lote], [quantdadeestoque], [status]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("idproduto", OleDbType.[Integer], 0, "idproduto"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("nota_fiscal", OleDbType.WChar, 0, "nota fiscal"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("fornecedor", OleDbType.WChar, 0, "fornecedor"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("produtorecebido", OleDbType.WChar, 0, "produtorecebido"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("validade", OleDbType.[Date], 0, "validade"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precocompra", OleDbType.[Double], 0, "precocompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("precovenda", OleDbType.[Double], 0, "precovenda"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantidadecomprada", OleDbType.[Double], 0, "quantidadecomprada"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantidadevendida", OleDbType.[Integer], 0, "quantidadevendida"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("datacompra", OleDbType.[Date], 0, "datacompra"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("codbarras", OleDbType.WChar, 0, "codbarras"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("lote", OleDbType.WChar, 0, "lote"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("quantdadeestoque", OleDbType.[Integer], 0, "quantdadeestoque"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("status", OleDbType.WChar, 0, "status"))
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.Erros_ao_colarDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given new rows; the table has no key to update or delete by.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table conf1.
    '''</summary>
    Partial Public Class conf1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [Estabelecimento], [Endereco], [Cidade], [CNPJ], [NdoCaixa], [Imagem] FROM [conf1]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [conf1] ([Estabelecimento], [Endereco], [Cidade], [CNPJ], [NdoCaixa], [Imagem]) VALUES (?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Estabelecimento", OleDbType.WChar, 0, "Estabelecimento"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Endereco", OleDbType.WChar, 0, "Endereco"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Cidade", OleDbType.WChar, 0, "Cidade"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("CNPJ", OleDbType.WChar, 0, "CNPJ"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NdoCaixa", OleDbType.WChar, 0, "NdoCaixa"))
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Imagem", OleDbType.Binary, 0, "Imagem"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [conf1] SET [Estabelecimento] = ?, [Endereco] = ?, [Cidade] = ?, [CNPJ] = ?, [NdoCaixa] = ?, [Imagem] = ? WHERE ([Estabelecimento] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Estabelecimento", OleDbType.WChar, 0, "Estabelecimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Endereco", OleDbType.WChar, 0, "Endereco"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Cidade", OleDbType.WChar, 0, "Cidade"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("CNPJ", OleDbType.WChar, 0, "CNPJ"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NdoCaixa", OleDbType.WChar, 0, "NdoCaixa"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Imagem", OleDbType.Binary, 0, "Imagem"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Estabelecimento", OleDbType.WChar, 0, "Estabelecimento")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [conf1] WHERE ([Estabelecimento] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Estabelecimento", OleDbType.WChar, 0, "Estabelecimento")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.conf1DataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on Estabelecimento.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table banco.
    '''</summary>
    Partial Public Class bancoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectSql As String = "SELECT [cod], [local] FROM [banco]"
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private ReadOnly Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = mdl.GetConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.InsertCommand = New OleDbCommand("INSERT INTO [banco] ([local]) VALUES (?)", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("local", OleDbType.WChar, 0, "local"))
            Me._adapter.UpdateCommand = New OleDbCommand("UPDATE [banco] SET [local] = ? WHERE ([cod] = ?)", Me.Connection)
            Me._adapter.UpdateCommand.UpdatedRowSource = UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("local", OleDbType.WChar, 0, "local"))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_cod", OleDbType.[Integer], 0, "cod")).SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand = New OleDbCommand("DELETE FROM [banco] WHERE ([cod] = ?)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_cod", OleDbType.[Integer], 0, "cod")).SourceVersion = DataRowVersion.Original
        End Sub
        
        Private Function FillWith(ByVal command As OleDbCommand, ByVal dataTable As DataTable) As Integer
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Fill(ByVal dataTable As sistemaDataSet.bancoDataTable) As Integer
            Return Me.FillWith(New OleDbCommand(SelectSql, Me.Connection), dataTable)
        End Function
        
        '''<summary>
        '''Writes the given rows: inserts, and updates and deletes keyed on cod.
        '''</summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            If (dataRows.Length = 0) Then
                Return 0
            End If
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Writes the changes of sistemaDataSet through the TableAdapters that are set; the other tables are left alone.
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _usuariosTableAdapter As usuariosTableAdapter
        
        Private _tcartaoTableAdapter As tcartaoTableAdapter
        
        Private _tcontasTableAdapter As tcontasTableAdapter
        
        Private _testoqueTableAdapter As testoqueTableAdapter
        
        Private _tfornecedoresTableAdapter As tfornecedoresTableAdapter
        
        Private _tfuncionariosTableAdapter As tfuncionariosTableAdapter
        
        Private _titensdavendaTableAdapter As titensdavendaTableAdapter
        
        Private _tprodutosTableAdapter As tprodutosTableAdapter
        
        Private _trecebermercadoriasTableAdapter As trecebermercadoriasTableAdapter
        
        Private _tvendasTableAdapter As tvendasTableAdapter
        
        Private _tcontas1TableAdapter As tcontas1TableAdapter
        
        Private _Despesas_AnuaisTableAdapter As Despesas_AnuaisTableAdapter
        
        Private _confTableAdapter As confTableAdapter
        
        Private _tvendas2TableAdapter As tvendas2TableAdapter
        
        Private _talivioSangriaTableAdapter As talivioSangriaTableAdapter
        
        Private _Erros_ao_colarTableAdapter As Erros_ao_colarTableAdapter
        
        Private _conf1TableAdapter As conf1TableAdapter
        
        Private _bancoTableAdapter As bancoTableAdapter
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        '''<summary>
        '''The designers set it to False: UpdateAll keeps no backup copy of the dataset.
        '''</summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property usuariosTableAdapter() As usuariosTableAdapter
            Get
                Return Me._usuariosTableAdapter
            End Get
            Set
                Me._usuariosTableAdapter = value
            End Set
        End Property
        
        Public Property tcartaoTableAdapter() As tcartaoTableAdapter
            Get
                Return Me._tcartaoTableAdapter
            End Get
            Set
                Me._tcartaoTableAdapter = value
            End Set
        End Property
        
        Public Property tcontasTableAdapter() As tcontasTableAdapter
            Get
                Return Me._tcontasTableAdapter
            End Get
            Set
                Me._tcontasTableAdapter = value
            End Set
        End Property
        
        Public Property testoqueTableAdapter() As testoqueTableAdapter
            Get
                Return Me._testoqueTableAdapter
            End Get
            Set
                Me._testoqueTableAdapter = value
            End Set
        End Property
        
        Public Property tfornecedoresTableAdapter() As tfornecedoresTableAdapter
            Get
                Return Me._tfornecedoresTableAdapter
            End Get
            Set
                Me._tfornecedoresTableAdapter = value
            End Set
        End Property
        
        Public Property tfuncionariosTableAdapter() As tfuncionariosTableAdapter
            Get
                Return Me._tfuncionariosTableAdapter
            End Get
            Set
                Me._tfuncionariosTableAdapter = value
            End Set
        End Property
        
        Public Property titensdavendaTableAdapter() As titensdavendaTableAdapter
            Get
                Return Me._titensdavendaTableAdapter
            End Get
            Set
                Me._titensdavendaTableAdapter = value
            End Set
        End Property
        
        Public Property tprodutosTableAdapter() As tprodutosTableAdapter
            Get
                Return Me._tprodutosTableAdapter
            End Get
            Set
                Me._tprodutosTableAdapter = value
            End Set
        End Property
        
        Public Property trecebermercadoriasTableAdapter() As trecebermercadoriasTableAdapter
            Get
                Return Me._trecebermercadoriasTableAdapter
            End Get
            Set
                Me._trecebermercadoriasTableAdapter = value
            End Set
        End Property
        
        Public Property tvendasTableAdapter() As tvendasTableAdapter
            Get
                Return Me._tvendasTableAdapter
            End Get
            Set
                Me._tvendasTableAdapter = value
            End Set
        End Property
        
        Public Property tcontas1TableAdapter() As tcontas1TableAdapter
            Get
                Return Me._tcontas1TableAdapter
            End Get
            Set
                Me._tcontas1TableAdapter = value
            End Set
        End Property
        
        Public Property Despesas_AnuaisTableAdapter() As Despesas_AnuaisTableAdapter
            Get
                Return Me._Despesas_AnuaisTableAdapter
            End Get
            Set
                Me._Despesas_AnuaisTableAdapter = value
            End Set
        End Property
        
        Public Property confTableAdapter() As confTableAdapter
            Get
                Return Me._confTableAdapter
            End Get
            Set
                Me._confTableAdapter = value
            End Set
        End Property
        
        Public Property tvendas2TableAdapter() As tvendas2TableAdapter
            Get
                Return Me._tvendas2TableAdapter
            End Get
            Set
                Me._tvendas2TableAdapter = value
            End Set
        End Property
        
        Public Property talivioSangriaTableAdapter() As talivioSangriaTableAdapter
            Get
                Return Me._talivioSangriaTableAdapter
            End Get
            Set
                Me._talivioSangriaTableAdapter = value
            End Set
        End Property
        
        Public Property Erros_ao_colarTableAdapter() As Erros_ao_colarTableAdapter
            Get
                Return Me._Erros_ao_colarTableAdapter
            End Get
            Set
                Me._Erros_ao_colarTableAdapter = value
            End Set
        End Property
        
        Public Property conf1TableAdapter() As conf1TableAdapter
            Get
                Return Me._conf1TableAdapter
            End Get
            Set
                Me._conf1TableAdapter = value
            End Set
        End Property
        
        Public Property bancoTableAdapter() As bancoTableAdapter
            Get
                Return Me._bancoTableAdapter
            End Get
            Set
                Me._bancoTableAdapter = value
            End Set
        End Property
        
        '''<summary>
        '''Writes the rows in the given state, table by table in the order of the dataset.
        '''</summary>
        Private Function UpdateRows(ByVal dataSet As sistemaDataSet, ByVal state As DataViewRowState) As Integer
            Dim result As Integer = 0
            If (Not (Me._usuariosTableAdapter) Is Nothing) Then
                result = (result + Me._usuariosTableAdapter.Update(dataSet.usuarios.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tcartaoTableAdapter) Is Nothing) Then
                result = (result + Me._tcartaoTableAdapter.Update(dataSet.tcartao.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tcontasTableAdapter) Is Nothing) Then
                result = (result + Me._tcontasTableAdapter.Update(dataSet.tcontas.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._testoqueTableAdapter) Is Nothing) Then
                result = (result + Me._testoqueTableAdapter.Update(dataSet.testoque.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tfornecedoresTableAdapter) Is Nothing) Then
                result = (result + Me._tfornecedoresTableAdapter.Update(dataSet.tfornecedores.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tfuncionariosTableAdapter) Is Nothing) Then
                result = (result + Me._tfuncionariosTableAdapter.Update(dataSet.tfuncionarios.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._titensdavendaTableAdapter) Is Nothing) Then
                result = (result + Me._titensdavendaTableAdapter.Update(dataSet.titensdavenda.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tprodutosTableAdapter) Is Nothing) Then
                result = (result + Me._tprodutosTableAdapter.Update(dataSet.tprodutos.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._trecebermercadoriasTableAdapter) Is Nothing) Then
                result = (result + Me._trecebermercadoriasTableAdapter.Update(dataSet.trecebermercadorias.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tvendasTableAdapter) Is Nothing) Then
                result = (result + Me._tvendasTableAdapter.Update(dataSet.tvendas.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tcontas1TableAdapter) Is Nothing) Then
                result = (result + Me._tcontas1TableAdapter.Update(dataSet.tcontas1.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._Despesas_AnuaisTableAdapter) Is Nothing) Then
                result = (result + Me._Despesas_AnuaisTableAdapter.Update(dataSet.Despesas_Anuais.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._confTableAdapter) Is Nothing) Then
                result = (result + Me._confTableAdapter.Update(dataSet.conf.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tvendas2TableAdapter) Is Nothing) Then
                result = (result + Me._tvendas2TableAdapter.Update(dataSet.tvendas2.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._talivioSangriaTableAdapter) Is Nothing) Then
                result = (result + Me._talivioSangriaTableAdapter.Update(dataSet.talivioSangria.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._Erros_ao_colarTableAdapter) Is Nothing) Then
                result = (result + Me._Erros_ao_colarTableAdapter.Update(dataSet.Erros_ao_colar.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._conf1TableAdapter) Is Nothing) Then
                result = (result + Me._conf1TableAdapter.Update(dataSet.conf1.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._bancoTableAdapter) Is Nothing) Then
                result = (result + Me._bancoTableAdapter.Update(dataSet.banco.Select(Nothing, Nothing, state)))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Writes the rows in the given state, table by table in the reverse order (for deletes).
        '''</summary>
        Private Function UpdateRowsBottomUp(ByVal dataSet As sistemaDataSet, ByVal state As DataViewRowState) As Integer
            Dim result As Integer = 0
            If (Not (Me._bancoTableAdapter) Is Nothing) Then
                result = (result + Me._bancoTableAdapter.Update(dataSet.banco.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._conf1TableAdapter) Is Nothing) Then
                result = (result + Me._conf1TableAdapter.Update(dataSet.conf1.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._Erros_ao_colarTableAdapter) Is Nothing) Then
                result = (result + Me._Erros_ao_colarTableAdapter.Update(dataSet.Erros_ao_colar.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._talivioSangriaTableAdapter) Is Nothing) Then
                result = (result + Me._talivioSangriaTableAdapter.Update(dataSet.talivioSangria.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tvendas2TableAdapter) Is Nothing) Then
                result = (result + Me._tvendas2TableAdapter.Update(dataSet.tvendas2.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._confTableAdapter) Is Nothing) Then
                result = (result + Me._confTableAdapter.Update(dataSet.conf.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._Despesas_AnuaisTableAdapter) Is Nothing) Then
                result = (result + Me._Despesas_AnuaisTableAdapter.Update(dataSet.Despesas_Anuais.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tcontas1TableAdapter) Is Nothing) Then
                result = (result + Me._tcontas1TableAdapter.Update(dataSet.tcontas1.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tvendasTableAdapter) Is Nothing) Then
                result = (result + Me._tvendasTableAdapter.Update(dataSet.tvendas.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._trecebermercadoriasTableAdapter) Is Nothing) Then
                result = (result + Me._trecebermercadoriasTableAdapter.Update(dataSet.trecebermercadorias.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tprodutosTableAdapter) Is Nothing) Then
                result = (result + Me._tprodutosTableAdapter.Update(dataSet.tprodutos.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._titensdavendaTableAdapter) Is Nothing) Then
                result = (result + Me._titensdavendaTableAdapter.Update(dataSet.titensdavenda.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tfuncionariosTableAdapter) Is Nothing) Then
                result = (result + Me._tfuncionariosTableAdapter.Update(dataSet.tfuncionarios.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tfornecedoresTableAdapter) Is Nothing) Then
                result = (result + Me._tfornecedoresTableAdapter.Update(dataSet.tfornecedores.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._testoqueTableAdapter) Is Nothing) Then
                result = (result + Me._testoqueTableAdapter.Update(dataSet.testoque.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tcontasTableAdapter) Is Nothing) Then
                result = (result + Me._tcontasTableAdapter.Update(dataSet.tcontas.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tcartaoTableAdapter) Is Nothing) Then
                result = (result + Me._tcartaoTableAdapter.Update(dataSet.tcartao.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._usuariosTableAdapter) Is Nothing) Then
                result = (result + Me._usuariosTableAdapter.Update(dataSet.usuarios.Select(Nothing, Nothing, state)))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Writes the new, changed and deleted rows of every table whose adapter is set, in the order UpdateOrder gives,
        '''and returns the number of rows written.
        '''</summary>
        Public Function UpdateAll(ByVal dataSet As sistemaDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                result = (result + Me.UpdateRows(dataSet, DataViewRowState.ModifiedCurrent))
                result = (result + Me.UpdateRows(dataSet, DataViewRowState.Added))
            Else
                result = (result + Me.UpdateRows(dataSet, DataViewRowState.Added))
                result = (result + Me.UpdateRows(dataSet, DataViewRowState.ModifiedCurrent))
            End If
            result = (result + Me.UpdateRowsBottomUp(dataSet, DataViewRowState.Deleted))
            Return result
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
