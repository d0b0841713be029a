Partial Public Class listaProdutos

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub listaProdutos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Produtos As New AcessoBD
        ' ProductsList names its table "Products", so the grid is bound to that table by name.
        DataGrid1.SetDataBinding(Produtos.ProductsList(), "Products")
    End Sub
End Class
