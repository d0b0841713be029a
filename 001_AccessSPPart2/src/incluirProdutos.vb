Partial Public Class incluirProdutos

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Dim Produto As New AcessoBD
        ' Supplier and category text are converted to Integer implicitly, so both must be numbers.
        If Not (IsNumeric(txtSupplierID.Text) AndAlso IsNumeric(txtCategoryID.Text)) Then
            MessageBox.Show("Supplier ID and Category ID must be numbers.", "ProductAddItem")
            Return
        End If
        Produto.ProductsAddItem(txtProductName.Text, txtSupplierID.Text, txtCategoryID.Text)

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub
End Class
