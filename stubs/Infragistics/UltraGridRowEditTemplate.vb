' Stand-in for the Infragistics WinForms controls (Infragistics.Win.UltraWinGrid), written from Form1's calls:
' the row edit template is a panel that the grid moves into a pop-up window to edit one row.
Namespace Infragistics.Win.UltraWinGrid

    Public Enum RowEditTemplateDisplayMode
        [Default]
    End Enum

    Public Class UltraGridRowEditTemplate
        Inherits Panel
        Implements ISupportInitialize

        Private row As DataRowView
        Private popup As Form
        Private home As Control
        Private homeLocation As Point

        Public Property BandHierarchyLevel As Integer
        Public Property BandKey As String
        Public ReadOnly Property ColumnData As New List(Of ColumnDescriptorData)()
        Public ReadOnly Property DialogSettings As New RowEditTemplateDialogSettings()
        Public Property DisplayMode As RowEditTemplateDisplayMode

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Begins the row's edit and shows the template in a pop-up over the form, its cell proxies holding the row's values.
        Friend Sub Open(ByVal row As DataRowView, ByVal owner As Form)
            If Me.popup IsNot Nothing Then Me.Close(False)
            Me.row = row
            row.BeginEdit()
            For Each proxy As UltraGridCellProxy In Me.Controls.OfType(Of UltraGridCellProxy)()
                proxy.Text = Convert.ToString(row(proxy.ColumnKey))
            Next
            Me.home = Me.Parent
            Me.homeLocation = Me.Location
            Me.popup = New Form() With {.Text = Me.BandKey, .ClientSize = Me.Size, .StartPosition = FormStartPosition.CenterParent,
                .AcceptButton = Me.DialogSettings.AcceptButton, .CancelButton = Me.DialogSettings.CancelButton}
            AddHandler Me.popup.FormClosed, AddressOf Me.Popup_FormClosed
            Me.Location = Point.Empty
            Me.popup.Controls.Add(Me)
            Me.Visible = True
            Me.popup.Show(owner)
        End Sub

        ' True puts the edited values and those of the template's bound controls into the row and ends its edit;
        ' a value the row refuses is not written. Both close the pop-up.
        Public Sub Close(ByVal saveChanges As Boolean)
            If Me.popup Is Nothing Then Return
            If saveChanges Then
                For Each proxy As UltraGridCellProxy In Me.Controls.OfType(Of UltraGridCellProxy)()
                    Try
                        If proxy.Text <> Convert.ToString(Me.row(proxy.ColumnKey)) Then Me.row.Row(proxy.ColumnKey) = proxy.Text
                    Catch ex As Exception
                    End Try
                Next
                For Each binding As Binding In Me.Controls.Cast(Of Control)().SelectMany(Function(control) control.DataBindings.Cast(Of Binding)())
                    binding.WriteValue()
                Next
                Me.row.EndEdit()
            End If
            Me.popup.Close()
        End Sub

        ' Closing the pop-up any way cancels what the row's edit still holds, and puts the template back, hidden, where the designer placed it.
        Private Sub Popup_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
            Me.popup = Nothing
            Me.row.CancelEdit()
            Me.Visible = False
            Me.Location = Me.homeLocation
            Me.home.Controls.Add(Me)
        End Sub

        Public Class ColumnDescriptorData
            ' The template finds its columns through its cell proxies' ColumnKey.
            Public Sub New(ByVal key As String, ByVal dataType As Type, ByVal bandKey As String, ByVal bandHierarchyLevel As Integer)
            End Sub
        End Class
    End Class

    Public Class RowEditTemplateDialogSettings
        Public Property AcceptButton As IButtonControl
        Public Property CancelButton As IButtonControl
    End Class

    ' Edits the value of the template row's cell named by ColumnKey.
    Public Class UltraGridCellProxy
        Inherits TextBox

        Public Property ColumnKey As String
    End Class
End Namespace
