' Stand-in for ComponentOne's C1SizerLight, which no registry here serves.
' It keeps its settings and resizes nothing: fmPromo turns auto-resize off for itself.

Namespace C1.Win.C1Sizer
    Public Class C1SizerLight
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly mAutoResize As New Dictionary(Of Control, Boolean)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Enabled As Boolean
        Public Property ResizeFonts As Boolean

        Public Sub SetAutoResize(ByVal pControl As Control, ByVal pbAutoResize As Boolean)
            mAutoResize(pControl) = pbAutoResize
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
