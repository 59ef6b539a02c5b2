Imports C1.C1Excel
Imports C1.C1Pdf
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPrivat()
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 73)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 13)
        Me.Label79.TabIndex = 46
        Me.Label79.Text = "Gemeinde 2"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 46)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 13)
        Me.Label80.TabIndex = 45
        Me.Label80.Text = "Gemeinde 1"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox9)
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(466, 594)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "Privat I"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.WKDivKap)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.WKübrigeZinsen)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Zinsenübrige)
        Me.GroupBox9.Controls.Add(Me.Label88)
        Me.GroupBox9.Controls.Add(Me.ZinsKap)
        Me.GroupBox9.Controls.Add(Me.WKübrigeKSO)
        Me.GroupBox9.Controls.Add(Me.übrigeKSO)
        Me.GroupBox9.Controls.Add(Me.WKDiv)
        Me.GroupBox9.Controls.Add(Me.DivÜbrige)
        Me.GroupBox9.Controls.Add(Me.DivKap)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(418, 298)
        Me.GroupBox9.TabIndex = 74
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Einkünfte aus Kapitalvermögen"
        '
        'WKDivKap
        '
        Me.WKDivKap.DataType = GetType(Double)
        Me.WKDivKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKDivKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDivKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKDivKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDivKap.EmptyAsNull = True
        Me.WKDivKap.ErrorInfo.ShowErrorMessage = False
        Me.WKDivKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKDivKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKDivKap.Location = New System.Drawing.Point(317, 44)
        Me.WKDivKap.MaxLength = 3
        Me.WKDivKap.Name = "WKDivKap"
        Me.WKDivKap.Size = New System.Drawing.Size(85, 21)
        Me.WKDivKap.TabIndex = 73
        Me.WKDivKap.Tag = Nothing
        Me.WKDivKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 47)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(239, 13)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Werbungskosten zu  Dividenden aus der KapGes"
        '
        'WKübrigeZinsen
        '
        Me.WKübrigeZinsen.DataType = GetType(Double)
        Me.WKübrigeZinsen.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKübrigeZinsen.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeZinsen.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKübrigeZinsen.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeZinsen.EmptyAsNull = True
        Me.WKübrigeZinsen.ErrorInfo.ShowErrorMessage = False
        Me.WKübrigeZinsen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKübrigeZinsen.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKübrigeZinsen.Location = New System.Drawing.Point(317, 179)
        Me.WKübrigeZinsen.MaxLength = 3
        Me.WKübrigeZinsen.Name = "WKübrigeZinsen"
        Me.WKübrigeZinsen.Size = New System.Drawing.Size(85, 21)
        Me.WKübrigeZinsen.TabIndex = 78
        Me.WKübrigeZinsen.Tag = Nothing
        Me.WKübrigeZinsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(7, 182)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(195, 13)
        Me.Label89.TabIndex = 81
        Me.Label89.Text = "Werbungskosten übrige Zinseinnahmen"
        '
        'Zinsenübrige
        '
        Me.Zinsenübrige.DataType = GetType(Double)
        Me.Zinsenübrige.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsenübrige.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsenübrige.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsenübrige.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsenübrige.EmptyAsNull = True
        Me.Zinsenübrige.ErrorInfo.ShowErrorMessage = False
        Me.Zinsenübrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsenübrige.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsenübrige.Location = New System.Drawing.Point(317, 152)
        Me.Zinsenübrige.MaxLength = 3
        Me.Zinsenübrige.Name = "Zinsenübrige"
        Me.Zinsenübrige.Size = New System.Drawing.Size(85, 21)
        Me.Zinsenübrige.TabIndex = 77
        Me.Zinsenübrige.Tag = Nothing
        Me.Zinsenübrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(7, 155)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(111, 13)
        Me.Label88.TabIndex = 79
        Me.Label88.Text = "übrige Zinseinnahmen"
        '
        'ZinsKap
        '
        Me.ZinsKap.DataType = GetType(Double)
        Me.ZinsKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ZinsKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ZinsKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ZinsKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ZinsKap.EmptyAsNull = True
        Me.ZinsKap.Enabled = False
        Me.ZinsKap.ErrorInfo.ShowErrorMessage = False
        Me.ZinsKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZinsKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ZinsKap.Location = New System.Drawing.Point(317, 125)
        Me.ZinsKap.MaxLength = 3
        Me.ZinsKap.Name = "ZinsKap"
        Me.ZinsKap.ReadOnly = True
        Me.ZinsKap.Size = New System.Drawing.Size(85, 21)
        Me.ZinsKap.TabIndex = 76
        Me.ZinsKap.Tag = Nothing
        Me.ZinsKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WKübrigeKSO
        '
        Me.WKübrigeKSO.DataType = GetType(Double)
        Me.WKübrigeKSO.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKübrigeKSO.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeKSO.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKübrigeKSO.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeKSO.EmptyAsNull = True
        Me.WKübrigeKSO.ErrorInfo.ShowErrorMessage = False
        Me.WKübrigeKSO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKübrigeKSO.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKübrigeKSO.Location = New System.Drawing.Point(317, 232)
        Me.WKübrigeKSO.MaxLength = 3
        Me.WKübrigeKSO.Name = "WKübrigeKSO"
        Me.WKübrigeKSO.Size = New System.Drawing.Size(85, 21)
        Me.WKübrigeKSO.TabIndex = 80
        Me.WKübrigeKSO.Tag = Nothing
        Me.WKübrigeKSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'übrigeKSO
        '
        Me.übrigeKSO.DataType = GetType(Double)
        Me.übrigeKSO.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.übrigeKSO.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.übrigeKSO.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.übrigeKSO.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.übrigeKSO.EmptyAsNull = True
        Me.übrigeKSO.ErrorInfo.ShowErrorMessage = False
        Me.übrigeKSO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.übrigeKSO.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.übrigeKSO.Location = New System.Drawing.Point(317, 205)
        Me.übrigeKSO.MaxLength = 3
        Me.übrigeKSO.Name = "übrigeKSO"
        Me.übrigeKSO.Size = New System.Drawing.Size(85, 21)
        Me.übrigeKSO.TabIndex = 79
        Me.übrigeKSO.Tag = Nothing
        Me.übrigeKSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WKDiv
        '
        Me.WKDiv.DataType = GetType(Double)
        Me.WKDiv.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKDiv.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDiv.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKDiv.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDiv.EmptyAsNull = True
        Me.WKDiv.ErrorInfo.ShowErrorMessage = False
        Me.WKDiv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKDiv.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.WKDiv.Location = New System.Drawing.Point(317, 98)
        Me.WKDiv.MaxLength = 3
        Me.WKDiv.Name = "WKDiv"
        Me.WKDiv.Size = New System.Drawing.Size(85, 21)
        Me.WKDiv.TabIndex = 75
        Me.WKDiv.Tag = Nothing
        Me.WKDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DivÜbrige
        '
        Me.DivÜbrige.DataType = GetType(Double)
        Me.DivÜbrige.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.DivÜbrige.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivÜbrige.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.DivÜbrige.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivÜbrige.EmptyAsNull = True
        Me.DivÜbrige.ErrorInfo.ShowErrorMessage = False
        Me.DivÜbrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivÜbrige.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.DivÜbrige.Location = New System.Drawing.Point(317, 71)
        Me.DivÜbrige.MaxLength = 3
        Me.DivÜbrige.Name = "DivÜbrige"
        Me.DivÜbrige.Size = New System.Drawing.Size(85, 21)
        Me.DivÜbrige.TabIndex = 74
        Me.DivÜbrige.Tag = Nothing
        Me.DivÜbrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DivKap
        '
        Me.DivKap.DataType = GetType(Double)
        Me.DivKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.DivKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.DivKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivKap.EmptyAsNull = True
        Me.DivKap.Enabled = False
        Me.DivKap.ErrorInfo.ShowErrorMessage = False
        Me.DivKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.DivKap.Location = New System.Drawing.Point(317, 17)
        Me.DivKap.MaxLength = 3
        Me.DivKap.Name = "DivKap"
        Me.DivKap.ReadOnly = True
        Me.DivKap.Size = New System.Drawing.Size(85, 21)
        Me.DivKap.TabIndex = 73
        Me.DivKap.Tag = Nothing
        Me.DivKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(6, 235)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 13)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "Werbungskosten übrige Einnahmen"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(7, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(183, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "(übrige) Einnahmen Kapitalvermögen"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(7, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(156, 13)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "Zinseinnahmen aus der KapGes"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(7, 101)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(179, 13)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Werbungskosten zu den Dividenden"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(7, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 13)
        Me.Label35.TabIndex = 47
        Me.Label35.Text = "übrige Dividenden"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(7, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(138, 13)
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "Dividenden aus der KapGes"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Progeinkommen)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.combo4)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.combo3)
        Me.GroupBox10.Controls.Add(Me.combo2)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.EstVErlustvortrag)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(418, 159)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        '
        'Progeinkommen
        '
        Me.Progeinkommen.DataType = GetType(Double)
        Me.Progeinkommen.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Progeinkommen.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Progeinkommen.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Progeinkommen.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Progeinkommen.EmptyAsNull = True
        Me.Progeinkommen.ErrorInfo.ShowErrorMessage = False
        Me.Progeinkommen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Progeinkommen.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Progeinkommen.Location = New System.Drawing.Point(317, 122)
        Me.Progeinkommen.MaxLength = 3
        Me.Progeinkommen.Name = "Progeinkommen"
        Me.Progeinkommen.Size = New System.Drawing.Size(85, 21)
        Me.Progeinkommen.TabIndex = 87
        Me.Progeinkommen.Tag = Nothing
        Me.Progeinkommen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(6, 125)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(247, 13)
        Me.Label90.TabIndex = 87
        Me.Label90.Text = "steuerfreie Einkünfte unter Progressionsvorbehalt"
        '
        'combo4
        '
        Me.combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo4.FormattingEnabled = True
        Me.combo4.Items.AddRange(New Object() {"Kein", "0,5  %", "1,0  %", "1,5  %", "2,0  %", "2,5  %", "3,0  %", "3,5  %", "4,0  %"})
        Me.combo4.Location = New System.Drawing.Point(317, 68)
        Me.combo4.Name = "combo4"
        Me.combo4.Size = New System.Drawing.Size(85, 21)
        Me.combo4.TabIndex = 85
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(6, 71)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(139, 13)
        Me.Label87.TabIndex = 64
        Me.Label87.Text = "Kappungskirchensteuersatz"
        '
        'combo3
        '
        Me.combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo3.FormattingEnabled = True
        Me.combo3.Items.AddRange(New Object() {"0  %", "8  %", "9  %"})
        Me.combo3.Location = New System.Drawing.Point(317, 41)
        Me.combo3.Name = "combo3"
        Me.combo3.Size = New System.Drawing.Size(85, 21)
        Me.combo3.TabIndex = 84
        '
        'combo2
        '
        Me.combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo2.FormattingEnabled = True
        Me.combo2.Items.AddRange(New Object() {"Grundtarif", "Splittingtarif"})
        Me.combo2.Location = New System.Drawing.Point(317, 14)
        Me.combo2.Name = "combo2"
        Me.combo2.Size = New System.Drawing.Size(85, 21)
        Me.combo2.TabIndex = 83
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 44)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(102, 13)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "Kirchensteuerpflicht"
        '
        'EstVErlustvortrag
        '
        Me.EstVErlustvortrag.DataType = GetType(Double)
        Me.EstVErlustvortrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.EstVErlustvortrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EstVErlustvortrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.EstVErlustvortrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EstVErlustvortrag.EmptyAsNull = True
        Me.EstVErlustvortrag.ErrorInfo.ShowErrorMessage = False
        Me.EstVErlustvortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstVErlustvortrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.EstVErlustvortrag.Location = New System.Drawing.Point(317, 95)
        Me.EstVErlustvortrag.MaxLength = 3
        Me.EstVErlustvortrag.Name = "EstVErlustvortrag"
        Me.EstVErlustvortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.EstVErlustvortrag.Size = New System.Drawing.Size(85, 21)
        Me.EstVErlustvortrag.TabIndex = 86
        Me.EstVErlustvortrag.Tag = Nothing
        Me.EstVErlustvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 98)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(188, 13)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "Einkommensteuerlicher Verlustvortrag"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(86, 13)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "Veranlagungsart"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(466, 594)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Privat II"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.Gewerbebetrieb)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(-33, -22)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(491, 610)
        Me.GroupBox7.TabIndex = 60
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Gesamtübersicht"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.BetGSE)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.combo9)
        Me.GroupBox6.Controls.Add(Me.HebsatzGSE)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.GewKorrektur)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.GSEvorGewSt)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.antGewSteu)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.GSEMessbetrag)
        Me.GroupBox6.Controls.Add(Me.GSE)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(39, 161)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(446, 302)
        Me.GroupBox6.TabIndex = 88
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Weitere Gewerbebetriebe"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(7, 152)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(156, 13)
        Me.Label94.TabIndex = 83
        Me.Label94.Text = "Einkünfte aus Gewerbebetrieb:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(7, 43)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(107, 13)
        Me.Label93.TabIndex = 82
        Me.Label93.Text = "Ihre Beteiligung in %"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(7, 21)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 13)
        Me.Label85.TabIndex = 80
        Me.Label85.Text = "Eingabeart"
        '
        'combo9
        '
        Me.combo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo9.FormattingEnabled = True
        Me.combo9.Items.AddRange(New Object() {"Einkünfte berechnen", "Einkünfte eingeben"})
        Me.combo9.Location = New System.Drawing.Point(297, 13)
        Me.combo9.Name = "combo9"
        Me.combo9.Size = New System.Drawing.Size(143, 21)
        Me.combo9.TabIndex = 72
        '
        'HebsatzGSE
        '
        Me.HebsatzGSE.DataType = GetType(Double)
        Me.HebsatzGSE.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HebsatzGSE.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HebsatzGSE.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HebsatzGSE.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HebsatzGSE.EmptyAsNull = True
        Me.HebsatzGSE.ErrorInfo.ShowErrorMessage = False
        Me.HebsatzGSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HebsatzGSE.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HebsatzGSE.Location = New System.Drawing.Point(296, 121)
        Me.HebsatzGSE.MaxLength = 3
        Me.HebsatzGSE.Name = "HebsatzGSE"
        Me.HebsatzGSE.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HebsatzGSE.Size = New System.Drawing.Size(85, 21)
        Me.HebsatzGSE.TabIndex = 76
        Me.HebsatzGSE.Tag = Nothing
        Me.HebsatzGSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(7, 123)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(52, 13)
        Me.Label84.TabIndex = 77
        Me.Label84.Text = "Hebesatz"
        '
        'GewKorrektur
        '
        Me.GewKorrektur.DataType = GetType(Double)
        Me.GewKorrektur.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GewKorrektur.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewKorrektur.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GewKorrektur.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewKorrektur.EmptyAsNull = True
        Me.GewKorrektur.ErrorInfo.ShowErrorMessage = False
        Me.GewKorrektur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewKorrektur.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GewKorrektur.Location = New System.Drawing.Point(296, 94)
        Me.GewKorrektur.MaxLength = 3
        Me.GewKorrektur.Name = "GewKorrektur"
        Me.GewKorrektur.Size = New System.Drawing.Size(85, 21)
        Me.GewKorrektur.TabIndex = 75
        Me.GewKorrektur.Tag = Nothing
        Me.GewKorrektur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(7, 96)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(242, 13)
        Me.Label45.TabIndex = 75
        Me.Label45.Text = "Saldo gewerbestl. Hinzurechnungen./.Kürzungen"
        '
        'GSEvorGewSt
        '
        Me.GSEvorGewSt.DataType = GetType(Double)
        Me.GSEvorGewSt.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEvorGewSt.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEvorGewSt.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEvorGewSt.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEvorGewSt.EmptyAsNull = True
        Me.GSEvorGewSt.ErrorInfo.ShowErrorMessage = False
        Me.GSEvorGewSt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSEvorGewSt.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEvorGewSt.Location = New System.Drawing.Point(297, 67)
        Me.GSEvorGewSt.MaxLength = 3
        Me.GSEvorGewSt.Name = "GSEvorGewSt"
        Me.GSEvorGewSt.Size = New System.Drawing.Size(85, 21)
        Me.GSEvorGewSt.TabIndex = 74
        Me.GSEvorGewSt.Tag = Nothing
        Me.GSEvorGewSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(7, 69)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(256, 13)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "Einkünfte aus Gewerbebetrieb (vor Gewerbesteuer)"
        '
        'antGewSteu
        '
        Me.antGewSteu.DataType = GetType(Double)
        Me.antGewSteu.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.antGewSteu.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.antGewSteu.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.antGewSteu.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.antGewSteu.EmptyAsNull = True
        Me.antGewSteu.ErrorInfo.ShowErrorMessage = False
        Me.antGewSteu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.antGewSteu.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.antGewSteu.Location = New System.Drawing.Point(296, 229)
        Me.antGewSteu.MaxLength = 3
        Me.antGewSteu.Name = "antGewSteu"
        Me.antGewSteu.Size = New System.Drawing.Size(85, 21)
        Me.antGewSteu.TabIndex = 79
        Me.antGewSteu.Tag = Nothing
        Me.antGewSteu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(6, 231)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(124, 13)
        Me.Label86.TabIndex = 72
        Me.Label86.Text = "anteilige Gewerbesteuer"
        '
        'GSEMessbetrag
        '
        Me.GSEMessbetrag.DataType = GetType(Double)
        Me.GSEMessbetrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEMessbetrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEMessbetrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEMessbetrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEMessbetrag.EmptyAsNull = True
        Me.GSEMessbetrag.ErrorInfo.ShowErrorMessage = False
        Me.GSEMessbetrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSEMessbetrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEMessbetrag.Location = New System.Drawing.Point(296, 202)
        Me.GSEMessbetrag.MaxLength = 3
        Me.GSEMessbetrag.Name = "GSEMessbetrag"
        Me.GSEMessbetrag.Size = New System.Drawing.Size(85, 21)
        Me.GSEMessbetrag.TabIndex = 78
        Me.GSEMessbetrag.Tag = Nothing
        Me.GSEMessbetrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GSE
        '
        Me.GSE.DataType = GetType(Double)
        Me.GSE.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSE.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSE.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSE.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSE.EmptyAsNull = True
        Me.GSE.ErrorInfo.ShowErrorMessage = False
        Me.GSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSE.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSE.Location = New System.Drawing.Point(296, 175)
        Me.GSE.MaxLength = 3
        Me.GSE.Name = "GSE"
        Me.GSE.Size = New System.Drawing.Size(85, 21)
        Me.GSE.TabIndex = 77
        Me.GSE.Tag = Nothing
        Me.GSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 13)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "anteiliger Gewerbesteuermessbetrag"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Einkünfte aus Gewerbebetrieb"
        '
        'Gewerbebetrieb
        '
        Me.Gewerbebetrieb.Controls.Add(Me.ThesrücklageFirma)
        Me.Gewerbebetrieb.Controls.Add(Me.Label10)
        Me.Gewerbebetrieb.Controls.Add(Me.antGewSteuFirma)
        Me.Gewerbebetrieb.Controls.Add(Me.Label82)
        Me.Gewerbebetrieb.Controls.Add(Me.GesmessbetragFirma)
        Me.Gewerbebetrieb.Controls.Add(Me.GSEFirma)
        Me.Gewerbebetrieb.Controls.Add(Me.Label91)
        Me.Gewerbebetrieb.Controls.Add(Me.Label92)
        Me.Gewerbebetrieb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Gewerbebetrieb.Location = New System.Drawing.Point(39, 28)
        Me.Gewerbebetrieb.Name = "Gewerbebetrieb"
        Me.Gewerbebetrieb.Size = New System.Drawing.Size(446, 127)
        Me.Gewerbebetrieb.TabIndex = 87
        Me.Gewerbebetrieb.TabStop = False
        Me.Gewerbebetrieb.Text = "Gewerbebetrieb"
        '
        'ThesrücklageFirma
        '
        Me.ThesrücklageFirma.DataType = GetType(Double)
        Me.ThesrücklageFirma.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ThesrücklageFirma.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ThesrücklageFirma.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ThesrücklageFirma.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ThesrücklageFirma.EmptyAsNull = True
        Me.ThesrücklageFirma.Enabled = False
        Me.ThesrücklageFirma.ErrorInfo.ShowErrorMessage = False
        Me.ThesrücklageFirma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThesrücklageFirma.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ThesrücklageFirma.Location = New System.Drawing.Point(297, 98)
        Me.ThesrücklageFirma.MaxLength = 3
        Me.ThesrücklageFirma.Name = "ThesrücklageFirma"
        Me.ThesrücklageFirma.ReadOnly = True
        Me.ThesrücklageFirma.Size = New System.Drawing.Size(85, 21)
        Me.ThesrücklageFirma.TabIndex = 80
        Me.ThesrücklageFirma.Tag = Nothing
        Me.ThesrücklageFirma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(177, 13)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "Thesaurierungsrücklage § 34a EStG"
        '
        'antGewSteuFirma
        '
        Me.antGewSteuFirma.DataType = GetType(Double)
        Me.antGewSteuFirma.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.antGewSteuFirma.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.antGewSteuFirma.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.antGewSteuFirma.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.antGewSteuFirma.EmptyAsNull = True
        Me.antGewSteuFirma.Enabled = False
        Me.antGewSteuFirma.ErrorInfo.ShowErrorMessage = False
        Me.antGewSteuFirma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.antGewSteuFirma.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.antGewSteuFirma.Location = New System.Drawing.Point(297, 71)
        Me.antGewSteuFirma.MaxLength = 3
        Me.antGewSteuFirma.Name = "antGewSteuFirma"
        Me.antGewSteuFirma.ReadOnly = True
        Me.antGewSteuFirma.Size = New System.Drawing.Size(85, 21)
        Me.antGewSteuFirma.TabIndex = 77
        Me.antGewSteuFirma.Tag = Nothing
        Me.antGewSteuFirma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(6, 74)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(124, 13)
        Me.Label82.TabIndex = 78
        Me.Label82.Text = "anteilige Gewerbesteuer"
        '
        'GesmessbetragFirma
        '
        Me.GesmessbetragFirma.DataType = GetType(Double)
        Me.GesmessbetragFirma.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesmessbetragFirma.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesmessbetragFirma.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesmessbetragFirma.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesmessbetragFirma.EmptyAsNull = True
        Me.GesmessbetragFirma.Enabled = False
        Me.GesmessbetragFirma.ErrorInfo.ShowErrorMessage = False
        Me.GesmessbetragFirma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GesmessbetragFirma.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesmessbetragFirma.Location = New System.Drawing.Point(297, 44)
        Me.GesmessbetragFirma.MaxLength = 3
        Me.GesmessbetragFirma.Name = "GesmessbetragFirma"
        Me.GesmessbetragFirma.ReadOnly = True
        Me.GesmessbetragFirma.Size = New System.Drawing.Size(85, 21)
        Me.GesmessbetragFirma.TabIndex = 76
        Me.GesmessbetragFirma.Tag = Nothing
        Me.GesmessbetragFirma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GSEFirma
        '
        Me.GSEFirma.DataType = GetType(Double)
        Me.GSEFirma.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEFirma.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
    End Sub

End Class
