' Fills the person table when the form loads, and closes the grid's row edit template from its two
' buttons, keeping or dropping the edits.
Imports Infragistics

Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PersonTableAdapter.Fill(Me.GALVAZODataSet.person)

    End Sub

    Private Sub btnTemplateCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTemplateCancel.Click
        Me.UltraGridRowEditTemplate1.Close(False)
    End Sub

    Private Sub btnTemplateOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTemplateOk.Click
        ' True keeps the template's edits on the row, while Cancel passes False to drop them.
        Me.UltraGridRowEditTemplate1.Close(True)
    End Sub
End Class
