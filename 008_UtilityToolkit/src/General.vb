''' <summary>Small general-purpose comparisons and conversions.</summary>
Public NotInheritable Class General

    Private Sub New()
    End Sub

    ''' <summary>True when value equals any item of the list (VB equality, so 1 matches 1D and an enum its number).</summary>
    Public Shared Function InList(ByVal value As Object, ByVal ParamArray list() As Object) As Boolean
        If list Is Nothing Then Return False
        For Each item As Object In list
            If Object.Equals(value, item) Then Return True
            If value Is Nothing OrElse item Is Nothing OrElse TypeOf value Is Type Then Continue For
            Try
                If value = item Then Return True
            Catch ex As InvalidCastException
            End Try
        Next
        Return False
    End Function

    Public Shared Function IsGuid(ByVal value As String) As Boolean
        Dim parsed As Guid
        Return Guid.TryParse(value, parsed)
    End Function

    ''' <summary>The Guid in value (a Guid or its text); Guid.Empty when there is none.</summary>
    Public Shared Function ToGuid(ByVal value As Object) As Guid
        If TypeOf value Is Guid Then Return DirectCast(value, Guid)
        Dim parsed As Guid
        If value Is Nothing OrElse TypeOf value Is DBNull OrElse Not Guid.TryParse(value.ToString(), parsed) Then
            Return Guid.Empty
        End If
        Return parsed
    End Function

    ''' <summary>True when low &lt;= value &lt;= high.</summary>
    Public Shared Function Between(ByVal value As Double, ByVal low As Double, ByVal high As Double) As Boolean
        Return value >= low AndAlso value <= high
    End Function
End Class
