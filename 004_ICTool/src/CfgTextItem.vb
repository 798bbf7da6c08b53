' Implements a reusable configuration row made of a caption label, a value text box and a state
' indicator label with tooltips. Edits in the text box are re-raised as the control's own
' TextChanged event. Assigning StateMsg sets the indicator's glyph, color and tooltip and keeps
' the message so a double-click can show it. LabelWidth trades width between the caption and the
' text box.
Imports System
Imports System.Windows.Forms

Public Class CfgTextItem


    ''' <summary>
    ''' Raised from txtItemValue_TextChanged with Me as sender, so listeners get this control rather
    ''' than the inner text box.
    ''' </summary>
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)


#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    Public Overrides Property Text() As String
        Get
            Return txtItemValue.Text
        End Get
        Set(ByVal Value As String)
            ' If the SelectionStart trap in the Value property doesn't work right, 
            ' change the Value property selection logic
            Dim FocusControl As Boolean
            Dim Position As Integer
            ' The caret position is kept only when this control is the parent form's active
            ' control, and it is restored after the text is replaced.
            If Not (ParentForm Is Nothing) AndAlso ParentForm.ActiveControl Is Me Then
                FocusControl = True
                Position = txtItemValue.SelectionStart()
            End If
            txtItemValue.Text = Value
            If FocusControl Then txtItemValue.SelectionStart = Position
        End Set
    End Property
    Public Property PasswordChar() As Char
        Get
            Return txtItemValue.PasswordChar
        End Get
        Set(ByVal Value As Char)
            txtItemValue.PasswordChar = Value
        End Set
    End Property

    Public Property Tip() As String
        Get
            Return ToolTip1.GetToolTip(txtItemValue)
        End Get
        Set(ByVal Value As String)
            ToolTip1.SetToolTip(txtItemValue, Value)
        End Set
    End Property

    ''' <summary>
    ''' Unlike the Text setter, this writes straight to the text box and does not keep the caret
    ''' position.
    ''' </summary>
    Public Property Value() As String
        Get
            Return txtItemValue.Text
        End Get
        Set(ByVal Value As String)
            txtItemValue.Text = Value
        End Set
    End Property

    Public Property Caption() As String
        Get
            Return lblCaption.Text
        End Get
        Set(ByVal Value As String)
            lblCaption.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the last message assigned through StateMsg, which the double-click handler shows.
    ''' </summary>
    Private _stateMsg As String
    Public Property StateMsg() As String
        Get
            Return _stateMsg
        End Get
        Set(ByVal value As String)
            _stateMsg = value
            ' In Visual Basic, Nothing compares equal to "", so it also gives the OK state. In
            ' that state the indicator is made visible only if the parent form implements
            ' IMainCFGForm and reports IsFormReady. Otherwise its visibility is left unchanged.
            If value = "" Then
                With lblState
                    .Text = Chr(254)
                    .ForeColor = System.Drawing.Color.Green
                    If TypeOf ParentForm Is IMainCFGForm Then
                        If CType(ParentForm, IMainCFGForm).IsFormReady Then .Visible = True
                    End If
                End With
                ToolTip1.SetToolTip(lblState, "Ok")
            ElseIf value.ToLower.StartsWith("warning:") Then
                With lblState
                    .Text = "y"
                    .ForeColor = System.Drawing.Color.Brown
                    .Visible = True
                End With
                ToolTip1.SetToolTip(lblState, value)
            Else
                With lblState
                    .Text = Chr(253)
                    .ForeColor = Color.Red
                    .Visible = True
                End With
                ToolTip1.SetToolTip(lblState, value)
            End If
        End Set
    End Property

    Private Sub txtItemValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemValue.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub lblState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblState.DoubleClick
        ' An empty message shows no box.
        If _stateMsg <> "" Then MsgBox(_stateMsg)
    End Sub

    Public Property LabelWidth() As Integer
        Get
            Return lblCaption.Width
        End Get
        Set(ByVal value As Integer)
            Dim diff As Integer

            ' See how much the LabelWidth is changing by.
            diff = lblCaption.Width - value

            ' Change the label settings, if needed.
            If diff <> 0 Then
                ' Change the label width.
                lblCaption.Width = value
                ' Change the left position and the width of the textbox.
                With txtItemValue
                    ' diff is the old width minus the new width. Going from 100 to 80 gives diff
                    ' 20, which moves the text box 20 left and widens it by 20, so its right edge
                    ' stays in place.
                    .Left -= diff
                    .Width += diff
                End With
            End If
        End Set
    End Property

End Class
