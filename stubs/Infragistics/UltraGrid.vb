' Stand-in for the Infragistics WinForms controls (Infragistics.Win.UltraWinGrid), written from Form1's calls:
' the grid is a DataGridView that shows its DataSource under the layout's bands, rules and colours.
' Gradients, borders, spacing and row connectors are kept as set and not drawn.
Namespace Infragistics.Win.UltraWinGrid

    Public Enum AllowAddNew
        [Default]
        No
    End Enum

    Public Enum RowConnectorStyle
        [Default]
        Dotted
    End Enum

    ' Mono's DataGridView loses or doubles the rows that a user adds to a bound list, so the grid holds its rows
    ' itself (unbound) and writes each edit, new row and deletion into the list's items.
    Public Class UltraGrid
        Inherits DataGridView

        Private items As IBindingList
        Private busy As Boolean

        Public ReadOnly Property DisplayLayout As New UltraGridLayout()
        Public Property UseOsThemes As DefaultableBoolean
        Public Shadows Property DataSource As Object

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim source As BindingSource = TryCast(Me.DataSource, BindingSource)
            Me.items = CType(If(source IsNot Nothing, source.List, Me.DataSource), IBindingList)
            AddHandler Me.items.ListChanged, AddressOf Me.Items_ListChanged
            Me.ApplyLayout()
            Me.ShowItems()
        End Sub

        Private Sub Items_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If Not Me.busy Then Me.ShowItems()
        End Sub

        Private Sub ShowItems()
            Me.busy = True
            Me.Rows.Clear()
            If Me.Columns.Count = 0 Then
                For Each descriptor As PropertyDescriptor In CType(Me.items, ITypedList).GetItemProperties(Nothing)
                    Me.Columns(Me.Columns.Add(descriptor.Name, descriptor.Name)).ReadOnly = descriptor.IsReadOnly
                Next
                For Each band As UltraGridBand In Me.DisplayLayout.BandsSerializer
                    For Each column As UltraGridColumn In band.Columns
                        If Me.Columns.Contains(column.Key) Then Me.Columns(column.Key).DisplayIndex = column.Header.VisiblePosition
                    Next
                Next
            End If
            For Each item As DataRowView In Me.items
                Me.Rows(Me.Rows.Add(item.Row.ItemArray)).Tag = item
            Next
            Me.busy = False
        End Sub

        ' The item a grid row shows; Nothing for a header, the new row or a row the list has not taken yet.
        Private Function ItemAt(ByVal rowIndex As Integer) As DataRowView
            Return If(rowIndex < 0, Nothing, TryCast(Me.Rows(rowIndex).Tag, DataRowView))
        End Function

        ' An edited cell goes into its item; a value that the item refuses is dropped.
        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            Dim item As DataRowView = Me.ItemAt(e.RowIndex)
            If Me.busy OrElse item Is Nothing Then Return
            Me.busy = True
            Try
                item.Row(Me.Columns(e.ColumnIndex).Name) = Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Catch ex As Exception
            End Try
            Me.busy = False
        End Sub

        ' When an edit ends, the cell shows what its item holds.
        Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            Dim item As DataRowView = Me.ItemAt(e.RowIndex)
            If Me.busy OrElse item Is Nothing Then Return
            Me.busy = True
            Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = item.Row(Me.Columns(e.ColumnIndex).Name)
            Me.busy = False
        End Sub

        ' A value that the cell cannot take is dropped without a modal box, and the cell keeps what it had.
        Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
            MyBase.OnDataError(False, e)
            e.ThrowException = False
            Me.RefreshEdit()
        End Sub

        ' A row the user added goes into the list when the user leaves it; while the list refuses it, it waits as typed.
        Protected Overrides Sub OnRowLeave(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnRowLeave(e)
            Dim row As DataGridViewRow = Me.Rows(e.RowIndex)
            If Me.busy OrElse row.IsNewRow OrElse row.Tag IsNot Nothing Then Return
            Me.busy = True
            Dim item As DataRowView = CType(Me.items.AddNew(), DataRowView)
            Try
                For Each cell As DataGridViewCell In row.Cells
                    If Not cell.OwningColumn.ReadOnly Then item(cell.OwningColumn.Name) = cell.Value
                Next
                item.EndEdit()
                row.Tag = item
                row.SetValues(item.Row.ItemArray)
            Catch ex As Exception
                item.CancelEdit()
            End Try
            Me.busy = False
        End Sub

        ' A row the user deleted takes its item out of the list.
        Protected Overrides Sub OnRowsRemoved(ByVal e As DataGridViewRowsRemovedEventArgs)
            MyBase.OnRowsRemoved(e)
            If Me.busy Then Return
            Me.busy = True
            Dim kept As List(Of Object) = Me.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Tag).ToList()
            For Each item As DataRowView In Me.items.Cast(Of DataRowView)().Where(Function(shown) Not kept.Contains(shown)).ToList()
                item.Delete()
            Next
            Me.busy = False
        End Sub

        ' A double-click on a row makes it the data source's current row and opens the band's row edit template for it.
        Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            Dim item As DataRowView = Me.ItemAt(e.RowIndex)
            If item Is Nothing OrElse Me.DisplayLayout.BandsSerializer.Count = 0 Then Return
            Dim template As UltraGridRowEditTemplate = Me.DisplayLayout.BandsSerializer(0).RowEditTemplate
            Me.BindingContext(Me.DataSource).Position = Me.items.IndexOf(item)
            If template IsNot Nothing Then template.Open(item, Me.FindForm())
        End Sub

        Private Sub ApplyLayout()
            Dim rules As UltraGridOverride = Me.DisplayLayout.Override
            Me.AllowUserToAddRows = rules.AllowAddNew <> AllowAddNew.No
            Me.AllowUserToDeleteRows = rules.AllowDelete <> DefaultableBoolean.False
            Me.ReadOnly = rules.AllowUpdate = DefaultableBoolean.False
            Me.EnableHeadersVisualStyles = Me.UseOsThemes <> DefaultableBoolean.False
            If Me.DisplayLayout.Appearance IsNot Nothing AndAlso Not Me.DisplayLayout.Appearance.BackColor.IsEmpty Then Me.BackgroundColor = Me.DisplayLayout.Appearance.BackColor
            Me.DefaultCellStyle.ApplyStyle(StyleOf(Me.DisplayLayout.Appearance))
            Me.DefaultCellStyle.ApplyStyle(StyleOf(rules.CellAppearance))
            Me.ColumnHeadersDefaultCellStyle.ApplyStyle(StyleOf(rules.HeaderAppearance))
            Me.RowHeadersDefaultCellStyle.ApplyStyle(StyleOf(rules.RowSelectorAppearance))
            Me.RowHeadersWidth = Math.Max(rules.RowSelectorWidth, 4)
            Dim selected As DataGridViewCellStyle = StyleOf(rules.SelectedRowAppearance)
            Me.DefaultCellStyle.SelectionBackColor = selected.BackColor
            Me.DefaultCellStyle.SelectionForeColor = selected.ForeColor
        End Sub

        Private Function StyleOf(ByVal appearance As Appearance) As DataGridViewCellStyle
            Dim style As New DataGridViewCellStyle()
            If appearance Is Nothing Then Return style
            style.BackColor = appearance.BackColor
            style.ForeColor = appearance.ForeColor
            With appearance.FontData
                If .Name IsNot Nothing OrElse .BoldAsString = "True" Then
                    style.Font = New Font(If(.Name, Me.Font.Name), If(.SizeInPoints > 0, .SizeInPoints, Me.Font.SizeInPoints), If(.BoldAsString = "True", FontStyle.Bold, FontStyle.Regular))
                End If
            End With
            Return style
        End Function
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)()
        Public Property InterBandSpacing As Integer
        Public Property RowConnectorColor As Color
        Public Property RowConnectorStyle As RowConnectorStyle
        Public ReadOnly Property Override As New UltraGridOverride()
    End Class

    Public Class UltraGridOverride
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellPadding As Integer
        Public Property HeaderAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
        Public Property RowSelectorWidth As Integer
        Public Property RowSpacingAfter As Integer
        Public Property RowSpacingBefore As Integer
        Public Property SelectedRowAppearance As Appearance
    End Class

    Public Class UltraGridBand
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New ArrayList()
        Public Property RowEditTemplate As UltraGridRowEditTemplate
    End Class

    Public Class UltraGridColumn
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New ColumnHeader()
    End Class

    Public Class ColumnHeader
        Public Property VisiblePosition As Integer
    End Class
End Namespace
