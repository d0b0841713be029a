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

		' CInt and CDbl throw on empty or non-numeric text before anything is saved; the
		' quantity is passed as raw text.
		incluirProduto.incluirProdutos(txtNomeProduto.Text, CInt(txtcodFornecedor.Text), CInt(txtcodCategoria.Text), txtQuantidade.Text, CDbl(txtPreco.Text), CInt(txtEstoque.Text), CInt(txtPedido.Text), CInt(txtMinimo.Text))
	End Sub

	Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub
End Class
