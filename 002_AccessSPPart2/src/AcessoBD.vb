Option Strict On
Option Explicit On

Imports System.Data
Imports System.Data.OleDb


''' <summary>
''' Runs the stored queries of the Jet database. Each method opens its own connection and no
''' state is kept between calls, so a fresh instance per click is enough.
''' </summary>
Public Class AcessoBD

   ''' <summary>
   ''' Shared by every method, so changing the path or provider here moves all calls to another
   ''' database file.
   ''' </summary>
   Private Shared connectionString As String = _
      "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source=d:\teste\Northwind.mdb"

   ''' <summary>
   ''' Returns one DataSet whose only table is named Products; callers must look it up by that
   ''' name.
   ''' </summary>
   Public Function listarProdutos() As DataSet
      ' Cria uma instrução SQL em uma variável 
      Dim sqlStatement As String = "EXECUTE spListaProdutos"

      Dim connection As New OleDbConnection(connectionString)
      ' Fill opens the closed connection itself and closes it again afterwards, which is why no
      ' Open or Close appears here.
      Dim dataAdapter As New OleDbDataAdapter(sqlStatement, connection)

      Dim result As New DataSet()
      dataAdapter.Fill(result, "Products")

      ' Retorna o DataSet para a rotina que o requisitou
      Return result
   End Function


   ''' <summary>
   ''' Values reach spIncluiProduto in the order the parameters are added below, not by their
   ''' names.
   ''' </summary>
   Public Sub incluirProdutos(ByVal ProductName As String, ByVal SupplierID As Integer, _
      ByVal CategoryID As Integer, ByVal QuantityPerUnit As String, ByVal UnitPrice As Double, _
      ByVal UnitsInStock As Integer, ByVal UnitsOnOrder As Integer, ByVal ReorderLevel As Integer)

      'Cria um comando
      Dim command As New OleDbCommand()

      ' Associa o ProductName de entrada ao parâmetro ProductName
      Dim parameterProductName As New OleDbParameter()

      ' Associa o SupplierID de entrada ao parâmetro SupplierID
      Dim parameterSupplierID As New OleDbParameter()

      ' Associa o CategoryID de entrada ao parâmetro CategoryID
      Dim parameterCategoryID As New OleDbParameter()

      ' Associa o QuantityPerUnit de entrada ao parâmetro QuantityPerUnit
      Dim parameterQuantityPerUnit As New OleDbParameter()

      ' Associa o UnitPrice de entrada ao parâmetro UnitPrice
      Dim parameterUnitPrice As New OleDbParameter()

      ' Associa o UnitsInStock de entrada ao parâmetro UnitsInStock
      Dim parameterUnitsInStock As New OleDbParameter()

      ' Associa o UnitsOnOrder de entrada ao parâmetro UnitsOnOrder
      Dim parameterUnitsOnOrder As New OleDbParameter()

      ' Associa o ReorderLevel de entrada ao parâmetro ReorderLevel
      Dim parameterReorderLevel As New OleDbParameter()




      Dim connection As New OleDbConnection(connectionString)

      ' Atribuir conexão ao comando 
      command.Connection = connection

      ' Configura o nome e o tipo do parâmetro
      With parameterProductName
         ' OLE DB binds parameters by position and ParameterName is only a label, so the Add
         ' order below must match the order the stored query declares its parameters.
         .ParameterName = "nomeProduto"
         .OleDbType = OleDbType.VarChar
         .Size = 40
         .Value = ProductName
      End With

      ' Add the parameter to the Parameters collection. 
      command.Parameters.Add(parameterProductName)

      ' Configura o nome e o tipo do parâmetro
      With parameterSupplierID
         .ParameterName = "codFornecedor"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = SupplierID

      End With

      ' Add the parameter to the Parameters collection. 
      command.Parameters.Add(parameterSupplierID)

      ' Configura o nome e o tipo do parâmetro
      With parameterCategoryID
         .ParameterName = "codCategoria"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = CategoryID
      End With

      ' Add the parameter to the Parameters collection. 
      command.Parameters.Add(parameterCategoryID)

      ' Configura o nome e o tipo do parâmetro
      With parameterQuantityPerUnit
         .ParameterName = "quantidade"
         .OleDbType = OleDbType.VarChar
         .Size = 20
         .Value = QuantityPerUnit
      End With

      ' Add the parameter to the Parameters collection. 
      command.Parameters.Add(parameterQuantityPerUnit)

      ' Configura o nome e o tipo do parâmetro
      With parameterUnitPrice
         .ParameterName = "precoUnitario"
         ' Currency is a fixed-point type with four decimal places, so the Double is sent in
         ' that form.
         .OleDbType = OleDbType.Currency
         .Value = UnitPrice
      End With

      ' Add the parameter to the Parameters collection. 
      command.Parameters.Add(parameterUnitPrice)

      ' Configura o nome e o tipo do parâmetro
      With parameterUnitsInStock
         .ParameterName = "uniEstoque"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = UnitsInStock

      End With

      ' Add the parameter to the Parameters collection.     
      command.Parameters.Add(parameterUnitsInStock)

      ' Configura o nome e o tipo do parâmetro
      With parameterUnitsOnOrder
         .ParameterName = "uniPedido"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = UnitsOnOrder
      End With

      ' Add the parameter to the Parameters collection.     
      command.Parameters.Add(parameterUnitsOnOrder)

      ' Configura o nome e o tipo do parâmetro
      With parameterReorderLevel
         .ParameterName = "nivelUnidade"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = ReorderLevel
      End With

      ' Add the parameter to the Parameters collection.     
      command.Parameters.Add(parameterReorderLevel)
      ' CommandType stays Text, so the provider runs this EXECUTE statement and fills its
      ' parameters by position.
      command.CommandText = "EXECUTE spIncluiProduto"

      ' The connection is held open only for the single ExecuteNonQuery call.
      connection.Open()
      Try
         command.ExecuteNonQuery()
      Finally
         connection.Close()
      End Try
   End Sub


   ''' <summary>
   ''' Renames the product with the given code; the parameters must stay in the order
   ''' codigoProduto, then nomeProduto.
   ''' </summary>
   Public Sub atualizarProdutos(ByVal ProductID As Integer, ByVal ProductName As String)

      'Cria um comando
      Dim command As New OleDbCommand()

      ' Associa o ProductID de entrada aos parâmetros
      Dim parameterProdutoID As New OleDbParameter()

      ' Associa o ProductName de entrada ao parâmetro ProductName
      Dim parameterProductName As New OleDbParameter()

      Dim connection As New OleDbConnection(connectionString)

      ' Atribuir conexão ao comando 
      command.Connection = connection

      ' Configura o nome e o tipo do parâmetro do ID do Produto
      With parameterProdutoID
         ' Added first because position, not name, decides which query parameter receives the
         ' code.
         .ParameterName = "codigoProduto"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = ProductID
      End With

      ' Add the parameter to the Parameters collection. 
      command.Parameters.Add(parameterProdutoID)

      ' Configura o nome e o tipo do parâmetro do nome do Produto
      With parameterProductName
         .ParameterName = "nomeProduto"
         .OleDbType = OleDbType.VarChar
         .Size = 40
         .Value = ProductName
      End With

      ' Adiciona o parâmetro à coleção 
      command.Parameters.Add(parameterProductName)
      command.CommandText = "EXECUTE spAtualizaProdutos"

      connection.Open()
      Try
         command.ExecuteNonQuery()
      Finally
         connection.Close()
      End Try
   End Sub

   ''' <summary>
   ''' Deletes by product code; the row count returned by ExecuteNonQuery is not read here.
   ''' </summary>
   Public Sub deletarProdutos(ByVal ProductID As Integer)

      'Cria um comando
      Dim command As New OleDbCommand()

      ' Associa o ProductID de entrada aos parâmetros
      Dim parameterProdutoID As New OleDbParameter()

      Dim connection As New OleDbConnection(connectionString)

      ' Atribuir conexão ao comando 
      command.Connection = connection

      ' Configura o nome e o tipo do parâmetro do ID do Produto
      With parameterProdutoID
         .ParameterName = "codigoProduto"
         .OleDbType = OleDbType.Integer
         .Size = 4
         .Value = ProductID
      End With

      ' Adiciona o parâmetro à coleção 
      command.Parameters.Add(parameterProdutoID)
      command.CommandText = "EXECUTE spDeletaProduto"

      connection.Open()
      Try
         command.ExecuteNonQuery()
      Finally
         connection.Close()
      End Try

   End Sub

End Class
