Partial Public Class incluirProdutos
    Inherits Form
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents txtSupplierID As System.Windows.Forms.TextBox
    Friend WithEvents txtCategoryID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtProductName = New System.Windows.Forms.TextBox
        Me.txtSupplierID = New System.Windows.Forms.TextBox
        Me.txtCategoryID = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnAddNew = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtProductName
        '
        Me.txtProductName.Location = New System.Drawing.Point(216, 104)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(128, 20)
        Me.txtProductName.TabIndex = 0
        Me.txtProductName.Text = ""
        '
        'txtSupplierID
        '
        Me.txtSupplierID.Location = New System.Drawing.Point(216, 172)
        Me.txtSupplierID.Name = "txtSupplierID"
        Me.txtSupplierID.TabIndex = 1
        Me.txtSupplierID.Text = ""
        '
        'txtCategoryID
        '
        Me.txtCategoryID.Location = New System.Drawing.Point(216, 240)
        Me.txtCategoryID.Name = "txtCategoryID"
        Me.txtCategoryID.TabIndex = 2
        Me.txtCategoryID.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(96, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Product Name:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Supplier ID:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(96, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Category ID"
        '
        'btnAddNew
        '
        Me.btnAddNew.Location = New System.Drawing.Point(224, 312)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.TabIndex = 6
        Me.btnAddNew.Text = "Add"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(192, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 48)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Product Update"
        '
        'incluirProdutos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 382)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCategoryID)
        Me.Controls.Add(Me.txtSupplierID)
        Me.Controls.Add(Me.txtProductName)
        Me.Name = "incluirProdutos"
        Me.Text = "ProductAddItem"
        Me.ResumeLayout(False)

    End Sub
End Class
