Option Strict On
Option Explicit On

Partial Class atualizarProdutos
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
   Friend WithEvents btnUpdate As System.Windows.Forms.Button
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents txtProductID As System.Windows.Forms.TextBox
   Friend WithEvents txtProductName As System.Windows.Forms.TextBox
   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Me.btnUpdate = New System.Windows.Forms.Button
      Me.Label2 = New System.Windows.Forms.Label
      Me.Label1 = New System.Windows.Forms.Label
      Me.txtProductID = New System.Windows.Forms.TextBox
      Me.txtProductName = New System.Windows.Forms.TextBox
      Me.SuspendLayout()
      '
      'btnUpdate
      '
      Me.btnUpdate.Location = New System.Drawing.Point(120, 72)
      Me.btnUpdate.Name = "btnUpdate"
      Me.btnUpdate.Size = New System.Drawing.Size(136, 23)
      Me.btnUpdate.TabIndex = 13
      Me.btnUpdate.Text = "Atualizar Produto"
      '
      'Label2
      '
      Me.Label2.Location = New System.Drawing.Point(24, 16)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(112, 23)
      Me.Label2.TabIndex = 11
      Me.Label2.Text = "Código do Produto :"
      '
      'Label1
      '
      Me.Label1.Location = New System.Drawing.Point(24, 40)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(104, 23)
      Me.Label1.TabIndex = 10
      Me.Label1.Text = "Nome do Produto :"
      '
      'txtProductID
      '
      Me.txtProductID.Location = New System.Drawing.Point(144, 16)
      Me.txtProductID.Name = "txtProductID"
      Me.txtProductID.TabIndex = 8
      Me.txtProductID.Text = ""
      '
      'txtProductName
      '
      Me.txtProductName.Location = New System.Drawing.Point(144, 40)
      Me.txtProductName.Name = "txtProductName"
      Me.txtProductName.Size = New System.Drawing.Size(208, 20)
      Me.txtProductName.TabIndex = 7
      Me.txtProductName.Text = ""
      '
      'atualizarProdutos
      '
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.ClientSize = New System.Drawing.Size(376, 110)
      Me.Controls.Add(Me.btnUpdate)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.txtProductID)
      Me.Controls.Add(Me.txtProductName)
      Me.Name = "atualizarProdutos"
      Me.Text = "Atualizar Produtos"
      Me.ResumeLayout(False)

   End Sub

End Class
