Partial Public Class incluirProdutos
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents btnAddNew As System.Windows.Forms.Button
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents txtNomeProduto As System.Windows.Forms.TextBox
	Friend WithEvents txtcodFornecedor As System.Windows.Forms.TextBox
	Friend WithEvents txtcodCategoria As System.Windows.Forms.TextBox
	Friend WithEvents txtEstoque As System.Windows.Forms.TextBox
	Friend WithEvents txtPreco As System.Windows.Forms.TextBox
	Friend WithEvents txtQuantidade As System.Windows.Forms.TextBox
	Friend WithEvents txtMinimo As System.Windows.Forms.TextBox
	Friend WithEvents txtPedido As System.Windows.Forms.TextBox

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txtNomeProduto = New System.Windows.Forms.TextBox()
		Me.txtcodFornecedor = New System.Windows.Forms.TextBox()
		Me.txtcodCategoria = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.btnAddNew = New System.Windows.Forms.Button()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.txtEstoque = New System.Windows.Forms.TextBox()
		Me.txtPreco = New System.Windows.Forms.TextBox()
		Me.txtQuantidade = New System.Windows.Forms.TextBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.txtMinimo = New System.Windows.Forms.TextBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.txtPedido = New System.Windows.Forms.TextBox()
		Me.TextBox4 = New System.Windows.Forms.TextBox()
		Me.TextBox5 = New System.Windows.Forms.TextBox()
		Me.TextBox8 = New System.Windows.Forms.TextBox()
		Me.TextBox9 = New System.Windows.Forms.TextBox()
		Me.TextBox10 = New System.Windows.Forms.TextBox()
		Me.TextBox11 = New System.Windows.Forms.TextBox()
		Me.SuspendLayout()
		'
		'txtNomeProduto
		'
		Me.txtNomeProduto.Location = New System.Drawing.Point(152, 16)
		Me.txtNomeProduto.Name = "txtNomeProduto"
		Me.txtNomeProduto.Size = New System.Drawing.Size(168, 20)
		Me.txtNomeProduto.TabIndex = 0
		Me.txtNomeProduto.Text = ""
		'
		'txtcodFornecedor
		'
		Me.txtcodFornecedor.Location = New System.Drawing.Point(152, 40)
		Me.txtcodFornecedor.Name = "txtcodFornecedor"
		Me.txtcodFornecedor.TabIndex = 1
		Me.txtcodFornecedor.Text = ""
		'
		'txtcodCategoria
		'
		Me.txtcodCategoria.Location = New System.Drawing.Point(152, 64)
		Me.txtcodCategoria.Name = "txtcodCategoria"
		Me.txtcodCategoria.TabIndex = 2
		Me.txtcodCategoria.Text = ""
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(128, 23)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Nome do Produto :"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(16, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(128, 23)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Código do Fornecedor :"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(16, 64)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(128, 23)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Código da Categoria :"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'btnAddNew
		'
		Me.btnAddNew.Location = New System.Drawing.Point(104, 216)
		Me.btnAddNew.Name = "btnAddNew"
		Me.btnAddNew.Size = New System.Drawing.Size(152, 23)
		Me.btnAddNew.TabIndex = 6
		Me.btnAddNew.Text = "Incluir Novo Produto"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(16, 136)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(128, 23)
		Me.Label4.TabIndex = 12
		Me.Label4.Text = "Estoque :"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(16, 112)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(128, 23)
		Me.Label5.TabIndex = 11
		Me.Label5.Text = "Preço :"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(16, 88)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(128, 23)
		Me.Label6.TabIndex = 10
		Me.Label6.Text = "Quantidade :"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtEstoque
		'
		Me.txtEstoque.Location = New System.Drawing.Point(152, 136)
		Me.txtEstoque.Name = "txtEstoque"
		Me.txtEstoque.TabIndex = 9
		Me.txtEstoque.Text = ""
		'
		'txtPreco
		'
		Me.txtPreco.Location = New System.Drawing.Point(152, 112)
		Me.txtPreco.Name = "txtPreco"
		Me.txtPreco.TabIndex = 8
		Me.txtPreco.Text = ""
		'
		'txtQuantidade
		'
		Me.txtQuantidade.Location = New System.Drawing.Point(152, 88)
		Me.txtQuantidade.Name = "txtQuantidade"
		Me.txtQuantidade.Size = New System.Drawing.Size(96, 20)
		Me.txtQuantidade.TabIndex = 7
		Me.txtQuantidade.Text = ""
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(16, 184)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(128, 23)
		Me.Label9.TabIndex = 18
		Me.Label9.Text = "Mínimo :"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtMinimo
		'
		Me.txtMinimo.Location = New System.Drawing.Point(152, 184)
		Me.txtMinimo.Name = "txtMinimo"
		Me.txtMinimo.Size = New System.Drawing.Size(96, 20)
		Me.txtMinimo.TabIndex = 15
		Me.txtMinimo.Text = ""
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(16, 160)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(128, 23)
		Me.Label10.TabIndex = 14
		Me.Label10.Text = "Pedido :"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtPedido
		'
		Me.txtPedido.Location = New System.Drawing.Point(152, 160)
		Me.txtPedido.Name = "txtPedido"
		Me.txtPedido.TabIndex = 13
		Me.txtPedido.Text = ""
		'
		'TextBox4
		'
		Me.TextBox4.Location = New System.Drawing.Point(152, 136)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.TabIndex = 9
		Me.TextBox4.Text = ""
		'
		'TextBox5
		'
		Me.TextBox5.Location = New System.Drawing.Point(152, 112)
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.TabIndex = 8
		Me.TextBox5.Text = ""
		'
		'TextBox8
		'
		Me.TextBox8.Location = New System.Drawing.Point(152, 88)
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.TabIndex = 7
		Me.TextBox8.Text = ""
		'
		'TextBox9
		'
		Me.TextBox9.Location = New System.Drawing.Point(152, 184)
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.TabIndex = 15
		Me.TextBox9.Text = ""
		'
		'TextBox10
		'
		Me.TextBox10.Location = New System.Drawing.Point(152, 64)
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.TabIndex = 2
		Me.TextBox10.Text = ""
		'
		'TextBox11
		'
		Me.TextBox11.Location = New System.Drawing.Point(152, 40)
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.TabIndex = 1
		Me.TextBox11.Text = ""
		'
		'incluirProdutos
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(344, 246)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.txtMinimo)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.txtPedido)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.txtEstoque)
		Me.Controls.Add(Me.txtPreco)
		Me.Controls.Add(Me.txtQuantidade)
		Me.Controls.Add(Me.btnAddNew)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtcodCategoria)
		Me.Controls.Add(Me.txtcodFornecedor)
		Me.Controls.Add(Me.txtNomeProduto)
		Me.Controls.Add(Me.TextBox4)
		Me.Controls.Add(Me.TextBox5)
		Me.Controls.Add(Me.TextBox8)
		Me.Controls.Add(Me.TextBox9)
		Me.Controls.Add(Me.TextBox10)
		Me.Controls.Add(Me.TextBox11)
		Me.Name = "incluirProdutos"
		Me.Text = "Incluir Produtos Novos"
		Me.ResumeLayout(False)

	End Sub

End Class
