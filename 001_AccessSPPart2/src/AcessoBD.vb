' Runs saved Access queries over OLE DB for the product table. ProductsList reads every row the
' list query returns into a DataSet, and the other three methods add, rename or delete one product
' through typed parameters. Each method builds and closes its own connection from the shared
' connection string, which is the only state they share.
Imports System.Data.OleDb

Public Class AcessoBD
    ''' <summary>
    ''' Shared by all instances, and each method opens a new connection from it, so changing the
    ''' database location only needs this line.
    ''' </summary>
    Private Shared connectionString As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source=d:\teste\Northwind.mdb"


    Public Function ProductsList() As DataSet

        Dim strSQL As String
        strSQL = "EXECUTE spListaProdutos"
        Dim dbConn As New OleDbConnection(connectionString)
        Dim dbAdapter As New OleDbDataAdapter(strSQL, dbConn)
        Dim dsProducts As New DataSet
        ' Fill opens and closes the still-closed connection itself, and names the result table
        ' "Products" for callers to look up.
        dbAdapter.Fill(dsProducts, "Products")
        Return dsProducts
    End Function
    Public Sub ProductsAddItem(ByVal ProductName As String, ByVal SupplierID As Integer, ByVal CategoryID As Integer)
        Dim oCmd As New OleDbCommand
        Dim parProductName As New OleDbParameter
        Dim parSupplierID As New OleDbParameter
        Dim parCategoryID As New OleDbParameter
        Dim oConn As New OleDbConnection(connectionString)
        oCmd.Connection = oConn


        With parProductName
            .ParameterName = "inProductName"
            .OleDbType = OleDbType.VarChar '“inProductName” is mapped as  “Text”
            ' An input string longer than 40 characters is cut to 40 when it is sent.
            .Size = 40
            .Value = ProductName
        End With
        ' OLE DB binds parameters by the order they are added, not by name, so these three Add
        ' calls must follow the order the saved query declares.
        oCmd.Parameters.Add(parProductName)


        With parSupplierID
            .ParameterName = "inSupplierID"
            .OleDbType = OleDbType.Integer
            .Size = 4
            .Value = SupplierID
        End With
        oCmd.Parameters.Add(parSupplierID)

        With parCategoryID
            .ParameterName = "inCategoryID"
            .OleDbType = OleDbType.Integer
            .Size = 4
            .Value = CategoryID
        End With
        oCmd.Parameters.Add(parCategoryID)

        oCmd.CommandText = "EXECUTE procProductsAddItem"
        ' Open sits outside the Try, so a failed open leaves nothing to close, while the Finally
        ' closes the connection even when the query throws.
        oConn.Open()
        Try
            oCmd.ExecuteNonQuery()
        Finally
            oConn.Close()
        End Try
    End Sub
    Public Sub ProductsUpdateItem(ByVal ProductID As Integer, ByVal ProductName As String)
        Dim oCmd As New OleDbCommand
        Dim parProductID As New OleDbParameter
        Dim parProductName As New OleDbParameter
        Dim oConn As New OleDbConnection(connectionString)
        oCmd.Connection = oConn

        With parProductID
            .ParameterName = "inProductID"
            .OleDbType = OleDbType.Integer
            .Size = 4
            .Value = ProductID
        End With
        oCmd.Parameters.Add(parProductID)


        With parProductName
            .ParameterName = "inProductName"
            .OleDbType = OleDbType.VarChar ' "inProductName" is mapped as "Text" 
            .Size = 40
            .Value = ProductName
        End With
        oCmd.Parameters.Add(parProductName)

        ' Parameters were added ID first, then name, matching the query's order.
        oCmd.CommandText = "EXECUTE procProductsUpdateItem"
        oConn.Open()
        Try
            oCmd.ExecuteNonQuery()
        Finally
            oConn.Close()
        End Try
    End Sub
    Public Sub ProductsDeleteItem(ByVal ProductID As Integer)
        Dim oCmd As New OleDbCommand
        Dim parProductID As New OleDbParameter
        Dim oConn As New OleDbConnection(connectionString)
        oCmd.Connection = oConn
        'take ProductID
        With parProductID
            .ParameterName = "inProductID"
            .OleDbType = OleDbType.Integer
            .Size = 4
            .Value = ProductID
        End With
        oCmd.Parameters.Add(parProductID)

        oCmd.CommandText = "EXECUTE procProductsDeleteItem"
        oConn.Open()
        Try
            oCmd.ExecuteNonQuery()
        Finally
            oConn.Close()
        End Try
    End Sub
End Class
