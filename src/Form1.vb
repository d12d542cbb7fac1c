Imports C1.Win.C1List
Imports System.Data
Imports Microsoft.VisualBasic

Public Class Form1

    Public Sub New()
            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.

            ' Add a test for performance for adding a DataSource
            Dim combo As New C1Combo
            Dim t1 As DateTime = Now()
            ' Added before binding, so the timing covers binding a control already on the form.
            Me.Controls.Add(combo)
            With combo
                'generate columns
                Dim dt As New DataTable
                Dim c As Integer
                For c = 1 To 11
                    dt.Columns.Add(New DataColumn("Column " & c.ToString, GetType(String)))
                Next
                'add 1000 rows
                Dim r As Integer
                For r = 1 To 1000
                    Dim row As DataRow = dt.NewRow
                    For c = 0 To 10
                        row(c) = "Test"
                    Next
                    dt.Rows.Add(row)
                Next
                ' Reset here so only the DataSource assignment is timed, not building the table.
                t1 = Now()
                .DataSource = dt
                Debug.Print("{0}ms to set DataSource", Now().Subtract(t1).TotalMilliseconds)
            End With

            ' Set after the timing, so any relayout from the font change stays out of the
            ' measurement.
            Me.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        End Sub

End Class
