Option Strict On
Option Explicit On

Imports System.Data.OleDb


Public Class atualizarProdutos

   Public Sub New()
      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()

      'Add any initialization after the InitializeComponent() call
   End Sub

   Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

      Dim prodAtualizar As New AcessoBD()

      If Not IsNumeric(txtProductID.Text) Then
         MessageBox.Show("Informe o código do produto em números.", "Atualizar Produtos")
         Return
      End If
      prodAtualizar.atualizarProdutos(CInt(txtProductID.Text), txtProductName.Text)
   End Sub

End Class
