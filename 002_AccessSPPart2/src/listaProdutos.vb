Option Strict On
Option Explicit On

Public Class listaProdutos

   Public Sub New()
      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()
   End Sub

   Private Sub listaProdutos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      Dim prodListar As New AcessoBD()

      ' listarProdutos names its only table "Products", so the grid is bound to it by that name.
      DataGrid1.SetDataBinding(prodListar.listarProdutos(), "Products")
   End Sub

End Class
