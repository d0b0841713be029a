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

      ' CInt throws when the code box is empty or not a number, so nothing is deleted.
      prodDeletar.deletarProdutos(CInt(txtProductID.Text))
   End Sub

End Class
