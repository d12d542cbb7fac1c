' Stand-in for ComponentOne's C1.Win.C1Command: the docking tab and its page, as a Windows Forms TabControl and TabPage.
Namespace C1.Win.C1Command

    Public Enum VisualStyle
        Custom
        Office2010Blue
    End Enum

    Public Class C1DockingTab
        Inherits TabControl
        Implements ISupportInitialize

        Public Property BorderStyle As BorderStyle
        Public Property TabTextAlignment As StringAlignment
        ''' <summary>
        ''' These style properties only store values here, while ComponentOne's control draws with
        ''' them.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBase As VisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1DockingTabPage
        Inherits TabPage

        Public Property TabBackColor As Color
        Public Property TabBackColorSelected As Color
        Public Property TabForeColor As Color
    End Class

End Namespace
