Option Strict On
Option Explicit On

Partial Class frmPrincipal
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
   Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem

   ' NOTE: The following procedure is required by the Windows Form Designer
   ' It can be modified using the Windows Form Designer.  
   ' Do not modify it using the code editor.

   'MainMenu: Application menu structure
   Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
   Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
   Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Me.MainMenu1 = New System.Windows.Forms.MainMenu
      Me.MenuItem1 = New System.Windows.Forms.MenuItem
      Me.MenuItem2 = New System.Windows.Forms.MenuItem
      Me.MenuItem3 = New System.Windows.Forms.MenuItem
      Me.MenuItem4 = New System.Windows.Forms.MenuItem
      Me.MenuItem5 = New System.Windows.Forms.MenuItem
      Me.MenuItem6 = New System.Windows.Forms.MenuItem
      Me.MenuItem7 = New System.Windows.Forms.MenuItem
      Me.MenuItem8 = New System.Windows.Forms.MenuItem
      Me.MenuItem9 = New System.Windows.Forms.MenuItem
      Me.MenuItem10 = New System.Windows.Forms.MenuItem
      Me.MenuItem11 = New System.Windows.Forms.MenuItem
      Me.MenuItem12 = New System.Windows.Forms.MenuItem
      '
      'MainMenu1
      '
      Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem8, Me.MenuItem12})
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
      Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem10, Me.MenuItem11})
      Me.MenuItem8.Text = "&Janelas"
      '
      'MenuItem9
      '
      Me.MenuItem9.Index = 0
      Me.MenuItem9.Text = "&Horizontal"
      '
      'MenuItem10
      '
      Me.MenuItem10.Index = 1
      Me.MenuItem10.Text = "&Vertical"
      '
      'MenuItem11
      '
      Me.MenuItem11.Index = 2
      Me.MenuItem11.Text = "&Cascata"
      '
      'MenuItem12
      '
      Me.MenuItem12.Index = 2
      Me.MenuItem12.Text = "&Sobre"
      '
      'frmPrincipal
      '
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.ClientSize = New System.Drawing.Size(648, 353)
      Me.IsMdiContainer = True
      Me.Menu = Me.MainMenu1
      Me.Name = "frmPrincipal"
      Me.Text = "Formulário Principal"

   End Sub

End Class
