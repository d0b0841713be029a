Option Strict On
Option Explicit On

Partial Class excluirProdutos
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
   Friend WithEvents txtProductID As System.Windows.Forms.TextBox
   Friend WithEvents btnDelete As System.Windows.Forms.Button
   Friend WithEvents Label2 As System.Windows.Forms.Label
   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Me.btnDelete = New System.Windows.Forms.Button
      Me.Label2 = New System.Windows.Forms.Label
      Me.txtProductID = New System.Windows.Forms.TextBox
      Me.SuspendLayout()
      '
      'btnDelete
      '
      Me.btnDelete.Location = New System.Drawing.Point(96, 48)
      Me.btnDelete.Name = "btnDelete"
      Me.btnDelete.Size = New System.Drawing.Size(112, 23)
      Me.btnDelete.TabIndex = 19
      Me.btnDelete.Text = "Excluir Produto"
      '
      'Label2
      '
      Me.Label2.Location = New System.Drawing.Point(32, 16)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(112, 23)
      Me.Label2.TabIndex = 18
      Me.Label2.Text = "Código do Produto :"
      '
      'txtProductID
      '
      Me.txtProductID.Location = New System.Drawing.Point(152, 16)
      Me.txtProductID.Name = "txtProductID"
      Me.txtProductID.TabIndex = 16
      Me.txtProductID.Text = ""
      '
      'excluirProdutos
      '
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.ClientSize = New System.Drawing.Size(296, 86)
      Me.Controls.Add(Me.btnDelete)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.txtProductID)
      Me.Name = "excluirProdutos"
      Me.Text = "Excluir Produto"
      Me.ResumeLayout(False)

   End Sub

End Class
