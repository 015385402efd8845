<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailsSearch))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AName = New System.Windows.Forms.TextBox()
        Me.AType = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.AComplain = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AWeightT = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AWeightF = New System.Windows.Forms.TextBox()
        Me.AHeightT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AHeightF = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ADiagnostics = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ALabResults = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AImageResults = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ATreatment = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.APriceT = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.APriceF = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AAdditionalT = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AAdditionalF = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ASupplies = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ADiscountT = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ADiscountF = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ATPT = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ATPF = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ADateT = New System.Windows.Forms.DateTimePicker()
        Me.DateNowContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CurrentDateAndTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastWeekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADateF = New System.Windows.Forms.DateTimePicker()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ADateCheck = New System.Windows.Forms.CheckBox()
        Me.ABillClearButton = New System.Windows.Forms.Button()
        Me.ABillSearchButton = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.AExam = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AAgeT = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.AAgeF = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DateNowContext.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name:"
        '
        'AName
        '
        Me.AName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AName.Location = New System.Drawing.Point(111, 8)
        Me.AName.Name = "AName"
        Me.AName.Size = New System.Drawing.Size(134, 22)
        Me.AName.TabIndex = 5
        '
        'AType
        '
        Me.AType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.AType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AType.FormattingEnabled = True
        Me.AType.Items.AddRange(New Object() {"زيارة", "مراجعة"})
        Me.AType.Location = New System.Drawing.Point(111, 36)
        Me.AType.Name = "AType"
        Me.AType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AType.Size = New System.Drawing.Size(134, 22)
        Me.AType.TabIndex = 66
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(14, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 14)
        Me.Label44.TabIndex = 67
        Me.Label44.Text = "Type: "
        '
        'AComplain
        '
        Me.AComplain.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AComplain.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AComplain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AComplain.Location = New System.Drawing.Point(111, 67)
        Me.AComplain.Name = "AComplain"
        Me.AComplain.Size = New System.Drawing.Size(134, 22)
        Me.AComplain.TabIndex = 69
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 14)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Complain:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 14)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Weight From :"
        '
        'AWeightT
        '
        Me.AWeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AWeightT.Location = New System.Drawing.Point(197, 97)
        Me.AWeightT.Name = "AWeightT"
        Me.AWeightT.Size = New System.Drawing.Size(48, 22)
        Me.AWeightT.TabIndex = 107
        Me.AWeightT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(165, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 14)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "To:"
        '
        'AWeightF
        '
        Me.AWeightF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AWeightF.Location = New System.Drawing.Point(111, 97)
        Me.AWeightF.Name = "AWeightF"
        Me.AWeightF.Size = New System.Drawing.Size(48, 22)
        Me.AWeightF.TabIndex = 106
        Me.AWeightF.Tag = "0"
        Me.AWeightF.Text = "0"
        Me.AWeightF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AHeightT
        '
        Me.AHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AHeightT.Location = New System.Drawing.Point(197, 128)
        Me.AHeightT.Name = "AHeightT"
        Me.AHeightT.Size = New System.Drawing.Size(48, 22)
        Me.AHeightT.TabIndex = 111
        Me.AHeightT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(165, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 14)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "To:"
        '
        'AHeightF
        '
        Me.AHeightF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AHeightF.Location = New System.Drawing.Point(111, 128)
        Me.AHeightF.Name = "AHeightF"
        Me.AHeightF.Size = New System.Drawing.Size(48, 22)
        Me.AHeightF.TabIndex = 110
        Me.AHeightF.Tag = "0"
        Me.AHeightF.Text = "0"
        Me.AHeightF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 14)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "Height From :"
        '
        'ADiagnostics
        '
        Me.ADiagnostics.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ADiagnostics.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ADiagnostics.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADiagnostics.Location = New System.Drawing.Point(111, 161)
        Me.ADiagnostics.Name = "ADiagnostics"
        Me.ADiagnostics.Size = New System.Drawing.Size(134, 22)
        Me.ADiagnostics.TabIndex = 114
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 14)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "Diagnostics:"
        '
        'ALabResults
        '
        Me.ALabResults.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ALabResults.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ALabResults.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALabResults.Location = New System.Drawing.Point(111, 193)
        Me.ALabResults.Name = "ALabResults"
        Me.ALabResults.Size = New System.Drawing.Size(134, 22)
        Me.ALabResults.TabIndex = 116
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 14)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "Lab Results:"
        '
        'AImageResults
        '
        Me.AImageResults.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AImageResults.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AImageResults.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AImageResults.Location = New System.Drawing.Point(111, 223)
        Me.AImageResults.Name = "AImageResults"
        Me.AImageResults.Size = New System.Drawing.Size(134, 22)
        Me.AImageResults.TabIndex = 118
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 14)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "Image Results:"
        '
        'ATreatment
        '
        Me.ATreatment.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ATreatment.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ATreatment.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATreatment.Location = New System.Drawing.Point(111, 255)
        Me.ATreatment.Name = "ATreatment"
        Me.ATreatment.Size = New System.Drawing.Size(134, 22)
        Me.ATreatment.TabIndex = 120
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 14)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "Treatment:"
        '
        'APriceT
        '
        Me.APriceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APriceT.Location = New System.Drawing.Point(474, 6)
        Me.APriceT.Name = "APriceT"
        Me.APriceT.Size = New System.Drawing.Size(48, 22)
        Me.APriceT.TabIndex = 123
        Me.APriceT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(442, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 14)
        Me.Label11.TabIndex = 124
        Me.Label11.Text = "To:"
        '
        'APriceF
        '
        Me.APriceF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APriceF.Location = New System.Drawing.Point(388, 6)
        Me.APriceF.Name = "APriceF"
        Me.APriceF.Size = New System.Drawing.Size(48, 22)
        Me.APriceF.TabIndex = 122
        Me.APriceF.Tag = "0"
        Me.APriceF.Text = "0"
        Me.APriceF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(270, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 14)
        Me.Label12.TabIndex = 121
        Me.Label12.Text = "Price From :"
        '
        'AAdditionalT
        '
        Me.AAdditionalT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AAdditionalT.Location = New System.Drawing.Point(474, 34)
        Me.AAdditionalT.Name = "AAdditionalT"
        Me.AAdditionalT.Size = New System.Drawing.Size(48, 22)
        Me.AAdditionalT.TabIndex = 127
        Me.AAdditionalT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(442, 37)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 14)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "To:"
        '
        'AAdditionalF
        '
        Me.AAdditionalF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AAdditionalF.Location = New System.Drawing.Point(388, 34)
        Me.AAdditionalF.Name = "AAdditionalF"
        Me.AAdditionalF.Size = New System.Drawing.Size(48, 22)
        Me.AAdditionalF.TabIndex = 126
        Me.AAdditionalF.Tag = "0"
        Me.AAdditionalF.Text = "0"
        Me.AAdditionalF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(270, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 14)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "Additional From :"
        '
        'ASupplies
        '
        Me.ASupplies.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ASupplies.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ASupplies.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASupplies.Location = New System.Drawing.Point(388, 64)
        Me.ASupplies.Name = "ASupplies"
        Me.ASupplies.Size = New System.Drawing.Size(134, 22)
        Me.ASupplies.TabIndex = 130
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(270, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 14)
        Me.Label15.TabIndex = 129
        Me.Label15.Text = "Supplies:"
        '
        'ADiscountT
        '
        Me.ADiscountT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADiscountT.Location = New System.Drawing.Point(474, 92)
        Me.ADiscountT.Name = "ADiscountT"
        Me.ADiscountT.Size = New System.Drawing.Size(48, 22)
        Me.ADiscountT.TabIndex = 133
        Me.ADiscountT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(442, 95)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 14)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "To:"
        '
        'ADiscountF
        '
        Me.ADiscountF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADiscountF.Location = New System.Drawing.Point(388, 92)
        Me.ADiscountF.Name = "ADiscountF"
        Me.ADiscountF.Size = New System.Drawing.Size(48, 22)
        Me.ADiscountF.TabIndex = 132
        Me.ADiscountF.Tag = "0"
        Me.ADiscountF.Text = "0"
        Me.ADiscountF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(270, 95)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 14)
        Me.Label17.TabIndex = 131
        Me.Label17.Text = "Discount From :"
        '
        'ATPT
        '
        Me.ATPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATPT.Location = New System.Drawing.Point(474, 123)
        Me.ATPT.Name = "ATPT"
        Me.ATPT.Size = New System.Drawing.Size(48, 22)
        Me.ATPT.TabIndex = 137
        Me.ATPT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(442, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 14)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "To:"
        '
        'ATPF
        '
        Me.ATPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATPF.Location = New System.Drawing.Point(388, 123)
        Me.ATPF.Name = "ATPF"
        Me.ATPF.Size = New System.Drawing.Size(48, 22)
        Me.ATPF.TabIndex = 136
        Me.ATPF.Tag = "0"
        Me.ATPF.Text = "0"
        Me.ATPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(270, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 14)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Total Price From :"
        '
        'ADateT
        '
        Me.ADateT.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADateT.ContextMenuStrip = Me.DateNowContext
        Me.ADateT.CustomFormat = "dd'-'MM'-'yyyy HH':'mm':'ss'"
        Me.ADateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADateT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ADateT.Location = New System.Drawing.Point(356, 270)
        Me.ADateT.Name = "ADateT"
        Me.ADateT.Size = New System.Drawing.Size(175, 22)
        Me.ADateT.TabIndex = 141
        '
        'DateNowContext
        '
        Me.DateNowContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentDateAndTimeToolStripMenuItem, Me.LastWeekToolStripMenuItem, Me.LastMonthToolStripMenuItem})
        Me.DateNowContext.Name = "ContextMenuStrip1"
        Me.DateNowContext.Size = New System.Drawing.Size(138, 70)
        '
        'CurrentDateAndTimeToolStripMenuItem
        '
        Me.CurrentDateAndTimeToolStripMenuItem.Image = CType(resources.GetObject("CurrentDateAndTimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CurrentDateAndTimeToolStripMenuItem.Name = "CurrentDateAndTimeToolStripMenuItem"
        Me.CurrentDateAndTimeToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.CurrentDateAndTimeToolStripMenuItem.Text = "Current Day"
        '
        'LastWeekToolStripMenuItem
        '
        Me.LastWeekToolStripMenuItem.Image = CType(resources.GetObject("LastWeekToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LastWeekToolStripMenuItem.Name = "LastWeekToolStripMenuItem"
        Me.LastWeekToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.LastWeekToolStripMenuItem.Text = "Last Week"
        '
        'LastMonthToolStripMenuItem
        '
        Me.LastMonthToolStripMenuItem.Image = CType(resources.GetObject("LastMonthToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LastMonthToolStripMenuItem.Name = "LastMonthToolStripMenuItem"
        Me.LastMonthToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.LastMonthToolStripMenuItem.Text = "Last Month"
        '
        'ADateF
        '
        Me.ADateF.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADateF.ContextMenuStrip = Me.DateNowContext
        Me.ADateF.CustomFormat = "dd'-'MM'-'yyyy HH':'mm':'ss'"
        Me.ADateF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADateF.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ADateF.Location = New System.Drawing.Point(356, 242)
        Me.ADateF.Name = "ADateF"
        Me.ADateF.Size = New System.Drawing.Size(175, 22)
        Me.ADateF.TabIndex = 140
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(309, 245)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 14)
        Me.Label35.TabIndex = 143
        Me.Label35.Text = "From:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(309, 276)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 14)
        Me.Label36.TabIndex = 142
        Me.Label36.Text = "To:"
        '
        'ADateCheck
        '
        Me.ADateCheck.AutoSize = True
        Me.ADateCheck.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADateCheck.Location = New System.Drawing.Point(273, 218)
        Me.ADateCheck.Name = "ADateCheck"
        Me.ADateCheck.Size = New System.Drawing.Size(132, 18)
        Me.ADateCheck.TabIndex = 139
        Me.ADateCheck.Text = "Search with Date"
        Me.ADateCheck.UseVisualStyleBackColor = True
        '
        'ABillClearButton
        '
        Me.ABillClearButton.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABillClearButton.ForeColor = System.Drawing.Color.Red
        Me.ABillClearButton.Location = New System.Drawing.Point(273, 298)
        Me.ABillClearButton.Name = "ABillClearButton"
        Me.ABillClearButton.Size = New System.Drawing.Size(249, 35)
        Me.ABillClearButton.TabIndex = 145
        Me.ABillClearButton.Text = "Clear"
        Me.ABillClearButton.UseVisualStyleBackColor = True
        '
        'ABillSearchButton
        '
        Me.ABillSearchButton.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABillSearchButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ABillSearchButton.Location = New System.Drawing.Point(18, 298)
        Me.ABillSearchButton.Name = "ABillSearchButton"
        Me.ABillSearchButton.Size = New System.Drawing.Size(237, 35)
        Me.ABillSearchButton.TabIndex = 144
        Me.ABillSearchButton.Text = "Search"
        Me.ABillSearchButton.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(7, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(255, 2)
        Me.Label20.TabIndex = 146
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(7, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(255, 2)
        Me.Label21.TabIndex = 147
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(7, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(255, 2)
        Me.Label22.TabIndex = 148
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(7, 123)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(255, 2)
        Me.Label23.TabIndex = 149
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(7, 153)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(255, 2)
        Me.Label24.TabIndex = 150
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(7, 188)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(255, 2)
        Me.Label25.TabIndex = 151
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Location = New System.Drawing.Point(7, 218)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(255, 2)
        Me.Label26.TabIndex = 152
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(7, 248)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(255, 2)
        Me.Label27.TabIndex = 153
        '
        'AExam
        '
        Me.AExam.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AExam.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AExam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AExam.Location = New System.Drawing.Point(388, 153)
        Me.AExam.Name = "AExam"
        Me.AExam.Size = New System.Drawing.Size(134, 22)
        Me.AExam.TabIndex = 155
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(270, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 14)
        Me.Label28.TabIndex = 154
        Me.Label28.Text = "Examination:"
        '
        'AAgeT
        '
        Me.AAgeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AAgeT.Location = New System.Drawing.Point(474, 181)
        Me.AAgeT.Name = "AAgeT"
        Me.AAgeT.Size = New System.Drawing.Size(48, 22)
        Me.AAgeT.TabIndex = 158
        Me.AAgeT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(442, 184)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(26, 14)
        Me.Label29.TabIndex = 159
        Me.Label29.Text = "To:"
        '
        'AAgeF
        '
        Me.AAgeF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AAgeF.Location = New System.Drawing.Point(388, 181)
        Me.AAgeF.Name = "AAgeF"
        Me.AAgeF.Size = New System.Drawing.Size(48, 22)
        Me.AAgeF.TabIndex = 157
        Me.AAgeF.Tag = "0"
        Me.AAgeF.Text = "0"
        Me.AAgeF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(270, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(73, 14)
        Me.Label30.TabIndex = 156
        Me.Label30.Text = "Age From :"
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Location = New System.Drawing.Point(261, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(270, 2)
        Me.Label31.TabIndex = 160
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Location = New System.Drawing.Point(261, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(270, 2)
        Me.Label32.TabIndex = 161
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Location = New System.Drawing.Point(262, 89)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(270, 2)
        Me.Label33.TabIndex = 162
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Location = New System.Drawing.Point(262, 118)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(270, 2)
        Me.Label34.TabIndex = 163
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Location = New System.Drawing.Point(261, 148)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(270, 2)
        Me.Label37.TabIndex = 164
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Location = New System.Drawing.Point(261, 178)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(270, 2)
        Me.Label38.TabIndex = 165
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Location = New System.Drawing.Point(263, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(270, 2)
        Me.Label39.TabIndex = 166
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Location = New System.Drawing.Point(261, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(2, 280)
        Me.Label40.TabIndex = 167
        '
        'DetailsSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(544, 342)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.AAgeT)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.AAgeF)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.AExam)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ABillClearButton)
        Me.Controls.Add(Me.ABillSearchButton)
        Me.Controls.Add(Me.ADateT)
        Me.Controls.Add(Me.ADateF)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ADateCheck)
        Me.Controls.Add(Me.ATPT)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ATPF)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ADiscountT)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ADiscountF)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ASupplies)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.AAdditionalT)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.AAdditionalF)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.APriceT)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.APriceF)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ATreatment)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AImageResults)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ALabResults)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ADiagnostics)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AHeightT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AHeightF)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AWeightT)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AWeightF)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AComplain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AType)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.AName)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DetailsSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DetailsSearch"
        Me.DateNowContext.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AName As System.Windows.Forms.TextBox
    Friend WithEvents AType As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents AComplain As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AWeightT As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AWeightF As System.Windows.Forms.TextBox
    Friend WithEvents AHeightT As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AHeightF As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ADiagnostics As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ALabResults As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AImageResults As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ATreatment As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents APriceT As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents APriceF As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AAdditionalT As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AAdditionalF As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ASupplies As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ADiscountT As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ADiscountF As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ATPT As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ATPF As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ADateT As System.Windows.Forms.DateTimePicker
    Friend WithEvents ADateF As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ADateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ABillClearButton As System.Windows.Forms.Button
    Friend WithEvents ABillSearchButton As System.Windows.Forms.Button
    Friend WithEvents DateNowContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CurrentDateAndTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastWeekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastMonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents AExam As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents AAgeT As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents AAgeF As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
End Class
