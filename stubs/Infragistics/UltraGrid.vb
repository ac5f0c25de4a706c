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

    Public Class UltraGrid
        Inherits DataGridView

        Public ReadOnly Property DisplayLayout As New UltraGridLayout()
        Public Property UseOsThemes As DefaultableBoolean

        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            Dim rules As UltraGridOverride = Me.DisplayLayout.Override
            Me.AllowUserToAddRows = rules.AllowAddNew <> AllowAddNew.No
            Me.AllowUserToDeleteRows = rules.AllowDelete <> DefaultableBoolean.False
            Me.ReadOnly = rules.AllowUpdate = DefaultableBoolean.False
            For Each band As UltraGridBand In Me.DisplayLayout.BandsSerializer
                For Each column As UltraGridColumn In band.Columns
                    If Me.Columns.Contains(column.Key) Then Me.Columns(column.Key).DisplayIndex = column.Header.VisiblePosition
                Next
            Next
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

        ' A double-click on a row opens the band's row edit template for it.
        Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex < 0 OrElse Me.Rows(e.RowIndex).IsNewRow OrElse Me.DisplayLayout.BandsSerializer.Count = 0 Then Return
            Dim template As UltraGridRowEditTemplate = Me.DisplayLayout.BandsSerializer(0).RowEditTemplate
            If template IsNot Nothing Then template.Open(CType(Me.Rows(e.RowIndex).DataBoundItem, DataRowView), Me.FindForm())
        End Sub

        ' Mono's grid adds a row to the list when its current cell lands on the new row while a reset of the list
        ' is not yet shown; only a new row that stands after all the list's rows is a row the user adds.
        Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
            If e.Row.Index = Me.BindingContext(Me.DataSource, Me.DataMember).Count Then MyBase.OnUserAddedRow(e)
        End Sub

        ' A value that the row refuses is dropped, and the cell keeps what it had; no modal box.
        Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
            MyBase.OnDataError(False, e)
            e.ThrowException = False
            Me.CancelEdit()
        End Sub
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
