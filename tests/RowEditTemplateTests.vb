' The row edit template as the grid opens it on a double-click, ended by Form1's OK and Cancel buttons.
Public Class RowEditTemplateTests

    ' As a user's double-click leaves it: the cell in edit mode, the template open.
    Private Shared Function Opened(ByVal form As Form1, ByVal row As Integer) As Form
        ' The cell is put in edit mode first, as a user's double-click leaves it. The protected
        ' double-click handler is then run through reflection, which moves the template into a
        ' pop-up, so FindForm returns that pop-up.
        form.UltraGrid1.CurrentCell = form.UltraGrid1.Rows(row).Cells(1)
        form.UltraGrid1.BeginEdit(True)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.UltraGrid1, {New DataGridViewCellEventArgs(1, row)})
        Return form.UltraGridRowEditTemplate1.FindForm()
    End Function

    <Fact>
    Sub EditsThenOk_ChangeThePerson()
        Store("Ali", "Sara")
        Using form As Form1 = Loaded()
            ' This is a change to another person, outside the template, which OK on person 1 must
            ' leave in place.
            form.GALVAZODataSet.person(0).qualification = "MSc"
            Dim popup As Form = Opened(form, 1)
            Assert.NotSame(form, popup)
            Assert.Equal("Sara", form.ugcpname.Text)
            form.ugcpname.Text = "Sana"
            form.ugcpmarks.Text = "99"
            ' The combo box's first item is expected to reach person 1 as MSc through its binding,
            ' which OK writes.
            form.ComboBox1.SelectedIndex = 0
            form.btnTemplateOk.PerformClick()
            Assert.Equal({2, "Sana", "Sara Sr", "Lahore", 99, 2, "MSc"}, form.GALVAZODataSet.person(1).ItemArray)
            Assert.Equal({1, "Ali", "Ali Sr", "Lahore", 60, 1, "MSc"}, form.GALVAZODataSet.person(0).ItemArray)
            Assert.Equal("Sana", form.UltraGrid1.Rows(1).Cells("name").Value)
            Assert.Same(form, form.UltraGridRowEditTemplate1.Parent)
            Assert.False(popup.Visible)
        End Using
    End Sub

    <Fact>
    Sub EditsThenCancel_LeaveThePersonUnchanged()
        Store("Ali", "Sara")
        Using form As Form1 = Loaded()
            form.GALVAZODataSet.person(0).qualification = "MSc"
            Opened(form, 1)
            form.ugcpname.Text = "Sana"
            form.ComboBox1.Focus()
            form.ComboBox1.SelectedIndex = 0
            form.btnTemplateCancel.Focus()
            ' Moving focus first lets the combo box's value enter the row's open edit, so Cancel
            ' has to take it back out.
            form.btnTemplateCancel.PerformClick()
            Assert.Equal({2, "Sara", "Sara Sr", "Lahore", 61, 2, "BSc"}, form.GALVAZODataSet.person(1).ItemArray)
            ' Closing the pop-up directly, without either button, still cancels the row's edit and
            ' returns the template to the form.
            Opened(form, 0).Close()
            Assert.Equal("Ali", form.GALVAZODataSet.person(0).name)
            Assert.Same(form, form.UltraGridRowEditTemplate1.Parent)
        End Using
    End Sub

    <Fact>
    Sub RefusedValues_LeaveTheirFieldsWhileTheValidEditsGoIn()
        Store("Ali")
        Using form As Form1 = Loaded()
            Opened(form, 0)
            form.ugcpid.Text = "42"
            form.ugcpmarks.Text = "many"
            form.ugcpname.Text = New String("x"c, 51)
            form.ugcpaddress.Text = "Quetta"
            ' OK tries each field on its own, so only the address changes. The id 42, "many" as
            ' marks and the 51-character name are expected to leave their values as they were.
            form.btnTemplateOk.PerformClick()
            Assert.Equal({1, "Ali", "Ali Sr", "Quetta", 60, 1, "BSc"}, form.GALVAZODataSet.person(0).ItemArray)
        End Using
    End Sub
End Class
