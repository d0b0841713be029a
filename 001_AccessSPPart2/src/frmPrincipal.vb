Partial Public Class frmPrincipal

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment. Run blocks until the main window closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmPrincipal)
    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnProductsAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsAddItem.Click, MenuItem3.Click
        Dim incluir As New incluirProdutos
        incluir.MdiParent = Me
        incluir.Show()
    End Sub

    Private Sub btnProductsUpdateItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsUpdateItem.Click, MenuItem4.Click
        ' This part has no update form. The ID text is converted to Integer implicitly, so an empty
        ' or non-numeric ID is refused before the name is asked for.
        Dim ProductID As String = InputBox("Product ID:", "Update Item")
        If Not IsNumeric(ProductID) Then
            MessageBox.Show("Product ID must be a number.", "Update Item")
            Return
        End If
        Dim ProductName As String = InputBox("New product name:", "Update Item")
        Dim Produto As New AcessoBD
        Produto.ProductsUpdateItem(ProductID, ProductName)
    End Sub

    Private Sub btnProductsDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsDeleteItem.Click, MenuItem5.Click
        Dim Produto As New AcessoBD
        Dim ProductID As String = InputBox("Product ID:", "Delete Item")
        If Not IsNumeric(ProductID) Then
            MessageBox.Show("Product ID must be a number.", "Delete Item")
            Return
        End If
        Produto.ProductsDeleteItem(ProductID)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click, btnProductsList.Click
        ' Each click opens another list window. Setting MdiParent before Show keeps it inside this
        ' window, which is an MDI container.
        Dim produtos As New listaProdutos
        produtos.MdiParent = Me
        produtos.Show()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' Closing the main window ends Application.Run, and with it the program.
        Me.Close()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        MessageBox.Show(Application.ProductName & " " & Application.ProductVersion, "Sobre")
    End Sub
End Class
