''' <summary>The jobs of part 001, reached through the main window as a user reaches them.</summary>
Public Class FrmPrincipalTests
    Inherits DatabaseTest

    <Fact>
    Public Sub ListarProdutosShowsTheRowsOfTheDatabase()
        ' ProductID is left out, so the database assigns it, and the two rows are the only
        ' products when the list opens.
        Sql("INSERT INTO Products (ProductName, SupplierID, CategoryID) VALUES ('Chai', 1, 1), ('Chang', 1, 2);")
        Using principal As New frmPrincipal
            principal.Show()
            principal.MenuItem2.PerformClick()

            Dim lista As listaProdutos = CType(principal.MdiChildren(0), listaProdutos)
            ' Column 1 of each grid row holds the name, and the names are expected in the order
            ' they were inserted: Chai in row 0, Chang in row 1.
            Assert.Equal("Chai", lista.DataGrid1(0, 1))
            Assert.Equal("Chang", lista.DataGrid1(1, 1))
            ' The count is taken under "Products", the table name listaProdutos binds to, so it
            ' counts the bound rows: exactly the two inserted.
            Assert.Equal(2, lista.BindingContext(lista.DataGrid1.DataSource, "Products").Count)
        End Using
    End Sub

    <Fact>
    Public Sub AddSavesTheProductAndRefusesAnEmptySupplier()
        Using principal As New frmPrincipal
            principal.Show()
            principal.btnProductsAddItem.PerformClick()
            ' MdiChildren(0) is the add window only because no other child is open yet.
            Dim incluir As incluirProdutos = CType(principal.MdiChildren(0), incluirProdutos)

            incluir.txtProductName.Text = "Guaraná"
            incluir.txtCategoryID.Text = "1"
            ' With no supplier, the click shows one dialog titled ProductAddItem, which Dialogs
            ' closes because it has no answers, and the next line confirms nothing was written.
            Assert.Equal("ProductAddItem" & vbLf, Dialogs(Sub() incluir.btnAddNew.PerformClick()))
            Assert.Equal("", Sql("SELECT * FROM Products;"))

            incluir.txtSupplierID.Text = "10"
            incluir.btnAddNew.PerformClick()
            ' sqlite3 separates columns with "|" and ends each row with a line feed, so this is
            ' exactly one saved row.
            Assert.Equal("Guaraná|10|1" & vbLf, Sql("SELECT ProductName, SupplierID, CategoryID FROM Products;"))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateItemRenamesOnlyThatProduct()
        Sql("INSERT INTO Products (ProductID, ProductName) VALUES (7, 'Chai'), (8, 'Chang');")
        Using principal As New frmPrincipal
            principal.Show()
            ' Both prompts share one title: the first is answered with the ID 8, the second with
            ' the new name Ikura.
            Assert.Equal("Update Item" & vbLf & "Update Item" & vbLf, Dialogs(Sub() principal.btnProductsUpdateItem.PerformClick(), "8", "Ikura"))
        End Using
        Assert.Equal("7|Chai" & vbLf & "8|Ikura" & vbLf, Sql("SELECT ProductID, ProductName FROM Products ORDER BY ProductID;"))
    End Sub

    <Fact>
    Public Sub DeleteItemRemovesOnlyThatProductAndACancelledIDDeletesNothing()
        Sql("INSERT INTO Products (ProductID, ProductName) VALUES (7, 'Chai'), (8, 'Chang');")
        Using principal As New frmPrincipal
            principal.Show()
            ' The input box is closed with no ID, then the message box that refuses it.
            Assert.Equal("Delete Item" & vbLf & "Delete Item" & vbLf, Dialogs(Sub() principal.btnProductsDeleteItem.PerformClick()))
            ' Given "7", the click shows only its one input box before deleting.
            Assert.Equal("Delete Item" & vbLf, Dialogs(Sub() principal.btnProductsDeleteItem.PerformClick(), "7"))
        End Using
        Assert.Equal("8|Chang" & vbLf, Sql("SELECT ProductID, ProductName FROM Products;"))
    End Sub

    <Fact>
    Public Sub SairClosesTheMainWindow()
        ' There is no Using because the test expects the window to be disposed by the Sair click
        ' itself.
        Dim principal As New frmPrincipal
        principal.Show()
        principal.MenuItem7.PerformClick()
        Assert.True(principal.IsDisposed)
    End Sub
End Class
