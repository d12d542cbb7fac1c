' Stand-in for ComponentOne's C1.Win.C1Input: the input text box, as a Windows Forms TextBox.
Namespace C1.Win.C1Input

    Public Enum VisualStyle
        Office2010Blue
    End Enum

    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Property VisualStyleBaseStyle As VisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
