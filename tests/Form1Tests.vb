Imports C1.Win.C1List

' Mono's Windows Forms crashes when two forms are built on two threads at once, so the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub ConstructingForm1BindsThousandRowsOfElevenColumnsToItsCombo()
        Using form As New Form1
            Dim combo As C1Combo = form.Controls.OfType(Of C1Combo)().Single()
            Dim table As DataTable = combo.DataSource
            Assert.Equal(11, table.Columns.Count)
            Assert.Equal(1000, combo.Items.Count)
        End Using
    End Sub

End Class
