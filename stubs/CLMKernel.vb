' Stand-in for LMHypKernelWrp9.CLMKernel, the wrapper of the program's rendering kernel, which is not
' rebuilt: a plain class that the panels and their colour pickers can be handed.
Namespace LMHypKernelWrp9
    Public Class CLMKernel
    End Class
End Namespace
