' Serves as the main window, whose menu opens the product list, insert, update and delete forms as
' child windows and arranges them. Main runs the message loop on this form. Each opening handler
' builds a new child form, makes this form its MdiParent and shows it, so repeated clicks open
' separate windows rather than reusing one.
Option Strict On
Option Explicit On

Public Class frmPrincipal

   Public Sub New()
      MyBase.New()
      InitializeComponent()
   End Sub

   ''' <summary>
   ''' This is the program's main entry point.
   ''' </summary>
   ''' <remarks></remarks>
   <STAThread()> _
   Public Shared Sub Main()
      ' Blocks here until the form closes; STAThread on Main is required for Windows Forms
      ' controls and dialogs.
      Application.Run(New frmPrincipal())
   End Sub

   Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
      ' Assigning MdiParent throws unless this form is an MDI container.
      Dim listagem As New listaProdutos()
      '
      listagem.MdiParent = Me
      listagem.Show()
   End Sub 'MenuItem2_Click

   Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
      ' Tiling and cascading rearrange only the open child windows.
      Me.LayoutMdi(MdiLayout.TileHorizontal)
   End Sub 'MenuItem9_Click

   Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
      Me.LayoutMdi(MdiLayout.TileVertical)
   End Sub 'MenuItem10_Click

   Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
      Me.LayoutMdi(MdiLayout.Cascade)
   End Sub 'MenuItem11_Click

   Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
      Dim adicionar As New incluirProdutos()
      '
      adicionar.MdiParent = Me
      adicionar.Show()
   End Sub 'MenuItem3_Click

   Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
      Dim atualizar As New atualizarProdutos
      atualizar.MdiParent = Me
      atualizar.Show()
   End Sub 'MenuItem4_Click

   Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
      Dim excluir As New excluirProdutos
      excluir.MdiParent = Me
      excluir.Show()
   End Sub 'MenuItem5_Click

   Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
      ' Closing the main window ends Application.Run, and with it the program.
      Me.Close()
   End Sub 'MenuItem7_Click

   Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
      ' Both values are read from the assembly attributes of the running program.
      MessageBox.Show(Application.ProductName & " " & Application.ProductVersion, "Sobre")
   End Sub 'MenuItem12_Click

End Class
