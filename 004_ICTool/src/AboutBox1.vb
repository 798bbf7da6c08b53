Imports System.Reflection

''' <summary>Help|About: product, version and copyright of the running program.</summary>
Public Class AboutBox1

    ''' <summary>
    ''' Fills the form from the running assembly when it loads; the version text comes from the
    ''' assembly name, not from Application.ProductVersion.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        Dim copyright As AssemblyCopyrightAttribute = CType(Attribute.GetCustomAttribute(asm, GetType(AssemblyCopyrightAttribute)), AssemblyCopyrightAttribute)
        Me.Text = "About " & Application.ProductName
        lblProduct.Text = Application.ProductName
        lblVersion.Text = "Version " & asm.GetName().Version.ToString()
        lblCopyright.Text = If(copyright Is Nothing, String.Empty, copyright.Copyright)
    End Sub

End Class
