<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailsForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SelectDetailsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SelectDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaldeTraDataDataSet = New RaldeTra.RaldeTraDataDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.DetailsEditButton = New System.Windows.Forms.ToolStripButton()
        Me.PatientsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.SelectDetailsToolStripSearchWith = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.SelectDetailsToolStripSearchBy = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PersonDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectDetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DetailsNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsJobColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsMaritalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsAgeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsComplainColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsUDHColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsWeightColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsHeightColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsExaminationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsLabResultsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsImageResultsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsDiagnosisColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsTreatmentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsHistoryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsERTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsEGCColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsUSColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsERTPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsTotalPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectDetailsContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaritalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UDHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExaminationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreatmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ERTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EGCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PriceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalPriceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowTimeInBillDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SellContextTypeThisButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TotalPriceLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DetailsTableAdapter1 = New RaldeTra.RaldeTraDataDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManager1 = New RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager()
        Me.SelectDetailsTableAdapter1 = New RaldeTra.RaldeTraDataDataSetTableAdapters.SelectDetailsTableAdapter()
        CType(Me.SelectDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectDetailsBindingNavigator.SuspendLayout()
        CType(Me.SelectDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaldeTraDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectDetailsContextMenu.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SelectDetailsBindingNavigator
        '
        Me.SelectDetailsBindingNavigator.AddNewItem = Nothing
        Me.SelectDetailsBindingNavigator.BindingSource = Me.SelectDetailsBindingSource
        Me.SelectDetailsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SelectDetailsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SelectDetailsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.DetailsEditButton, Me.BindingNavigatorDeleteItem, Me.PatientsBindingNavigatorSaveItem, Me.RefreshButton, Me.SearchButton, Me.ToolStripSeparator1, Me.ToolStripLabel4, Me.SelectDetailsToolStripSearchWith, Me.ToolStripLabel5, Me.SelectDetailsToolStripSearchBy, Me.ToolStripSeparator2, Me.PrintDropDown})
        Me.SelectDetailsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SelectDetailsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SelectDetailsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SelectDetailsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SelectDetailsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SelectDetailsBindingNavigator.Name = "SelectDetailsBindingNavigator"
        Me.SelectDetailsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SelectDetailsBindingNavigator.Size = New System.Drawing.Size(850, 25)
        Me.SelectDetailsBindingNavigator.TabIndex = 0
        Me.SelectDetailsBindingNavigator.Text = "BindingNavigator1"
        '
        'SelectDetailsBindingSource
        '
        Me.SelectDetailsBindingSource.DataMember = "SelectDetails"
        Me.SelectDetailsBindingSource.DataSource = Me.RaldeTraDataDataSet
        '
        'RaldeTraDataDataSet
        '
        Me.RaldeTraDataDataSet.DataSetName = "RaldeTraDataDataSet"
        Me.RaldeTraDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new (F1)"
        '
        'DetailsEditButton
        '
        Me.DetailsEditButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DetailsEditButton.Image = CType(resources.GetObject("DetailsEditButton.Image"), System.Drawing.Image)
        Me.DetailsEditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DetailsEditButton.Name = "DetailsEditButton"
        Me.DetailsEditButton.Size = New System.Drawing.Size(23, 22)
        Me.DetailsEditButton.Text = "Edit (F2)"
        '
        'PatientsBindingNavigatorSaveItem
        '
        Me.PatientsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PatientsBindingNavigatorSaveItem.Image = CType(resources.GetObject("PatientsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PatientsBindingNavigatorSaveItem.Name = "PatientsBindingNavigatorSaveItem"
        Me.PatientsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PatientsBindingNavigatorSaveItem.Text = "Save Data (Ctrl + S)"
        '
        'RefreshButton
        '
        Me.RefreshButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RefreshButton.Image = CType(resources.GetObject("RefreshButton.Image"), System.Drawing.Image)
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(23, 22)
        Me.RefreshButton.Text = "Refresh (F5)"
        '
        'SearchButton
        '
        Me.SearchButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SearchButton.Image = CType(resources.GetObject("SearchButton.Image"), System.Drawing.Image)
        Me.SearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(23, 22)
        Me.SearchButton.Text = "Advanced Search (Ctrl + F)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripLabel4.Text = "Search :"
        '
        'SelectDetailsToolStripSearchWith
        '
        Me.SelectDetailsToolStripSearchWith.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SelectDetailsToolStripSearchWith.Name = "SelectDetailsToolStripSearchWith"
        Me.SelectDetailsToolStripSearchWith.Size = New System.Drawing.Size(100, 25)
        Me.SelectDetailsToolStripSearchWith.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(26, 22)
        Me.ToolStripLabel5.Text = "By :"
        '
        'SelectDetailsToolStripSearchBy
        '
        Me.SelectDetailsToolStripSearchBy.Items.AddRange(New Object() {"Name", "Type", "Age", "Job", "Marital", "Complain", "Examination", "Weight", "Height", "Diagnostics", "Lab Results", "Image Results", "Treatment", "Price", "Additional", "Supplies", "Discount", "Total Price"})
        Me.SelectDetailsToolStripSearchBy.Name = "SelectDetailsToolStripSearchBy"
        Me.SelectDetailsToolStripSearchBy.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PrintDropDown
        '
        Me.PrintDropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersonDetailsToolStripMenuItem, Me.AllDetailsToolStripMenuItem, Me.PrescriptionToolStripMenuItem})
        Me.PrintDropDown.Image = CType(resources.GetObject("PrintDropDown.Image"), System.Drawing.Image)
        Me.PrintDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintDropDown.Name = "PrintDropDown"
        Me.PrintDropDown.Size = New System.Drawing.Size(29, 22)
        Me.PrintDropDown.Text = "Print (Ctrl + P)"
        '
        'PersonDetailsToolStripMenuItem
        '
        Me.PersonDetailsToolStripMenuItem.Image = CType(resources.GetObject("PersonDetailsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PersonDetailsToolStripMenuItem.Name = "PersonDetailsToolStripMenuItem"
        Me.PersonDetailsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PersonDetailsToolStripMenuItem.Text = "Person Details"
        '
        'AllDetailsToolStripMenuItem
        '
        Me.AllDetailsToolStripMenuItem.Image = CType(resources.GetObject("AllDetailsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AllDetailsToolStripMenuItem.Name = "AllDetailsToolStripMenuItem"
        Me.AllDetailsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.AllDetailsToolStripMenuItem.Text = "All Details"
        '
        'PrescriptionToolStripMenuItem
        '
        Me.PrescriptionToolStripMenuItem.Image = CType(resources.GetObject("PrescriptionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrescriptionToolStripMenuItem.Name = "PrescriptionToolStripMenuItem"
        Me.PrescriptionToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PrescriptionToolStripMenuItem.Text = "Prescription (F12)"
        '
        'SelectDetailsDataGridView
        '
        Me.SelectDetailsDataGridView.AllowUserToAddRows = False
        Me.SelectDetailsDataGridView.AutoGenerateColumns = False
        Me.SelectDetailsDataGridView.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.SelectDetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SelectDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DetailsNameColumn, Me.DetailsCodeColumn, Me.DetailsDateColumn, Me.DetailsTypeColumn, Me.DetailsJobColumn, Me.DetailsMaritalColumn, Me.DetailsAgeColumn, Me.DetailsComplainColumn, Me.DetailsUDHColumn, Me.DetailsWeightColumn, Me.DetailsHeightColumn, Me.DetailsExaminationColumn, Me.DetailsLabResultsColumn, Me.DetailsImageResultsColumn, Me.DetailsDiagnosisColumn, Me.DetailsTreatmentColumn, Me.DetailsHistoryColumn, Me.DetailsERTColumn, Me.DetailsEGCColumn, Me.DetailsUSColumn, Me.DetailsERTPriceColumn, Me.DetailsPriceColumn, Me.DetailsTotalPriceColumn, Me.DetailsIDColumn})
        Me.SelectDetailsDataGridView.ContextMenuStrip = Me.SelectDetailsContextMenu
        Me.SelectDetailsDataGridView.DataSource = Me.SelectDetailsBindingSource
        Me.SelectDetailsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SelectDetailsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.SelectDetailsDataGridView.Name = "SelectDetailsDataGridView"
        Me.SelectDetailsDataGridView.Size = New System.Drawing.Size(850, 367)
        Me.SelectDetailsDataGridView.TabIndex = 2
        '
        'DetailsNameColumn
        '
        Me.DetailsNameColumn.DataPropertyName = "Name"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsNameColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DetailsNameColumn.HeaderText = "Name"
        Me.DetailsNameColumn.Name = "DetailsNameColumn"
        Me.DetailsNameColumn.ReadOnly = True
        Me.DetailsNameColumn.Width = 170
        '
        'DetailsCodeColumn
        '
        Me.DetailsCodeColumn.DataPropertyName = "Code"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsCodeColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DetailsCodeColumn.HeaderText = "Code"
        Me.DetailsCodeColumn.Name = "DetailsCodeColumn"
        Me.DetailsCodeColumn.ReadOnly = True
        Me.DetailsCodeColumn.Visible = False
        '
        'DetailsDateColumn
        '
        Me.DetailsDateColumn.DataPropertyName = "Exdate"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle3.Format = "dd/MM/yyyy"
        Me.DetailsDateColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DetailsDateColumn.HeaderText = "Date"
        Me.DetailsDateColumn.Name = "DetailsDateColumn"
        Me.DetailsDateColumn.Width = 90
        '
        'DetailsTypeColumn
        '
        Me.DetailsTypeColumn.DataPropertyName = "Type"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsTypeColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DetailsTypeColumn.HeaderText = "Type"
        Me.DetailsTypeColumn.Name = "DetailsTypeColumn"
        Me.DetailsTypeColumn.Width = 70
        '
        'DetailsJobColumn
        '
        Me.DetailsJobColumn.DataPropertyName = "Job"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsJobColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.DetailsJobColumn.HeaderText = "Job"
        Me.DetailsJobColumn.Name = "DetailsJobColumn"
        Me.DetailsJobColumn.ReadOnly = True
        Me.DetailsJobColumn.Width = 70
        '
        'DetailsMaritalColumn
        '
        Me.DetailsMaritalColumn.DataPropertyName = "Marital"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsMaritalColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.DetailsMaritalColumn.HeaderText = "Marital"
        Me.DetailsMaritalColumn.Name = "DetailsMaritalColumn"
        Me.DetailsMaritalColumn.ReadOnly = True
        Me.DetailsMaritalColumn.Width = 80
        '
        'DetailsAgeColumn
        '
        Me.DetailsAgeColumn.DataPropertyName = "Age"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsAgeColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DetailsAgeColumn.HeaderText = "Age"
        Me.DetailsAgeColumn.Name = "DetailsAgeColumn"
        Me.DetailsAgeColumn.ReadOnly = True
        Me.DetailsAgeColumn.Width = 70
        '
        'DetailsComplainColumn
        '
        Me.DetailsComplainColumn.DataPropertyName = "Complain"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsComplainColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.DetailsComplainColumn.HeaderText = "Complain"
        Me.DetailsComplainColumn.Name = "DetailsComplainColumn"
        Me.DetailsComplainColumn.Width = 120
        '
        'DetailsUDHColumn
        '
        Me.DetailsUDHColumn.DataPropertyName = "prev_med"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsUDHColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.DetailsUDHColumn.HeaderText = "U D H"
        Me.DetailsUDHColumn.Name = "DetailsUDHColumn"
        Me.DetailsUDHColumn.Width = 120
        '
        'DetailsWeightColumn
        '
        Me.DetailsWeightColumn.DataPropertyName = "Weight"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsWeightColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.DetailsWeightColumn.HeaderText = "Weight"
        Me.DetailsWeightColumn.Name = "DetailsWeightColumn"
        Me.DetailsWeightColumn.Width = 80
        '
        'DetailsHeightColumn
        '
        Me.DetailsHeightColumn.DataPropertyName = "Height"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsHeightColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.DetailsHeightColumn.HeaderText = "Height"
        Me.DetailsHeightColumn.Name = "DetailsHeightColumn"
        Me.DetailsHeightColumn.Width = 80
        '
        'DetailsExaminationColumn
        '
        Me.DetailsExaminationColumn.DataPropertyName = "Examination"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsExaminationColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.DetailsExaminationColumn.HeaderText = "Examination"
        Me.DetailsExaminationColumn.Name = "DetailsExaminationColumn"
        '
        'DetailsLabResultsColumn
        '
        Me.DetailsLabResultsColumn.DataPropertyName = "LabResult"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsLabResultsColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.DetailsLabResultsColumn.HeaderText = "Lab Results"
        Me.DetailsLabResultsColumn.Name = "DetailsLabResultsColumn"
        Me.DetailsLabResultsColumn.Width = 130
        '
        'DetailsImageResultsColumn
        '
        Me.DetailsImageResultsColumn.DataPropertyName = "ImageResult"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsImageResultsColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.DetailsImageResultsColumn.HeaderText = "Image Results"
        Me.DetailsImageResultsColumn.Name = "DetailsImageResultsColumn"
        Me.DetailsImageResultsColumn.Width = 130
        '
        'DetailsDiagnosisColumn
        '
        Me.DetailsDiagnosisColumn.DataPropertyName = "Diagnostics"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsDiagnosisColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.DetailsDiagnosisColumn.HeaderText = "Diagnosis"
        Me.DetailsDiagnosisColumn.Name = "DetailsDiagnosisColumn"
        Me.DetailsDiagnosisColumn.Width = 130
        '
        'DetailsTreatmentColumn
        '
        Me.DetailsTreatmentColumn.DataPropertyName = "Treatment"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsTreatmentColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.DetailsTreatmentColumn.HeaderText = "Treatment"
        Me.DetailsTreatmentColumn.Name = "DetailsTreatmentColumn"
        Me.DetailsTreatmentColumn.Width = 130
        '
        'DetailsHistoryColumn
        '
        Me.DetailsHistoryColumn.DataPropertyName = "History"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsHistoryColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.DetailsHistoryColumn.HeaderText = "History"
        Me.DetailsHistoryColumn.Name = "DetailsHistoryColumn"
        Me.DetailsHistoryColumn.Width = 130
        '
        'DetailsERTColumn
        '
        Me.DetailsERTColumn.DataPropertyName = "Addreason"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsERTColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.DetailsERTColumn.HeaderText = "E R T"
        Me.DetailsERTColumn.Name = "DetailsERTColumn"
        '
        'DetailsEGCColumn
        '
        Me.DetailsEGCColumn.DataPropertyName = "HeartPrice"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = "0"
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsEGCColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.DetailsEGCColumn.HeaderText = "EGC"
        Me.DetailsEGCColumn.Name = "DetailsEGCColumn"
        '
        'DetailsUSColumn
        '
        Me.DetailsUSColumn.DataPropertyName = "UltrasonicPrice"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = "0"
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsUSColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.DetailsUSColumn.HeaderText = "U/S"
        Me.DetailsUSColumn.Name = "DetailsUSColumn"
        '
        'DetailsERTPriceColumn
        '
        Me.DetailsERTPriceColumn.DataPropertyName = "ertprice"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsERTPriceColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.DetailsERTPriceColumn.HeaderText = "E R T Price"
        Me.DetailsERTPriceColumn.Name = "DetailsERTPriceColumn"
        '
        'DetailsPriceColumn
        '
        Me.DetailsPriceColumn.DataPropertyName = "Price"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = "0"
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsPriceColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.DetailsPriceColumn.HeaderText = "Price"
        Me.DetailsPriceColumn.Name = "DetailsPriceColumn"
        Me.DetailsPriceColumn.Width = 80
        '
        'DetailsTotalPriceColumn
        '
        Me.DetailsTotalPriceColumn.DataPropertyName = "TotalPrice"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = "0"
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DetailsTotalPriceColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.DetailsTotalPriceColumn.HeaderText = "Total Price"
        Me.DetailsTotalPriceColumn.Name = "DetailsTotalPriceColumn"
        Me.DetailsTotalPriceColumn.ReadOnly = True
        Me.DetailsTotalPriceColumn.Width = 80
        '
        'DetailsIDColumn
        '
        Me.DetailsIDColumn.DataPropertyName = "id"
        Me.DetailsIDColumn.HeaderText = "id"
        Me.DetailsIDColumn.Name = "DetailsIDColumn"
        Me.DetailsIDColumn.ReadOnly = True
        Me.DetailsIDColumn.Visible = False
        '
        'SelectDetailsContextMenu
        '
        Me.SelectDetailsContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem, Me.RemoveFilterToolStripMenuItem, Me.ShowTimeInBillDateToolStripMenuItem, Me.SellContextTypeThisButton})
        Me.SelectDetailsContextMenu.Name = "SelectDetailsContextMenu"
        Me.SelectDetailsContextMenu.Size = New System.Drawing.Size(221, 92)
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodeToolStripMenuItem, Me.NameToolStripMenuItem, Me.DateToolStripMenuItem, Me.TypeToolStripMenuItem, Me.JobToolStripMenuItem, Me.MaritalToolStripMenuItem, Me.AgeToolStripMenuItem, Me.ComplainToolStripMenuItem, Me.UDHToolStripMenuItem, Me.WeightToolStripMenuItem, Me.HeightToolStripMenuItem, Me.ExaminationToolStripMenuItem, Me.LabResultsToolStripMenuItem, Me.ImageResultsToolStripMenuItem, Me.DiagnosticsToolStripMenuItem, Me.TreatmentToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.ERTToolStripMenuItem, Me.EGCToolStripMenuItem, Me.USToolStripMenuItem, Me.PriceToolStripMenuItem, Me.TotalPriceToolStripMenuItem})
        Me.HideToolStripMenuItem.Image = CType(resources.GetObject("HideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'CodeToolStripMenuItem
        '
        Me.CodeToolStripMenuItem.Name = "CodeToolStripMenuItem"
        Me.CodeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.CodeToolStripMenuItem.Text = "Code"
        '
        'NameToolStripMenuItem
        '
        Me.NameToolStripMenuItem.Name = "NameToolStripMenuItem"
        Me.NameToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.NameToolStripMenuItem.Text = "Name"
        '
        'DateToolStripMenuItem
        '
        Me.DateToolStripMenuItem.Name = "DateToolStripMenuItem"
        Me.DateToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DateToolStripMenuItem.Text = "Date"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.TypeToolStripMenuItem.Text = "Type"
        '
        'JobToolStripMenuItem
        '
        Me.JobToolStripMenuItem.Name = "JobToolStripMenuItem"
        Me.JobToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.JobToolStripMenuItem.Text = "Job"
        '
        'MaritalToolStripMenuItem
        '
        Me.MaritalToolStripMenuItem.Name = "MaritalToolStripMenuItem"
        Me.MaritalToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MaritalToolStripMenuItem.Text = "Marital"
        '
        'AgeToolStripMenuItem
        '
        Me.AgeToolStripMenuItem.Name = "AgeToolStripMenuItem"
        Me.AgeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.AgeToolStripMenuItem.Text = "Age"
        '
        'ComplainToolStripMenuItem
        '
        Me.ComplainToolStripMenuItem.Name = "ComplainToolStripMenuItem"
        Me.ComplainToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ComplainToolStripMenuItem.Text = "Complain"
        '
        'UDHToolStripMenuItem
        '
        Me.UDHToolStripMenuItem.Name = "UDHToolStripMenuItem"
        Me.UDHToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.UDHToolStripMenuItem.Text = "U D H"
        '
        'WeightToolStripMenuItem
        '
        Me.WeightToolStripMenuItem.Name = "WeightToolStripMenuItem"
        Me.WeightToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.WeightToolStripMenuItem.Text = "Weight"
        '
        'HeightToolStripMenuItem
        '
        Me.HeightToolStripMenuItem.Name = "HeightToolStripMenuItem"
        Me.HeightToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.HeightToolStripMenuItem.Text = "Height"
        '
        'ExaminationToolStripMenuItem
        '
        Me.ExaminationToolStripMenuItem.Name = "ExaminationToolStripMenuItem"
        Me.ExaminationToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExaminationToolStripMenuItem.Text = "Examination"
        '
        'LabResultsToolStripMenuItem
        '
        Me.LabResultsToolStripMenuItem.Name = "LabResultsToolStripMenuItem"
        Me.LabResultsToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.LabResultsToolStripMenuItem.Text = "Lab Results"
        '
        'ImageResultsToolStripMenuItem
        '
        Me.ImageResultsToolStripMenuItem.Name = "ImageResultsToolStripMenuItem"
        Me.ImageResultsToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ImageResultsToolStripMenuItem.Text = "Image Results"
        '
        'DiagnosticsToolStripMenuItem
        '
        Me.DiagnosticsToolStripMenuItem.Name = "DiagnosticsToolStripMenuItem"
        Me.DiagnosticsToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DiagnosticsToolStripMenuItem.Text = "Diagnosis"
        '
        'TreatmentToolStripMenuItem
        '
        Me.TreatmentToolStripMenuItem.Name = "TreatmentToolStripMenuItem"
        Me.TreatmentToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.TreatmentToolStripMenuItem.Text = "Treatment"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.HistoryToolStripMenuItem.Text = "History"
        '
        'ERTToolStripMenuItem
        '
        Me.ERTToolStripMenuItem.Name = "ERTToolStripMenuItem"
        Me.ERTToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ERTToolStripMenuItem.Text = "E R T"
        '
        'EGCToolStripMenuItem
        '
        Me.EGCToolStripMenuItem.Name = "EGCToolStripMenuItem"
        Me.EGCToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.EGCToolStripMenuItem.Text = "EGC"
        '
        'USToolStripMenuItem
        '
        Me.USToolStripMenuItem.Name = "USToolStripMenuItem"
        Me.USToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.USToolStripMenuItem.Text = "U S"
        '
        'PriceToolStripMenuItem
        '
        Me.PriceToolStripMenuItem.Name = "PriceToolStripMenuItem"
        Me.PriceToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PriceToolStripMenuItem.Text = "Price"
        '
        'TotalPriceToolStripMenuItem
        '
        Me.TotalPriceToolStripMenuItem.Name = "TotalPriceToolStripMenuItem"
        Me.TotalPriceToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.TotalPriceToolStripMenuItem.Text = "Total Price"
        '
        'RemoveFilterToolStripMenuItem
        '
        Me.RemoveFilterToolStripMenuItem.Image = CType(resources.GetObject("RemoveFilterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveFilterToolStripMenuItem.Name = "RemoveFilterToolStripMenuItem"
        Me.RemoveFilterToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RemoveFilterToolStripMenuItem.Text = "Remove Filter"
        '
        'ShowTimeInBillDateToolStripMenuItem
        '
        Me.ShowTimeInBillDateToolStripMenuItem.Image = CType(resources.GetObject("ShowTimeInBillDateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShowTimeInBillDateToolStripMenuItem.Name = "ShowTimeInBillDateToolStripMenuItem"
        Me.ShowTimeInBillDateToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ShowTimeInBillDateToolStripMenuItem.Text = "Show Time In Examine Date"
        '
        'SellContextTypeThisButton
        '
        Me.SellContextTypeThisButton.Image = CType(resources.GetObject("SellContextTypeThisButton.Image"), System.Drawing.Image)
        Me.SellContextTypeThisButton.Name = "SellContextTypeThisButton"
        Me.SellContextTypeThisButton.Size = New System.Drawing.Size(220, 22)
        Me.SellContextTypeThisButton.Text = "Type this in text search"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalPriceLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 392)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(850, 25)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TotalPriceLabel
        '
        Me.TotalPriceLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalPriceLabel.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPriceLabel.ForeColor = System.Drawing.Color.Green
        Me.TotalPriceLabel.Name = "TotalPriceLabel"
        Me.TotalPriceLabel.Size = New System.Drawing.Size(94, 20)
        Me.TotalPriceLabel.Text = "Total Price:"
        '
        'DetailsTableAdapter1
        '
        Me.DetailsTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.DetailsTableAdapter = Me.DetailsTableAdapter1
        Me.TableAdapterManager1.MedicinesTableAdapter = Nothing
        Me.TableAdapterManager1.PatientsTableAdapter = Nothing
        Me.TableAdapterManager1.SelectDetailsTableAdapter = Me.SelectDetailsTableAdapter1
        Me.TableAdapterManager1.UpdateOrder = RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelectDetailsTableAdapter1
        '
        Me.SelectDetailsTableAdapter1.ClearBeforeFill = True
        '
        'DetailsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(850, 417)
        Me.Controls.Add(Me.SelectDetailsDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.SelectDetailsBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "DetailsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DetailsForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SelectDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectDetailsBindingNavigator.ResumeLayout(False)
        Me.SelectDetailsBindingNavigator.PerformLayout()
        CType(Me.SelectDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaldeTraDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectDetailsContextMenu.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectDetailsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectDetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DetailsTableAdapter1 As RaldeTra.RaldeTraDataDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManager1 As RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PatientsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SelectDetailsTableAdapter1 As RaldeTra.RaldeTraDataDataSetTableAdapters.SelectDetailsTableAdapter
    Friend WithEvents RaldeTraDataDataSet As RaldeTra.RaldeTraDataDataSet
    Friend WithEvents SelectDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TotalPriceLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SelectDetailsToolStripSearchWith As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SelectDetailsToolStripSearchBy As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SelectDetailsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowTimeInBillDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveFilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SellContextTypeThisButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreatmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PriceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EGCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ERTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalPriceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PersonDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsEditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JobToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaritalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExaminationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrescriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UDHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsJobColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsMaritalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsAgeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsComplainColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsUDHColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsWeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsHeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsExaminationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsLabResultsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsImageResultsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsDiagnosisColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsTreatmentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsHistoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsERTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsEGCColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsUSColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsERTPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsTotalPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
