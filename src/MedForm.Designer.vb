<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MedForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MedForm))
        Me.MedicinesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.MedicinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.MedicinesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TypeItButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.SelectDetailsToolStripSearchWith = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.SelectDetailsToolStripSearchBy = New System.Windows.Forms.ToolStripComboBox()
        Me.MedicinesDataGridView = New System.Windows.Forms.DataGridView()
        Me.MedName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedIngredient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MedNameText = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CountText = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PillNameText = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RepeatText = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TimeText = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.InsertButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.TreatmentText = New System.Windows.Forms.RichTextBox()
        Me.RepeatCountText = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MedicinesTableAdapter = New RaldeTra.RaldeTraDataDataSetTableAdapters.MedicinesTableAdapter()
        Me.TableAdapterManager = New RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager()
        CType(Me.MedicinesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MedicinesBindingNavigator.SuspendLayout()
        CType(Me.MedicinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaldeTraDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedicinesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MedicinesBindingNavigator
        '
        Me.MedicinesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MedicinesBindingNavigator.BindingSource = Me.MedicinesBindingSource
        Me.MedicinesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MedicinesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MedicinesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MedicinesBindingNavigatorSaveItem, Me.TypeItButton, Me.ToolStripSeparator1, Me.ToolStripLabel4, Me.SelectDetailsToolStripSearchWith, Me.ToolStripLabel5, Me.SelectDetailsToolStripSearchBy})
        Me.MedicinesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MedicinesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MedicinesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MedicinesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MedicinesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MedicinesBindingNavigator.Name = "MedicinesBindingNavigator"
        Me.MedicinesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MedicinesBindingNavigator.Size = New System.Drawing.Size(732, 25)
        Me.MedicinesBindingNavigator.TabIndex = 0
        Me.MedicinesBindingNavigator.Text = "BindingNavigator1"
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
        'MedicinesBindingSource
        '
        Me.MedicinesBindingSource.DataMember = "Medicines"
        Me.MedicinesBindingSource.DataSource = Me.RaldeTraDataDataSet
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
        'MedicinesBindingNavigatorSaveItem
        '
        Me.MedicinesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MedicinesBindingNavigatorSaveItem.Image = CType(resources.GetObject("MedicinesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MedicinesBindingNavigatorSaveItem.Name = "MedicinesBindingNavigatorSaveItem"
        Me.MedicinesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MedicinesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TypeItButton
        '
        Me.TypeItButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TypeItButton.Image = CType(resources.GetObject("TypeItButton.Image"), System.Drawing.Image)
        Me.TypeItButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TypeItButton.Name = "TypeItButton"
        Me.TypeItButton.Size = New System.Drawing.Size(23, 22)
        Me.TypeItButton.Text = "Write it"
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
        Me.SelectDetailsToolStripSearchBy.Items.AddRange(New Object() {"Name", "Ingredients"})
        Me.SelectDetailsToolStripSearchBy.Name = "SelectDetailsToolStripSearchBy"
        Me.SelectDetailsToolStripSearchBy.Size = New System.Drawing.Size(121, 25)
        Me.SelectDetailsToolStripSearchBy.Text = "Name"
        '
        'MedicinesDataGridView
        '
        Me.MedicinesDataGridView.AllowUserToAddRows = False
        Me.MedicinesDataGridView.AutoGenerateColumns = False
        Me.MedicinesDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.MedicinesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MedicinesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedName, Me.MedIngredient, Me.DataGridViewTextBoxColumn1})
        Me.MedicinesDataGridView.DataSource = Me.MedicinesBindingSource
        Me.MedicinesDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.MedicinesDataGridView.Name = "MedicinesDataGridView"
        Me.MedicinesDataGridView.Size = New System.Drawing.Size(732, 267)
        Me.MedicinesDataGridView.TabIndex = 1
        '
        'MedName
        '
        Me.MedName.DataPropertyName = "Name"
        Me.MedName.HeaderText = "Name"
        Me.MedName.Name = "MedName"
        Me.MedName.Width = 300
        '
        'MedIngredient
        '
        Me.MedIngredient.DataPropertyName = "Ingredients"
        Me.MedIngredient.HeaderText = "Ingredients"
        Me.MedIngredient.Name = "MedIngredient"
        Me.MedIngredient.Width = 380
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Location = New System.Drawing.Point(8, 295)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 18)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Medicine Name:"
        '
        'MedNameText
        '
        Me.MedNameText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedNameText.Location = New System.Drawing.Point(11, 324)
        Me.MedNameText.Multiline = True
        Me.MedNameText.Name = "MedNameText"
        Me.MedNameText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MedNameText.Size = New System.Drawing.Size(357, 104)
        Me.MedNameText.TabIndex = 27
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Location = New System.Drawing.Point(11, 435)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(360, 2)
        Me.Label34.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.Location = New System.Drawing.Point(8, 452)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Count:"
        '
        'CountText
        '
        Me.CountText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountText.Location = New System.Drawing.Point(74, 448)
        Me.CountText.Name = "CountText"
        Me.CountText.Size = New System.Drawing.Size(53, 27)
        Me.CountText.TabIndex = 28
        Me.CountText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(133, 452)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 18)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "of:"
        '
        'PillNameText
        '
        Me.PillNameText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PillNameText.FormattingEnabled = True
        Me.PillNameText.Items.AddRange(New Object() {"قرص", "حقنة", "كبسولة", "ملعقة شراب"})
        Me.PillNameText.Location = New System.Drawing.Point(167, 448)
        Me.PillNameText.Name = "PillNameText"
        Me.PillNameText.Size = New System.Drawing.Size(201, 27)
        Me.PillNameText.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(11, 489)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 2)
        Me.Label4.TabIndex = 73
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label5.Location = New System.Drawing.Point(8, 502)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 18)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "Repeat each:"
        '
        'RepeatText
        '
        Me.RepeatText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatText.FormattingEnabled = True
        Me.RepeatText.Items.AddRange(New Object() {"يومياً", "كل تاني يوم", "اسبوعياً", "شهرياً", "كل 3 شهور", "كل 6 شهور"})
        Me.RepeatText.Location = New System.Drawing.Point(123, 498)
        Me.RepeatText.Name = "RepeatText"
        Me.RepeatText.Size = New System.Drawing.Size(113, 27)
        Me.RepeatText.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(11, 539)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 2)
        Me.Label6.TabIndex = 76
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label7.Location = New System.Drawing.Point(9, 554)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 18)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "Time in the day:"
        '
        'TimeText
        '
        Me.TimeText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeText.FormattingEnabled = True
        Me.TimeText.Items.AddRange(New Object() {"قبل الأكل", "بعد الأكل", "قبل وبعد الأكل", "وسط الطعام"})
        Me.TimeText.Location = New System.Drawing.Point(141, 550)
        Me.TimeText.Name = "TimeText"
        Me.TimeText.Size = New System.Drawing.Size(227, 27)
        Me.TimeText.TabIndex = 32
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Location = New System.Drawing.Point(374, 295)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(2, 330)
        Me.Label36.TabIndex = 79
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(388, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 18)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "Medicine Name:"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(11, 589)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 2)
        Me.Label9.TabIndex = 81
        '
        'InsertButton
        '
        Me.InsertButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertButton.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.InsertButton.Location = New System.Drawing.Point(218, 599)
        Me.InsertButton.Name = "InsertButton"
        Me.InsertButton.Size = New System.Drawing.Size(150, 30)
        Me.InsertButton.TabIndex = 33
        Me.InsertButton.Text = "Insert"
        Me.InsertButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Red
        Me.ClearButton.Location = New System.Drawing.Point(11, 599)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(143, 30)
        Me.ClearButton.TabIndex = 34
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'TreatmentText
        '
        Me.TreatmentText.Location = New System.Drawing.Point(391, 324)
        Me.TreatmentText.Name = "TreatmentText"
        Me.TreatmentText.Size = New System.Drawing.Size(329, 301)
        Me.TreatmentText.TabIndex = 35
        Me.TreatmentText.Text = ""
        '
        'RepeatCountText
        '
        Me.RepeatCountText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCountText.Location = New System.Drawing.Point(315, 498)
        Me.RepeatCountText.Name = "RepeatCountText"
        Me.RepeatCountText.Size = New System.Drawing.Size(53, 27)
        Me.RepeatCountText.TabIndex = 31
        Me.RepeatCountText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(249, 502)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 18)
        Me.Label10.TabIndex = 85
        Me.Label10.Text = "Count:"
        '
        'MedicinesTableAdapter
        '
        Me.MedicinesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MedicinesTableAdapter = Me.MedicinesTableAdapter
        Me.TableAdapterManager.PatientsTableAdapter = Nothing
        Me.TableAdapterManager.SelectDetailsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MedForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(732, 634)
        Me.Controls.Add(Me.RepeatCountText)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TreatmentText)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.InsertButton)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TimeText)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.RepeatText)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PillNameText)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CountText)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.MedNameText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MedicinesDataGridView)
        Me.Controls.Add(Me.MedicinesBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MedForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MedForm"
        CType(Me.MedicinesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MedicinesBindingNavigator.ResumeLayout(False)
        Me.MedicinesBindingNavigator.PerformLayout()
        CType(Me.MedicinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaldeTraDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedicinesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RaldeTraDataDataSet As RaldeTra.RaldeTraDataDataSet
    Friend WithEvents MedicinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedicinesTableAdapter As RaldeTra.RaldeTraDataDataSetTableAdapters.MedicinesTableAdapter
    Friend WithEvents TableAdapterManager As RaldeTra.RaldeTraDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MedicinesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MedicinesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MedicinesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TypeItButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SelectDetailsToolStripSearchWith As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SelectDetailsToolStripSearchBy As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents MedName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedIngredient As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MedNameText As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CountText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PillNameText As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RepeatText As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TimeText As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents InsertButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents TreatmentText As System.Windows.Forms.RichTextBox
    Friend WithEvents RepeatCountText As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
