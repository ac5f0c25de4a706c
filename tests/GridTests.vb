' Edits made in the grid as a user makes them: into a cell's editor, then on to another row.
Public Class GridTests

    ''' <summary>
    ''' Makes the cell current, opens its editor, puts the text into the editing control and ends
    ''' the edit, so the grid's own value handling and its handlers run as they would after a user's
    ''' typing.
    ''' </summary>
    Private Shared Sub Type(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    <Fact>
    Sub CellEditedInTheGrid_ChangesThePerson()
        Store("Ali", "Sara")
        Using form As Form1 = Loaded()
            Type(form.UltraGrid1, 0, "name", "Alia")
            ' The name is already in the person's row once the cell's edit ended, so leaving the
            ' row only mirrors a user.
            form.UltraGrid1.CurrentCell = form.UltraGrid1.Rows(1).Cells("name")
            Assert.Equal("Alia", form.GALVAZODataSet.person(0).name)
            Assert.Equal(DataRowState.Modified, form.GALVAZODataSet.person(0).RowState)
        End Using
    End Sub

    <Fact>
    Sub PersonsAddedAndDeletedInTheGrid_ShowInTheTable()
        Store("Ali", "Sara")
        Using form As Form1 = Loaded()
            Dim grid As DataGridView = form.UltraGrid1
            Dim values As New Dictionary(Of String, String) From {{"name", "Zain"}, {"fathername", "Zia"}, {"address", "Quetta"}, {"marks", "77"}, {"rollno", "9"}, {"qualification", "MA"}}
            For Each value In values
                ' Row 2 is the empty new row after the two stored persons, so the typed values
                ' make a grid row with no item yet.
                Type(grid, 2, value.Key, value.Value)
            Next
            ' Leaving the typed row adds one person to the table with every editable cell's value.
            grid.CurrentCell = grid.Rows(0).Cells("name")
            Assert.Equal({"Ali", "Sara", "Zain"}, From person In form.GALVAZODataSet.person Select person.name)
            ' Skip(1) leaves out the id; the text "77" and "9" come back as numbers from the
            ' table's columns.
            Assert.Equal({"Zain", "Zia", "Quetta", 77, 9, "MA"}, form.GALVAZODataSet.person(2).ItemArray.Skip(1))
            Assert.True(form.GALVAZODataSet.person(2).id < 0)

            grid.CurrentCell = grid.Rows(1).Cells("name")
            grid.Rows(1).Selected = True
            ' Runs the grid's non-public Delete-key handling, so OnRowsRemoved deletes Sara, whose
            ' item no remaining row holds, and her row stays in the table marked Deleted.
            GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Delete})
            Assert.Equal({"Ali", "Zain"}, From row In grid.Rows.Cast(Of DataGridViewRow)() Where Not row.IsNewRow Select row.Cells("name").Value)
            Assert.Equal({"Ali", "Zain"}, From person In form.GALVAZODataSet.person Where person.RowState <> DataRowState.Deleted Select person.name)
        End Using
    End Sub

    <Fact>
    Sub WrongValuesInCells_AreRefusedAndTheRowKeepsItsValues()
        Store("Ali")
        Using form As Form1 = Loaded()
            ' Marks cannot hold "many", so the cell ends showing Ali's stored 60, which is 60 plus
            ' index 0.
            Type(form.UltraGrid1, 0, "marks", "many")
            Assert.Equal("60", form.UltraGrid1.CurrentCell.EditedFormattedValue)
            Type(form.UltraGrid1, 0, "name", New String("x"c, 51))
            form.UltraGrid1.CurrentCell = form.UltraGrid1.Rows(1).Cells("name")
            Assert.Equal({1, "Ali", "Ali Sr", "Lahore", 60, 1, "BSc"}, form.GALVAZODataSet.person(0).ItemArray)
            Assert.Equal("Ali", form.UltraGrid1.Rows(0).Cells("name").Value)
        End Using
    End Sub
End Class
