' Stand-in for LMHypKernelWrp9.SrcMask, the preview data of the program's rendering kernel, which is not
' rebuilt: a plain class that the panels' SetPreviewData can be handed.
Namespace LMHypKernelWrp9
    Public Class SrcMask
    End Class
End Namespace
