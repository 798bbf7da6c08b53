''' <summary>
''' Event arguments carrying a source file name and a public Cancel flag, default False; the copy
''' variant adds a target name.
''' </summary>
Public Class ProcessDirectoryEventArgs
    Inherits EventArgs
  Public FileName As String
  Public Cancel As Boolean = False
  Public Sub New(ByVal fn As String)
    FileName = fn
  End Sub
End Class
Public Class CopyFileEventArgs
  Inherits ProcessDirectoryEventArgs
  ''' <summary>
  ''' Assigned only in the constructor, so TargetFileName stays fixed, unlike the writable FileName
  ''' field.
  ''' </summary>
  Private b_TargetFileName As String
  Public ReadOnly Property TargetFileName() As String
    Get
      Return b_TargetFileName
    End Get
  End Property
  Public Sub New(ByVal fn As String, ByVal targetFN As String)
    MyBase.New(fn)
    b_TargetFileName = targetFN
  End Sub
End Class
