' Stand-in for the kernel assembly (LMHypKernelWrp11): a plain kernel wrapper that only holds the
' palette of named global colours that the colour rows show.
Namespace LMHypKernelWrp11
    Public Class CLMKernel
        Public ReadOnly Palette As New Dictionary(Of String, Color) From {
            {"GlobalColor1", Color.FromArgb(&HB4, &HB4, &HB4)},
            {"GlobalColor2", Color.FromArgb(&H33, &H66, &H99)},
            {"GlobalColor3", Color.FromArgb(&HCC, &H33, &H33)},
            {"GlobalColor4", Color.FromArgb(&H33, &H99, &H33)},
            {"GlobalColor5", Color.FromArgb(&HFF, &HCC, &H0)}}
    End Class
End Namespace
