Imports Xunit

Public Class iFlashTests

    <Fact>
    Public Sub EveryDataColumnHasTheSameRows()
        Using form As New iFlash()
            Dim rows As Integer = form.ListBox4.Items.Count
            Assert.Equal(987, rows)
            For Each column As System.Windows.Forms.ListBox In {form.ListBox1, form.ListBox3, form.ListBox5, form.ListBox6, form.ListBox7, form.ListBox8}
                Assert.Equal(rows, column.Items.Count)
            Next
        End Using
    End Sub

End Class
