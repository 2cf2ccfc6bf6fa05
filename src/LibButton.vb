' Plain data holder: a description and thumbnail string plus three SrcMask fields, with no
' behaviour of its own.
Imports LMWebCreatorKernelRes11

Public Class LibButton
    Public Description As String
    Public Thumbnail As String
    Public Raise As SrcMask
    Public Press As SrcMask
    Public Over As SrcMask
End Class
