' Stand-in for the C1.Win.C1Input library's C1TextBox, which no package registry here serves.
' A plain Windows Forms text box with only the members that this program's forms use.
Namespace C1.Win.C1Input

    <Flags()> _
    Public Enum NumericInputKeyFlags
        None = 0
    End Enum

    Public Enum VisualStyle
        Office2007Blue
    End Enum

    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Property NumericInputKeys As NumericInputKeyFlags
        Public Property VisualStyle As VisualStyle
        Public Property TextDetached As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
