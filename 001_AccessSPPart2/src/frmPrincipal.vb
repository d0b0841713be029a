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

    Private Sub btnProductsList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsList.Click

    End Sub

    Private Sub btnProductsAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsAddItem.Click
    End Sub

    Private Sub btnProductsUpdateItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsUpdateItem.Click
    End Sub

    Private Sub btnProductsDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductsDeleteItem.Click

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Each click opens another list window. Setting MdiParent before Show keeps it inside this
        ' window, which is an MDI container.
        Dim produtos As New listaProdutos
        produtos.MdiParent = Me
        produtos.Show()
    End Sub
End Class
