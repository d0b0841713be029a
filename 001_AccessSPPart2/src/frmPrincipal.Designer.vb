Partial Public Class frmPrincipal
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
    Friend WithEvents btnProductsList As System.Windows.Forms.Button
    Friend WithEvents btnProductsAddItem As System.Windows.Forms.Button
    Friend WithEvents btnProductsUpdateItem As System.Windows.Forms.Button
    Friend WithEvents btnProductsDeleteItem As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnProductsList = New System.Windows.Forms.Button
        Me.btnProductsAddItem = New System.Windows.Forms.Button
        Me.btnProductsUpdateItem = New System.Windows.Forms.Button
        Me.btnProductsDeleteItem = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'btnProductsList
        '
        Me.btnProductsList.Location = New System.Drawing.Point(152, 88)
        Me.btnProductsList.Name = "btnProductsList"
        Me.btnProductsList.Size = New System.Drawing.Size(144, 48)
        Me.btnProductsList.TabIndex = 0
        Me.btnProductsList.Text = "Test Products Listing Stored Proc"
        '
        'btnProductsAddItem
        '
        Me.btnProductsAddItem.Location = New System.Drawing.Point(152, 136)
        Me.btnProductsAddItem.Name = "btnProductsAddItem"
        Me.btnProductsAddItem.Size = New System.Drawing.Size(144, 48)
        Me.btnProductsAddItem.TabIndex = 1
        Me.btnProductsAddItem.Text = "Test Products Add Item Stored Proc"
        '
        'btnProductsUpdateItem
        '
        Me.btnProductsUpdateItem.Location = New System.Drawing.Point(152, 184)
        Me.btnProductsUpdateItem.Name = "btnProductsUpdateItem"
        Me.btnProductsUpdateItem.Size = New System.Drawing.Size(144, 48)
        Me.btnProductsUpdateItem.TabIndex = 2
        Me.btnProductsUpdateItem.Text = "Test Products Update Item Stored Proc"
        '
        'btnProductsDeleteItem
        '
        Me.btnProductsDeleteItem.Location = New System.Drawing.Point(152, 232)
        Me.btnProductsDeleteItem.Name = "btnProductsDeleteItem"
        Me.btnProductsDeleteItem.Size = New System.Drawing.Size(144, 48)
        Me.btnProductsDeleteItem.TabIndex = 3
        Me.btnProductsDeleteItem.Text = "Test Products Delete Item Stored Proc"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem8})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7})
        Me.MenuItem1.Text = "Testar Procedimentos Armazenados"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "&Listar Produtos"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "&Incluir Produtos"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "&Atualizar Produtos"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Text = "&Excluir Produtos"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 4
        Me.MenuItem6.Text = "-"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 5
        Me.MenuItem7.Text = "&Sair"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "Sobre"
        '
        'frmPrincipal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 294)
        Me.Controls.Add(Me.btnProductsDeleteItem)
        Me.Controls.Add(Me.btnProductsUpdateItem)
        Me.Controls.Add(Me.btnProductsAddItem)
        Me.Controls.Add(Me.btnProductsList)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "frmPrincipal"
        Me.Text = "Formulário Principal"
        Me.ResumeLayout(False)

    End Sub
End Class
