Partial Public Class incluirProdutos

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Dim Produto As New AcessoBD
        ' Supplier and category text are converted to Integer implicitly, so empty or non-numeric
        ' text throws before the database is reached.
        Produto.ProductsAddItem(txtProductName.Text, txtSupplierID.Text, txtCategoryID.Text)

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub
End Class
