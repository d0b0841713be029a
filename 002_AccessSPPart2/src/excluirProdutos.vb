Option Strict On
Option Explicit On

Imports System.Data.OleDb


Public Class excluirProdutos

   Public Sub New()
      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()

      'Add any initialization after the InitializeComponent() call
   End Sub

   Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

      Dim prodDeletar As New AcessoBD()

      If Not IsNumeric(txtProductID.Text) Then
         MessageBox.Show("Informe o código do produto em números.", "Excluir Produto")
         Return
      End If
      prodDeletar.deletarProdutos(CInt(txtProductID.Text))
   End Sub

End Class
