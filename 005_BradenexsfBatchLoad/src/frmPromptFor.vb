''' <summary>
''' Asks for one value, such as a user name or a route name.
''' </summary>
Public Class frmPromptFor

    Public Property Prompt() As String
        Get
            Return lblPrompt.Text
        End Get
        Set(ByVal value As String)
            lblPrompt.Text = value
        End Set
    End Property

    Public Property Value() As String
        Get
            Return txtValue.Text
        End Get
        Set(ByVal value As String)
            txtValue.Text = value
        End Set
    End Property

End Class
