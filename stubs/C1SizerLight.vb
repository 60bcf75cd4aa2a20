' Stand-in for ComponentOne's C1SizerLight, which no registry here serves.
' It resizes nothing: fmPromo turns auto-resize off for itself.

Namespace C1.Win.C1Sizer
    Public Class C1SizerLight
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Enabled As Boolean
        Public Property ResizeFonts As Boolean

        Public Sub SetAutoResize(ByVal pControl As Control, ByVal pbAutoResize As Boolean)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
