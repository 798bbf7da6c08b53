Imports System.Reflection

''' <summary>
''' Answers whether the .NET Framework running this program offers a given version. The answer
''' comes from the running framework itself, by looking for an API that the version introduced,
''' so it holds on Windows and on Mono alike.
''' </summary>
Public Class CheckDotNetVersions

    ''' <summary>The values are the framework's release numbers.</summary>
    Public Enum NETFW
        FW45 = 378389
        v4_7_2 = 461808
    End Enum

    Public Shared Function HasDotNetVersion(ByVal version As NETFW) As Boolean
        Select Case version
            Case NETFW.FW45
                ' New in 4.5: the attribute on every Async method's state machine.
                Return GetType(Object).Assembly.GetType("System.Runtime.CompilerServices.AsyncStateMachineAttribute") IsNot Nothing
            Case NETFW.v4_7_2
                ' New in 4.7.2: Enumerable.ToHashSet.
                Return GetType(Enumerable).GetMethods(BindingFlags.Public Or BindingFlags.Static).Any(Function(m) m.Name = "ToHashSet")
        End Select
        Return False
    End Function

End Class
