Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Form1 becomes the startup form; Form2's default instance is shown alongside it.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Combo_PerformanceTest_VB.Form1
            Global.Combo_PerformanceTest_VB.Form2.Show()
        End Sub
    End Class
End Namespace
