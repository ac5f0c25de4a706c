''' <summary>
''' Checks that loading Form1 fills the dataset's person table from the database, and that the grid
''' then shows the same rows, with its columns ordered by display index. It also checks that filling
''' again after a new Store replaces every row and returns how many were read. Store's values give
''' Sara, the second name, id 2, marks 61 and roll number 2.
''' </summary>
Public Class PersonTableAdapterTests

    <Fact>
    Sub Load_ShowsThePersonsOfTheDatabaseInTheGrid()
        Store("Ali", "Sara", "Omar")
        Using form As Form1 = Loaded()
            Dim grid As DataGridView = form.UltraGrid1
            Assert.Equal({"Ali", "Sara", "Omar"}, From row In grid.Rows.Cast(Of DataGridViewRow)() Where Not row.IsNewRow Select row.Cells("name").Value)
            Assert.Equal({"id", "name", "fathername", "address", "marks", "rollno", "qualification"}, From column In grid.Columns.Cast(Of DataGridViewColumn)() Order By column.DisplayIndex Select column.Name)
            Assert.Equal({2, "Sara", "Sara Sr", "Lahore", 61, 2, "BSc"}, form.GALVAZODataSet.person(1).ItemArray)
        End Using
    End Sub

    <Fact>
    Sub FillAgain_ReplacesTheRows()
        Store("Ali", "Sara", "Omar")
        Using form As Form1 = Loaded()
            Store("Zain")
            Assert.Equal(1, form.PersonTableAdapter.Fill(form.GALVAZODataSet.person))
            Assert.Equal({"Zain"}, From person In form.GALVAZODataSet.person Select person.name)
        End Using
    End Sub
End Class
