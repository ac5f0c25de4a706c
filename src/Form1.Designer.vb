<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("person", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("name")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fathername")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("address")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("marks")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rollno")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("qualification")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraGridRowEditTemplate1 = New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate()
        Me.PersonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GALVAZODataSet = New RowEditingTemplateprob.GALVAZODataSet()
        Me.lblqualification = New Infragistics.Win.Misc.UltraLabel()
        Me.ugcprollno = New Infragistics.Win.UltraWinGrid.UltraGridCellProxy()
        Me.lblrollno = New Infragistics.Win.Misc.UltraLabel()
        Me.ugcpmarks = New Infragistics.Win.UltraWinGrid.UltraGridCellProxy()
        Me.lblmarks = New Infragistics.Win.Misc.UltraLabel()
        Me.ugcpaddress = New Infragistics.Win.UltraWinGrid.UltraGridCellProxy()
        Me.lbladdress = New Infragistics.Win.Misc.UltraLabel()
        Me.ugcpfathername = New Infragistics.Win.UltraWinGrid.UltraGridCellProxy()
        Me.lblfathername = New Infragistics.Win.Misc.UltraLabel()
        Me.ugcpname = New Infragistics.Win.UltraWinGrid.UltraGridCellProxy()
        Me.lblname = New Infragistics.Win.Misc.UltraLabel()
        Me.ugcpid = New Infragistics.Win.UltraWinGrid.UltraGridCellProxy()
        Me.lblid = New Infragistics.Win.Misc.UltraLabel()
        Me.btnTemplateOk = New Infragistics.Win.Misc.UltraButton()
        Me.btnTemplateCancel = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.PersonTableAdapter = New RowEditingTemplateprob.GALVAZODataSetTableAdapters.personTableAdapter()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        CType(Me.UltraGridRowEditTemplate1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGridRowEditTemplate1.SuspendLayout()
        CType(Me.PersonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALVAZODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGridRowEditTemplate1
        '
        Me.UltraGridRowEditTemplate1.AutoScroll = True
        Me.UltraGridRowEditTemplate1.BandHierarchyLevel = 0
        Me.UltraGridRowEditTemplate1.BandKey = "person"
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("id", GetType(Integer), "person", 0))
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("name", GetType(String), "person", 0))
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("fathername", GetType(String), "person", 0))
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("address", GetType(String), "person", 0))
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("marks", GetType(Integer), "person", 0))
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("rollno", GetType(Integer), "person", 0))
        Me.UltraGridRowEditTemplate1.ColumnData.Add(New Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate.ColumnDescriptorData("qualification", GetType(String), "person", 0))
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ComboBox1)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lblqualification)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ugcprollno)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lblrollno)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ugcpmarks)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lblmarks)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ugcpaddress)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lbladdress)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ugcpfathername)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lblfathername)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ugcpname)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lblname)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.ugcpid)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.lblid)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.btnTemplateOk)
        Me.UltraGridRowEditTemplate1.Controls.Add(Me.btnTemplateCancel)
        Me.UltraGridRowEditTemplate1.DialogSettings.AcceptButton = Me.btnTemplateOk
        Me.UltraGridRowEditTemplate1.DialogSettings.CancelButton = Me.btnTemplateCancel
        Me.UltraGridRowEditTemplate1.DisplayMode = CType(2, Infragistics.Win.UltraWinGrid.RowEditTemplateDisplayMode)
        Me.UltraGridRowEditTemplate1.Location = New System.Drawing.Point(130, 175)
        Me.UltraGridRowEditTemplate1.Name = "UltraGridRowEditTemplate1"
        Me.UltraGridRowEditTemplate1.Size = New System.Drawing.Size(722, 146)
        Me.UltraGridRowEditTemplate1.TabIndex = 1
        Me.UltraGridRowEditTemplate1.Visible = False
        '
        'PersonBindingSource
        '
        Me.PersonBindingSource.DataMember = "person"
        Me.PersonBindingSource.DataSource = Me.GALVAZODataSet
        '
        'GALVAZODataSet
        '
        Me.GALVAZODataSet.DataSetName = "GALVAZODataSet"
        Me.GALVAZODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblqualification
        '
        Me.lblqualification.Location = New System.Drawing.Point(236, 56)
        Me.lblqualification.Name = "lblqualification"
        Me.lblqualification.Size = New System.Drawing.Size(100, 20)
        Me.lblqualification.TabIndex = 12
        Me.lblqualification.Tag = "qualification"
        Me.lblqualification.Text = "qualification:"
        '
        'ugcprollno
        '
        Me.ugcprollno.ColumnKey = "rollno"
        Me.ugcprollno.Location = New System.Drawing.Point(340, 30)
        Me.ugcprollno.Name = "ugcprollno"
        Me.ugcprollno.Size = New System.Drawing.Size(120, 20)
        Me.ugcprollno.TabIndex = 11
        Me.ugcprollno.Text = "rollno"
        '
        'lblrollno
        '
        Me.lblrollno.Location = New System.Drawing.Point(235, 30)
        Me.lblrollno.Name = "lblrollno"
        Me.lblrollno.Size = New System.Drawing.Size(100, 20)
        Me.lblrollno.TabIndex = 10
        Me.lblrollno.Tag = "rollno"
        Me.lblrollno.Text = "rollno:"
        '
        'ugcpmarks
        '
        Me.ugcpmarks.ColumnKey = "marks"
        Me.ugcpmarks.Location = New System.Drawing.Point(340, 5)
        Me.ugcpmarks.Name = "ugcpmarks"
        Me.ugcpmarks.Size = New System.Drawing.Size(120, 20)
        Me.ugcpmarks.TabIndex = 9
        Me.ugcpmarks.Text = "marks"
        '
        'lblmarks
        '
        Me.lblmarks.Location = New System.Drawing.Point(235, 5)
        Me.lblmarks.Name = "lblmarks"
        Me.lblmarks.Size = New System.Drawing.Size(100, 20)
        Me.lblmarks.TabIndex = 8
        Me.lblmarks.Tag = "marks"
        Me.lblmarks.Text = "marks:"
        '
        'ugcpaddress
        '
        Me.ugcpaddress.ColumnKey = "address"
        Me.ugcpaddress.Location = New System.Drawing.Point(110, 80)
        Me.ugcpaddress.Name = "ugcpaddress"
        Me.ugcpaddress.Size = New System.Drawing.Size(120, 20)
        Me.ugcpaddress.TabIndex = 7
        Me.ugcpaddress.Text = "address"
        '
        'lbladdress
        '
        Me.lbladdress.Location = New System.Drawing.Point(5, 80)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(100, 20)
        Me.lbladdress.TabIndex = 6
        Me.lbladdress.Tag = "address"
        Me.lbladdress.Text = "address:"
        '
        'ugcpfathername
        '
        Me.ugcpfathername.ColumnKey = "fathername"
        Me.ugcpfathername.Location = New System.Drawing.Point(110, 55)
        Me.ugcpfathername.Name = "ugcpfathername"
        Me.ugcpfathername.Size = New System.Drawing.Size(120, 20)
        Me.ugcpfathername.TabIndex = 5
        Me.ugcpfathername.Text = "fathername"
        '
        'lblfathername
        '
        Me.lblfathername.Location = New System.Drawing.Point(5, 55)
        Me.lblfathername.Name = "lblfathername"
        Me.lblfathername.Size = New System.Drawing.Size(100, 20)
        Me.lblfathername.TabIndex = 4
        Me.lblfathername.Tag = "fathername"
        Me.lblfathername.Text = "fathername:"
        '
        'ugcpname
        '
        Me.ugcpname.ColumnKey = "name"
        Me.ugcpname.Location = New System.Drawing.Point(110, 30)
        Me.ugcpname.Name = "ugcpname"
        Me.ugcpname.Size = New System.Drawing.Size(120, 20)
        Me.ugcpname.TabIndex = 3
        Me.ugcpname.Text = "name"
        '
        'lblname
        '
        Me.lblname.Location = New System.Drawing.Point(5, 30)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(100, 20)
        Me.lblname.TabIndex = 2
        Me.lblname.Tag = "name"
        Me.lblname.Text = "name:"
        '
        'ugcpid
        '
        Me.ugcpid.ColumnKey = "id"
        Me.ugcpid.Location = New System.Drawing.Point(110, 5)
        Me.ugcpid.Name = "ugcpid"
        Me.ugcpid.Size = New System.Drawing.Size(120, 20)
        Me.ugcpid.TabIndex = 1
        Me.ugcpid.Text = "id"
        '
        'lblid
        '
        Me.lblid.Location = New System.Drawing.Point(5, 5)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(100, 20)
        Me.lblid.TabIndex = 0
        Me.lblid.Tag = "id"
        Me.lblid.Text = "id:"
        '
        'btnTemplateOk
        '
        Me.btnTemplateOk.Location = New System.Drawing.Point(5, 105)
        Me.btnTemplateOk.Name = "btnTemplateOk"
        Me.btnTemplateOk.Size = New System.Drawing.Size(75, 23)
        Me.btnTemplateOk.TabIndex = 14
        Me.btnTemplateOk.Text = "&OK"
        '
        'btnTemplateCancel
        '
        Me.btnTemplateCancel.Location = New System.Drawing.Point(85, 105)
        Me.btnTemplateCancel.Name = "btnTemplateCancel"
        Me.btnTemplateCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnTemplateCancel.TabIndex = 15
        Me.btnTemplateCancel.Text = "&Cancel"
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.PersonBindingSource
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.BackColor2 = System.Drawing.Color.Gray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalBump
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        UltraGridBand1.RowEditTemplate = Me.UltraGridRowEditTemplate1
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.InterBandSpacing = 10
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = CType(6, Infragistics.Win.UltraWinGrid.AllowAddNew)
        Me.UltraGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Black
        Appearance3.BackColor2 = System.Drawing.Color.Gray
        Appearance3.BackGradientAlignment = CType(4, Infragistics.Win.GradientAlignment)
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.BorderColor = System.Drawing.Color.Lime
        Appearance3.FontData.Name = "Lucida Sans Typewriter"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Lime
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance3
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 2
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Lucida Sans Typewriter"
        Appearance4.FontData.SizeInPoints = 8.25!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Lime
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Black
        Appearance6.ForeColor = System.Drawing.Color.Lime
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorWidth = 12
        Me.UltraGrid1.DisplayLayout.Override.RowSpacingAfter = 3
        Me.UltraGrid1.DisplayLayout.Override.RowSpacingBefore = 3
        Appearance7.BackColor = System.Drawing.Color.Lime
        Appearance7.BackColor2 = System.Drawing.Color.ForestGreen
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Me.UltraGrid1.DisplayLayout.RowConnectorColor = System.Drawing.Color.Lime
        Me.UltraGrid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Dotted
        Me.UltraGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(130, -5)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(705, 174)
        Me.UltraGrid1.TabIndex = 0
        Me.UltraGrid1.Text = "UltraGrid1"
        Me.UltraGrid1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PersonTableAdapter
        '
        Me.PersonTableAdapter.ClearBeforeFill = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PersonBindingSource, "qualification", True))
        Me.ComboBox1.DataSource = New System.Windows.Forms.BindingSource(Me.GALVAZODataSet, "person")
        Me.ComboBox1.DisplayMember = "qualification"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(345, 57)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 16
        Me.ComboBox1.ValueMember = "qualification"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 319)
        Me.Controls.Add(Me.UltraGridRowEditTemplate1)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.UltraGridRowEditTemplate1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGridRowEditTemplate1.ResumeLayout(False)
        CType(Me.PersonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALVAZODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GALVAZODataSet As RowEditingTemplateprob.GALVAZODataSet
    Friend WithEvents PersonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonTableAdapter As RowEditingTemplateprob.GALVAZODataSetTableAdapters.personTableAdapter
    Friend WithEvents UltraGridRowEditTemplate1 As Infragistics.Win.UltraWinGrid.UltraGridRowEditTemplate
    Friend WithEvents lblqualification As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugcprollno As Infragistics.Win.UltraWinGrid.UltraGridCellProxy
    Friend WithEvents lblrollno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugcpmarks As Infragistics.Win.UltraWinGrid.UltraGridCellProxy
    Friend WithEvents lblmarks As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugcpaddress As Infragistics.Win.UltraWinGrid.UltraGridCellProxy
    Friend WithEvents lbladdress As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugcpfathername As Infragistics.Win.UltraWinGrid.UltraGridCellProxy
    Friend WithEvents lblfathername As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugcpname As Infragistics.Win.UltraWinGrid.UltraGridCellProxy
    Friend WithEvents lblname As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugcpid As Infragistics.Win.UltraWinGrid.UltraGridCellProxy
    Friend WithEvents lblid As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnTemplateOk As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnTemplateCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

End Class
