Partial Public Class incluirProdutos

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

	Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
		Dim incluirProduto As AcessoBD
		incluirProduto = New AcessoBD

		' Only the quantity is passed as raw text; every other field but the name must be a number.
		If Not (IsNumeric(txtcodFornecedor.Text) AndAlso IsNumeric(txtcodCategoria.Text) AndAlso IsNumeric(txtPreco.Text) _
			AndAlso IsNumeric(txtEstoque.Text) AndAlso IsNumeric(txtPedido.Text) AndAlso IsNumeric(txtMinimo.Text)) Then
			MessageBox.Show("Preencha fornecedor, categoria, preço, estoque, pedido e mínimo com números.", "Incluir Produtos Novos")
			Return
		End If
		incluirProduto.incluirProdutos(txtNomeProduto.Text, CInt(txtcodFornecedor.Text), CInt(txtcodCategoria.Text), txtQuantidade.Text, CDbl(txtPreco.Text), CInt(txtEstoque.Text), CInt(txtPedido.Text), CInt(txtMinimo.Text))
	End Sub

	Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub
End Class
