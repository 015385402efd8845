<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PatientsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.PatientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.PatientsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CurrentPatientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllPatientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentDayReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.PatientToolStripSearchWith = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.PatientToolStripSearchBy = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.PatientsDataGridView = New System.Windows.Forms.DataGridView()
        Me.PatientCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientGenderColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PatientMobileNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientJobColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientMaritalColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PatientAgeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientAddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SellContextTypeThisButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.PatientsTableAdapter = New RaldeTra.RaldeTraDataDataSetTableAdapters.PatientsTableAdapter()
        Me.TableAdapterManager = New RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager()
        CType(Me.PatientsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PatientsBindingNavigator.SuspendLayout()
        CType(Me.PatientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaldeTraDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PatientsBindingNavigator
        '
        Me.PatientsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PatientsBindingNavigator.BindingSource = Me.PatientsBindingSource
        Me.PatientsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PatientsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PatientsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PatientsBindingNavigatorSaveItem, Me.RefreshButton, Me.ToolStripDropDownButton1, Me.ToolStripSeparator5, Me.ToolStripLabel4, Me.PatientToolStripSearchWith, Me.ToolStripLabel5, Me.PatientToolStripSearchBy, Me.ToolStripSeparator1, Me.PrintButton})
        Me.PatientsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PatientsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PatientsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PatientsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PatientsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PatientsBindingNavigator.Name = "PatientsBindingNavigator"
        Me.PatientsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PatientsBindingNavigator.Size = New System.Drawing.Size(984, 25)
        Me.PatientsBindingNavigator.TabIndex = 0
        Me.PatientsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'PatientsBindingSource
        '
        Me.PatientsBindingSource.DataMember = "Patients"
        Me.PatientsBindingSource.DataSource = Me.RaldeTraDataDataSet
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
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentPatientToolStripMenuItem, Me.AllPatientToolStripMenuItem, Me.CurrentDayReportToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "Details"
        '
        'CurrentPatientToolStripMenuItem
        '
        Me.CurrentPatientToolStripMenuItem.Image = CType(resources.GetObject("CurrentPatientToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CurrentPatientToolStripMenuItem.Name = "CurrentPatientToolStripMenuItem"
        Me.CurrentPatientToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CurrentPatientToolStripMenuItem.Text = "Current Patient (F1)"
        '
        'AllPatientToolStripMenuItem
        '
        Me.AllPatientToolStripMenuItem.Image = CType(resources.GetObject("AllPatientToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AllPatientToolStripMenuItem.Name = "AllPatientToolStripMenuItem"
        Me.AllPatientToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AllPatientToolStripMenuItem.Text = "All Patient (F2)"
        '
        'CurrentDayReportToolStripMenuItem
        '
        Me.CurrentDayReportToolStripMenuItem.Image = CType(resources.GetObject("CurrentDayReportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CurrentDayReportToolStripMenuItem.Name = "CurrentDayReportToolStripMenuItem"
        Me.CurrentDayReportToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CurrentDayReportToolStripMenuItem.Text = "Current Day Report"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripLabel4.Text = "Search :"
        '
        'PatientToolStripSearchWith
        '
        Me.PatientToolStripSearchWith.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PatientToolStripSearchWith.Name = "PatientToolStripSearchWith"
        Me.PatientToolStripSearchWith.Size = New System.Drawing.Size(100, 25)
        Me.PatientToolStripSearchWith.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(26, 22)
        Me.ToolStripLabel5.Text = "By :"
        '
        'PatientToolStripSearchBy
        '
        Me.PatientToolStripSearchBy.Items.AddRange(New Object() {"Code", "Name", "Mobile Number"})
        Me.PatientToolStripSearchBy.Name = "PatientToolStripSearchBy"
        Me.PatientToolStripSearchBy.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'PrintButton
        '
        Me.PrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintButton.Image = CType(resources.GetObject("PrintButton.Image"), System.Drawing.Image)
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintButton.Text = "Print (Ctrl + P)"
        '
        'PatientsDataGridView
        '
        Me.PatientsDataGridView.AllowUserToAddRows = False
        Me.PatientsDataGridView.AutoGenerateColumns = False
        Me.PatientsDataGridView.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.PatientsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PatientsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PatientCodeColumn, Me.PatientNameColumn, Me.PatientGenderColumn, Me.PatientMobileNumColumn, Me.PatientJobColumn, Me.PatientMaritalColumn, Me.PatientAgeColumn, Me.PatientAddressColumn})
        Me.PatientsDataGridView.ContextMenuStrip = Me.MainContextMenu
        Me.PatientsDataGridView.DataSource = Me.PatientsBindingSource
        Me.PatientsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PatientsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.PatientsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.PatientsDataGridView.Name = "PatientsDataGridView"
        Me.PatientsDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PatientsDataGridView.Size = New System.Drawing.Size(984, 374)
        Me.PatientsDataGridView.TabIndex = 1
        '
        'PatientCodeColumn
        '
        Me.PatientCodeColumn.DataPropertyName = "Code"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientCodeColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PatientCodeColumn.HeaderText = "Code"
        Me.PatientCodeColumn.Name = "PatientCodeColumn"
        Me.PatientCodeColumn.Width = 80
        '
        'PatientNameColumn
        '
        Me.PatientNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PatientNameColumn.DataPropertyName = "Name"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientNameColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PatientNameColumn.HeaderText = "Name"
        Me.PatientNameColumn.Name = "PatientNameColumn"
        Me.PatientNameColumn.Width = 59
        '
        'PatientGenderColumn
        '
        Me.PatientGenderColumn.DataPropertyName = "Gender"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientGenderColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PatientGenderColumn.HeaderText = "Gender"
        Me.PatientGenderColumn.Items.AddRange(New Object() {"Male", "Female"})
        Me.PatientGenderColumn.Name = "PatientGenderColumn"
        Me.PatientGenderColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PatientGenderColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PatientGenderColumn.Width = 70
        '
        'PatientMobileNumColumn
        '
        Me.PatientMobileNumColumn.DataPropertyName = "MobileNum"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientMobileNumColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.PatientMobileNumColumn.HeaderText = "MobileNum"
        Me.PatientMobileNumColumn.Name = "PatientMobileNumColumn"
        Me.PatientMobileNumColumn.Width = 130
        '
        'PatientJobColumn
        '
        Me.PatientJobColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PatientJobColumn.DataPropertyName = "Job"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientJobColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PatientJobColumn.HeaderText = "Job"
        Me.PatientJobColumn.Name = "PatientJobColumn"
        Me.PatientJobColumn.Width = 49
        '
        'PatientMaritalColumn
        '
        Me.PatientMaritalColumn.DataPropertyName = "Marital"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientMaritalColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PatientMaritalColumn.HeaderText = "Marital"
        Me.PatientMaritalColumn.Items.AddRange(New Object() {"Single", "Married", "Divorced", "Widowed"})
        Me.PatientMaritalColumn.Name = "PatientMaritalColumn"
        Me.PatientMaritalColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PatientMaritalColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PatientMaritalColumn.ToolTipText = "الحالة الاجتماعية"
        '
        'PatientAgeColumn
        '
        Me.PatientAgeColumn.DataPropertyName = "Age"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientAgeColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.PatientAgeColumn.HeaderText = "Age"
        Me.PatientAgeColumn.Name = "PatientAgeColumn"
        Me.PatientAgeColumn.Width = 70
        '
        'PatientAddressColumn
        '
        Me.PatientAddressColumn.DataPropertyName = "Address"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PatientAddressColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.PatientAddressColumn.HeaderText = "Address"
        Me.PatientAddressColumn.Name = "PatientAddressColumn"
        Me.PatientAddressColumn.Width = 450
        '
        'MainContextMenu
        '
        Me.MainContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SellContextTypeThisButton, Me.RemoveFilterToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MainContextMenu.Name = "MainContextMenu"
        Me.MainContextMenu.Size = New System.Drawing.Size(194, 92)
        '
        'SellContextTypeThisButton
        '
        Me.SellContextTypeThisButton.Image = CType(resources.GetObject("SellContextTypeThisButton.Image"), System.Drawing.Image)
        Me.SellContextTypeThisButton.Name = "SellContextTypeThisButton"
        Me.SellContextTypeThisButton.Size = New System.Drawing.Size(193, 22)
        Me.SellContextTypeThisButton.Text = "Type this in text search"
        '
        'RemoveFilterToolStripMenuItem
        '
        Me.RemoveFilterToolStripMenuItem.Image = CType(resources.GetObject("RemoveFilterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveFilterToolStripMenuItem.Name = "RemoveFilterToolStripMenuItem"
        Me.RemoveFilterToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RemoveFilterToolStripMenuItem.Text = "Remove Filter"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'PatientsTableAdapter
        '
        Me.PatientsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MedicinesTableAdapter = Nothing
        Me.TableAdapterManager.PatientsTableAdapter = Me.PatientsTableAdapter
        Me.TableAdapterManager.SelectDetailsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(984, 399)
        Me.Controls.Add(Me.PatientsDataGridView)
        Me.Controls.Add(Me.PatientsBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patients"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PatientsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PatientsBindingNavigator.ResumeLayout(False)
        Me.PatientsBindingNavigator.PerformLayout()
        CType(Me.PatientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaldeTraDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RaldeTraDataDataSet As RaldeTraDataDataSet
    Friend WithEvents PatientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientsTableAdapter As RaldeTraDataDataSetTableAdapters.PatientsTableAdapter
    Friend WithEvents TableAdapterManager As RaldeTraDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PatientsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PatientsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PatientsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CurrentPatientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllPatientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PatientToolStripSearchWith As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PatientToolStripSearchBy As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents MainContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveFilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SellContextTypeThisButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PatientCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientGenderColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PatientMobileNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientJobColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientMaritalColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PatientAgeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientAddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentDayReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
