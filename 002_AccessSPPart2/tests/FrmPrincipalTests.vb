''' <summary>The jobs of part 002, reached through the main window's menu as a user reaches them.</summary>
Public Class FrmPrincipalTests
    Inherits DatabaseTest

    ''' <summary>
    ''' A new test object is made for each test, so each test gets its own main window, created
    ''' after the base constructor has built a fresh database.
    ''' </summary>
    Private ReadOnly principal As New frmPrincipal

    Public Sub New()
        principal.Show()
    End Sub

    ''' <summary>Clicks a menu item and returns the window it opened.</summary>
    Private Function Open(Of T As Form)(ByVal item As MenuItem) As T
        item.PerformClick()
        ' The newest child is taken as the last one, so this still works while earlier windows
        ' stay open, as in JanelasTilesTheOpenWindows.
        Return CType(principal.MdiChildren(principal.MdiChildren.Length - 1), T)
    End Function

    <Fact>
    Public Sub ListarProdutosShowsTheRowsOfTheDatabase()
        Sql("INSERT INTO Products (ProductName) VALUES ('Chai'), ('Chang');")
        Dim lista As listaProdutos = Open(Of listaProdutos)(principal.MenuItem2)
        Assert.Equal("Chai", lista.DataGrid1(0, 1))
        Assert.Equal("Chang", lista.DataGrid1(1, 1))
        Assert.Equal(2, lista.BindingContext(lista.DataGrid1.DataSource, "Products").Count)
    End Sub

    <Fact>
    Public Sub IncluirSavesEveryFieldAndRefusesAnEmptySupplier()
        Dim incluir As incluirProdutos = Open(Of incluirProdutos)(principal.MenuItem3)
        incluir.txtNomeProduto.Text = "Guaraná"
        incluir.txtcodCategoria.Text = "1"
        incluir.txtQuantidade.Text = "12 latas"
        ' The price is formatted in the current culture, the way a user there would type it.
        incluir.txtPreco.Text = (4.5).ToString()
        incluir.txtEstoque.Text = "20"
        incluir.txtPedido.Text = "5"
        incluir.txtMinimo.Text = "3"
        ' Every field but the supplier is filled, so the single dialog is the refusal, and the
        ' next line shows no row was saved.
        Assert.Equal("Incluir Produtos Novos" & vbLf, Dialogs(Sub() incluir.btnAddNew.PerformClick()))
        Assert.Equal("", Sql("SELECT * FROM Products;"))

        incluir.txtcodFornecedor.Text = "10"
        incluir.btnAddNew.PerformClick()
        ' SELECT * returns the columns in table order; the leading 1 is the ProductID the database
        ' gave the only row.
        Assert.Equal("1|Guaraná|10|1|12 latas|4.5|20|5|3" & vbLf, Sql("SELECT * FROM Products;"))
    End Sub

    <Fact>
    Public Sub AtualizarRenamesOnlyThatProductAndRefusesAnEmptyCode()
        Sql("INSERT INTO Products (ProductID, ProductName) VALUES (7, 'Chai'), (8, 'Chang');")
        Dim atualizar As atualizarProdutos = Open(Of atualizarProdutos)(principal.MenuItem4)
        ' An empty code gives one refusal dialog and changes nothing, which the final check on
        ' product 7 also confirms.
        Assert.Equal("Atualizar Produtos" & vbLf, Dialogs(Sub() atualizar.btnUpdate.PerformClick()))
        atualizar.txtProductID.Text = "8"
        atualizar.txtProductName.Text = "Ikura"
        atualizar.btnUpdate.PerformClick()
        Assert.Equal("7|Chai" & vbLf & "8|Ikura" & vbLf, Sql("SELECT ProductID, ProductName FROM Products ORDER BY ProductID;"))
    End Sub

    <Fact>
    Public Sub ExcluirRemovesOnlyThatProductAndRefusesAnEmptyCode()
        Sql("INSERT INTO Products (ProductID, ProductName) VALUES (7, 'Chai'), (8, 'Chang');")
        Dim excluir As excluirProdutos = Open(Of excluirProdutos)(principal.MenuItem5)
        Assert.Equal("Excluir Produto" & vbLf, Dialogs(Sub() excluir.btnDelete.PerformClick()))
        ' The count is still 2, so the refused click deleted no row.
        Assert.Equal("2" & vbLf, Sql("SELECT COUNT(*) FROM Products;"))
        excluir.txtProductID.Text = "7"
        excluir.btnDelete.PerformClick()
        Assert.Equal("8|Chang" & vbLf, Sql("SELECT ProductID, ProductName FROM Products;"))
    End Sub

    <Fact>
    Public Sub JanelasTilesTheOpenWindows()
        ' Both windows are taken as plain forms because only their positions are checked.
        Dim primeira As Form = Open(Of Form)(principal.MenuItem4)
        Dim segunda As Form = Open(Of Form)(principal.MenuItem5)

        ' After MenuItem10 the windows share a Top and differ in Left, so they sit side by side.
        principal.MenuItem10.PerformClick()
        Assert.Equal(primeira.Top, segunda.Top)
        Assert.NotEqual(primeira.Left, segunda.Left)

        ' After MenuItem9 they share a Left and differ in Top, so they are stacked.
        principal.MenuItem9.PerformClick()
        Assert.Equal(primeira.Left, segunda.Left)
        Assert.NotEqual(primeira.Top, segunda.Top)
    End Sub

    <Fact>
    Public Sub SairClosesTheMainWindow()
        principal.MenuItem7.PerformClick()
        Assert.True(principal.IsDisposed)
    End Sub

    Public Overrides Sub Dispose()
        ' The window is disposed before the base restores the working directory and deletes the
        ' folder.
        principal.Dispose()
        MyBase.Dispose()
    End Sub
End Class
