''' <summary>
''' A date filter for DataAccessLayerBase.AddPredicateToCommandText: one day when From equals
''' Thru, else From through the end of the Thru day. Inactive or default ranges add nothing.
''' </summary>
Public Structure DateRange
    Public Active As Boolean
    Public From As DateTime
    Public Thru As DateTime

    Public Sub New(ByVal fromDate As DateTime, ByVal thruDate As DateTime)
        Active = True
        From = fromDate
        Thru = thruDate
    End Sub

    ''' <summary>Just before midnight at the end of the Thru day (SQL datetime keeps 3 ms steps).</summary>
    Public ReadOnly Property ThruAdjusted As DateTime
        Get
            Return Thru.Date.AddDays(1).AddMilliseconds(-3)
        End Get
    End Property
End Structure

''' <summary>Marks a data-layer member with the layer it belongs to (for example "NonPortal").</summary>
<AttributeUsage(AttributeTargets.All, AllowMultiple:=True)>
Public NotInheritable Class DataLayerAttribute
    Inherits Attribute

    Public ReadOnly Property Layer As String

    Public Sub New(ByVal layer As String)
        Me.Layer = layer
    End Sub
End Class
