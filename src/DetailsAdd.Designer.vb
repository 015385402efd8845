<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailsAdd))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AddDate = New System.Windows.Forms.DateTimePicker()
        Me.DateNowContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CurrentDateAndTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.WeightText = New System.Windows.Forms.TextBox()
        Me.GetLastDataContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GetLastDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeightText = New System.Windows.Forms.TextBox()
        Me.PriceText = New System.Windows.Forms.TextBox()
        Me.EGCText = New System.Windows.Forms.TextBox()
        Me.TotalPriceText = New System.Windows.Forms.TextBox()
        Me.ComplainText = New System.Windows.Forms.RichTextBox()
        Me.DiagnosticsText = New System.Windows.Forms.RichTextBox()
        Me.LabText = New System.Windows.Forms.RichTextBox()
        Me.SuppliesText = New System.Windows.Forms.RichTextBox()
        Me.TreatmentText = New System.Windows.Forms.RichTextBox()
        Me.ImageText = New System.Windows.Forms.RichTextBox()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.TypeText = New System.Windows.Forms.ComboBox()
        Me.HistoryText = New System.Windows.Forms.RichTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ExaminationText = New System.Windows.Forms.RichTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.MedButton = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.UDHText = New System.Windows.Forms.RichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.USText = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ERTPrice = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.DateNowContext.SuspendLayout()
        Me.GetLastDataContext.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date:"
        '
        'AddDate
        '
        Me.AddDate.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddDate.ContextMenuStrip = Me.DateNowContext
        Me.AddDate.CustomFormat = "dd'-'MM'-'yyyy HH':'mm':'ss'"
        Me.AddDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.AddDate.Location = New System.Drawing.Point(110, 3)
        Me.AddDate.Name = "AddDate"
        Me.AddDate.Size = New System.Drawing.Size(209, 22)
        Me.AddDate.TabIndex = 1
        '
        'DateNowContext
        '
        Me.DateNowContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentDateAndTimeToolStripMenuItem})
        Me.DateNowContext.Name = "ContextMenuStrip1"
        Me.DateNowContext.Size = New System.Drawing.Size(192, 26)
        '
        'CurrentDateAndTimeToolStripMenuItem
        '
        Me.CurrentDateAndTimeToolStripMenuItem.Image = CType(resources.GetObject("CurrentDateAndTimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CurrentDateAndTimeToolStripMenuItem.Name = "CurrentDateAndTimeToolStripMenuItem"
        Me.CurrentDateAndTimeToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CurrentDateAndTimeToolStripMenuItem.Text = "Current Date and time"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 14)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Type:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 14)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Complain:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 326)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 14)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Weight:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 359)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 14)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Height:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(370, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 14)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Diagnosis:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 491)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 14)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Lab Results:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 555)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 14)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Image Results:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(361, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 14)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Treatment:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(361, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 14)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Price of examination:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(361, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 14)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Price of EGC:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(385, 378)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 14)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "E.R.T:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(370, 493)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 14)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Total Price:"
        '
        'WeightText
        '
        Me.WeightText.ContextMenuStrip = Me.GetLastDataContext
        Me.WeightText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightText.Location = New System.Drawing.Point(170, 323)
        Me.WeightText.Name = "WeightText"
        Me.WeightText.Size = New System.Drawing.Size(65, 22)
        Me.WeightText.TabIndex = 6
        Me.WeightText.Text = "0"
        Me.WeightText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GetLastDataContext
        '
        Me.GetLastDataContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetLastDataToolStripMenuItem})
        Me.GetLastDataContext.Name = "GetLastDataContext"
        Me.GetLastDataContext.Size = New System.Drawing.Size(144, 26)
        '
        'GetLastDataToolStripMenuItem
        '
        Me.GetLastDataToolStripMenuItem.Image = CType(resources.GetObject("GetLastDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GetLastDataToolStripMenuItem.Name = "GetLastDataToolStripMenuItem"
        Me.GetLastDataToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GetLastDataToolStripMenuItem.Text = "Get Last Data"
        '
        'HeightText
        '
        Me.HeightText.ContextMenuStrip = Me.GetLastDataContext
        Me.HeightText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightText.Location = New System.Drawing.Point(170, 356)
        Me.HeightText.Name = "HeightText"
        Me.HeightText.Size = New System.Drawing.Size(65, 22)
        Me.HeightText.TabIndex = 7
        Me.HeightText.Text = "0"
        Me.HeightText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriceText
        '
        Me.PriceText.ContextMenuStrip = Me.GetLastDataContext
        Me.PriceText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceText.Location = New System.Drawing.Point(516, 275)
        Me.PriceText.Name = "PriceText"
        Me.PriceText.Size = New System.Drawing.Size(120, 22)
        Me.PriceText.TabIndex = 13
        Me.PriceText.Text = "0"
        Me.PriceText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EGCText
        '
        Me.EGCText.ContextMenuStrip = Me.GetLastDataContext
        Me.EGCText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EGCText.Location = New System.Drawing.Point(516, 307)
        Me.EGCText.Name = "EGCText"
        Me.EGCText.Size = New System.Drawing.Size(120, 22)
        Me.EGCText.TabIndex = 14
        Me.EGCText.Text = "0"
        Me.EGCText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalPriceText
        '
        Me.TotalPriceText.ContextMenuStrip = Me.GetLastDataContext
        Me.TotalPriceText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPriceText.Location = New System.Drawing.Point(516, 490)
        Me.TotalPriceText.Name = "TotalPriceText"
        Me.TotalPriceText.ReadOnly = True
        Me.TotalPriceText.Size = New System.Drawing.Size(120, 22)
        Me.TotalPriceText.TabIndex = 17
        Me.TotalPriceText.Text = "0"
        Me.TotalPriceText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComplainText
        '
        Me.ComplainText.ContextMenuStrip = Me.GetLastDataContext
        Me.ComplainText.Location = New System.Drawing.Point(110, 72)
        Me.ComplainText.Name = "ComplainText"
        Me.ComplainText.Size = New System.Drawing.Size(209, 74)
        Me.ComplainText.TabIndex = 3
        Me.ComplainText.Text = ""
        '
        'DiagnosticsText
        '
        Me.DiagnosticsText.ContextMenuStrip = Me.GetLastDataContext
        Me.DiagnosticsText.Location = New System.Drawing.Point(445, 7)
        Me.DiagnosticsText.Name = "DiagnosticsText"
        Me.DiagnosticsText.Size = New System.Drawing.Size(263, 97)
        Me.DiagnosticsText.TabIndex = 11
        Me.DiagnosticsText.Text = ""
        '
        'LabText
        '
        Me.LabText.ContextMenuStrip = Me.GetLastDataContext
        Me.LabText.Location = New System.Drawing.Point(110, 489)
        Me.LabText.Name = "LabText"
        Me.LabText.Size = New System.Drawing.Size(210, 49)
        Me.LabText.TabIndex = 9
        Me.LabText.Text = ""
        '
        'SuppliesText
        '
        Me.SuppliesText.ContextMenuStrip = Me.GetLastDataContext
        Me.SuppliesText.Location = New System.Drawing.Point(473, 376)
        Me.SuppliesText.Name = "SuppliesText"
        Me.SuppliesText.Size = New System.Drawing.Size(235, 61)
        Me.SuppliesText.TabIndex = 16
        Me.SuppliesText.Text = ""
        '
        'TreatmentText
        '
        Me.TreatmentText.ContextMenuStrip = Me.GetLastDataContext
        Me.TreatmentText.Location = New System.Drawing.Point(445, 119)
        Me.TreatmentText.Name = "TreatmentText"
        Me.TreatmentText.Size = New System.Drawing.Size(263, 148)
        Me.TreatmentText.TabIndex = 12
        Me.TreatmentText.Text = ""
        '
        'ImageText
        '
        Me.ImageText.ContextMenuStrip = Me.GetLastDataContext
        Me.ImageText.Location = New System.Drawing.Point(110, 555)
        Me.ImageText.Name = "ImageText"
        Me.ImageText.Size = New System.Drawing.Size(209, 51)
        Me.ImageText.TabIndex = 10
        Me.ImageText.Text = ""
        '
        'AddButton
        '
        Me.AddButton.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AddButton.Location = New System.Drawing.Point(388, 528)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(311, 35)
        Me.AddButton.TabIndex = 18
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Firebrick
        Me.ClearButton.Location = New System.Drawing.Point(388, 569)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(311, 35)
        Me.ClearButton.TabIndex = 19
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'TypeText
        '
        Me.TypeText.ContextMenuStrip = Me.GetLastDataContext
        Me.TypeText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeText.FormattingEnabled = True
        Me.TypeText.Items.AddRange(New Object() {"زيارة", "مراجعة"})
        Me.TypeText.Location = New System.Drawing.Point(146, 37)
        Me.TypeText.Name = "TypeText"
        Me.TypeText.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TypeText.Size = New System.Drawing.Size(121, 24)
        Me.TypeText.TabIndex = 2
        '
        'HistoryText
        '
        Me.HistoryText.ContextMenuStrip = Me.GetLastDataContext
        Me.HistoryText.Location = New System.Drawing.Point(109, 159)
        Me.HistoryText.Name = "HistoryText"
        Me.HistoryText.Size = New System.Drawing.Size(210, 62)
        Me.HistoryText.TabIndex = 4
        Me.HistoryText.Text = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(12, 159)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 14)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "Past History:"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Location = New System.Drawing.Point(11, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(330, 2)
        Me.Label18.TabIndex = 50
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Location = New System.Drawing.Point(11, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(330, 2)
        Me.Label19.TabIndex = 51
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(11, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(330, 2)
        Me.Label20.TabIndex = 52
        '
        'ExaminationText
        '
        Me.ExaminationText.ContextMenuStrip = Me.GetLastDataContext
        Me.ExaminationText.Location = New System.Drawing.Point(110, 394)
        Me.ExaminationText.Name = "ExaminationText"
        Me.ExaminationText.Size = New System.Drawing.Size(211, 81)
        Me.ExaminationText.TabIndex = 8
        Me.ExaminationText.Text = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(12, 396)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 14)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Examination:"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(12, 226)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(330, 2)
        Me.Label23.TabIndex = 56
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(11, 351)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(330, 2)
        Me.Label24.TabIndex = 57
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(11, 381)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(330, 2)
        Me.Label25.TabIndex = 58
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Location = New System.Drawing.Point(12, 315)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(330, 2)
        Me.Label26.TabIndex = 59
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(11, 544)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(330, 2)
        Me.Label27.TabIndex = 60
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(346, 515)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(365, 2)
        Me.Label28.TabIndex = 61
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Location = New System.Drawing.Point(347, 482)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(365, 2)
        Me.Label30.TabIndex = 63
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Location = New System.Drawing.Point(346, 370)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(365, 2)
        Me.Label31.TabIndex = 64
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Location = New System.Drawing.Point(346, 331)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(365, 2)
        Me.Label32.TabIndex = 65
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Location = New System.Drawing.Point(346, 300)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(365, 2)
        Me.Label33.TabIndex = 66
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Location = New System.Drawing.Point(346, 270)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(365, 2)
        Me.Label34.TabIndex = 67
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Location = New System.Drawing.Point(346, 112)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(365, 2)
        Me.Label35.TabIndex = 68
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Location = New System.Drawing.Point(343, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(2, 608)
        Me.Label36.TabIndex = 69
        '
        'MedButton
        '
        Me.MedButton.BackColor = System.Drawing.Color.SlateBlue
        Me.MedButton.BackgroundImage = CType(resources.GetObject("MedButton.BackgroundImage"), System.Drawing.Image)
        Me.MedButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MedButton.FlatAppearance.BorderSize = 0
        Me.MedButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MedButton.Font = New System.Drawing.Font("Century Gothic", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedButton.Location = New System.Drawing.Point(364, 136)
        Me.MedButton.Name = "MedButton"
        Me.MedButton.Size = New System.Drawing.Size(75, 45)
        Me.MedButton.TabIndex = 70
        Me.MedButton.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(390, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 14)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "F1"
        '
        'UDHText
        '
        Me.UDHText.ContextMenuStrip = Me.GetLastDataContext
        Me.UDHText.Location = New System.Drawing.Point(110, 233)
        Me.UDHText.Name = "UDHText"
        Me.UDHText.Size = New System.Drawing.Size(210, 75)
        Me.UDHText.TabIndex = 5
        Me.UDHText.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(12, 235)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 14)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "U.D.H:"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(11, 481)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(330, 2)
        Me.Label22.TabIndex = 74
        '
        'USText
        '
        Me.USText.ContextMenuStrip = Me.GetLastDataContext
        Me.USText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USText.Location = New System.Drawing.Point(516, 340)
        Me.USText.Name = "USText"
        Me.USText.Size = New System.Drawing.Size(120, 22)
        Me.USText.TabIndex = 15
        Me.USText.Text = "0"
        Me.USText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(361, 343)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 14)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "Price of U/S:"
        '
        'ERTPrice
        '
        Me.ERTPrice.ContextMenuStrip = Me.GetLastDataContext
        Me.ERTPrice.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ERTPrice.Location = New System.Drawing.Point(516, 453)
        Me.ERTPrice.Name = "ERTPrice"
        Me.ERTPrice.Size = New System.Drawing.Size(120, 22)
        Me.ERTPrice.TabIndex = 17
        Me.ERTPrice.Text = "0"
        Me.ERTPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(361, 456)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 14)
        Me.Label29.TabIndex = 79
        Me.Label29.Text = "Price of E.R.T:"
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Location = New System.Drawing.Point(346, 444)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(365, 2)
        Me.Label37.TabIndex = 77
        '
        'DetailsAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.SlateBlue
        Me.ClientSize = New System.Drawing.Size(719, 618)
        Me.ContextMenuStrip = Me.GetLastDataContext
        Me.Controls.Add(Me.ERTPrice)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.USText)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.UDHText)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.MedButton)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ExaminationText)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.HistoryText)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TypeText)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.ImageText)
        Me.Controls.Add(Me.TreatmentText)
        Me.Controls.Add(Me.SuppliesText)
        Me.Controls.Add(Me.LabText)
        Me.Controls.Add(Me.DiagnosticsText)
        Me.Controls.Add(Me.ComplainText)
        Me.Controls.Add(Me.TotalPriceText)
        Me.Controls.Add(Me.EGCText)
        Me.Controls.Add(Me.PriceText)
        Me.Controls.Add(Me.HeightText)
        Me.Controls.Add(Me.WeightText)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AddDate)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "DetailsAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add"
        Me.DateNowContext.ResumeLayout(False)
        Me.GetLastDataContext.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateNowContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CurrentDateAndTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeightText As System.Windows.Forms.TextBox
    Friend WithEvents HeightText As System.Windows.Forms.TextBox
    Friend WithEvents PriceText As System.Windows.Forms.TextBox
    Friend WithEvents EGCText As System.Windows.Forms.TextBox
    Friend WithEvents TotalPriceText As System.Windows.Forms.TextBox
    Friend WithEvents ComplainText As System.Windows.Forms.RichTextBox
    Friend WithEvents DiagnosticsText As System.Windows.Forms.RichTextBox
    Friend WithEvents LabText As System.Windows.Forms.RichTextBox
    Friend WithEvents SuppliesText As System.Windows.Forms.RichTextBox
    Friend WithEvents TreatmentText As System.Windows.Forms.RichTextBox
    Friend WithEvents ImageText As System.Windows.Forms.RichTextBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents TypeText As System.Windows.Forms.ComboBox
    Friend WithEvents GetLastDataContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GetLastDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryText As System.Windows.Forms.RichTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ExaminationText As System.Windows.Forms.RichTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents MedButton As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents UDHText As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents USText As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ERTPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
End Class
