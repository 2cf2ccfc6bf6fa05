' Stand-in for the kernel assembly (LMWebCreatorKernelRes11): the mask that a button and the panels'
' SetPreviewData carry. No file calls a member of it.
Namespace LMWebCreatorKernelRes11
    Public Class SrcMask
    End Class
End Namespace
