Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
    End Module
    Public Class LabelArray
    End Class
End Namespace
