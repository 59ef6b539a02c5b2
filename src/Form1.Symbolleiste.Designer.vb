Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentSymbolleiste()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GSEFirma.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEFirma.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEFirma.EmptyAsNull = True
        Me.GSEFirma.Enabled = False
        Me.GSEFirma.ErrorInfo.ShowErrorMessage = False
        Me.GSEFirma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSEFirma.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEFirma.Location = New System.Drawing.Point(297, 17)
        Me.GSEFirma.MaxLength = 3
        Me.GSEFirma.Name = "GSEFirma"
        Me.GSEFirma.ReadOnly = True
        Me.GSEFirma.Size = New System.Drawing.Size(85, 21)
        Me.GSEFirma.TabIndex = 75
        Me.GSEFirma.Tag = Nothing
        Me.GSEFirma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 47)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(184, 13)
        Me.Label91.TabIndex = 74
        Me.Label91.Text = "anteiliger Gewerbesteuermessbetrag"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(6, 20)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(152, 13)
        Me.Label92.TabIndex = 73
        Me.Label92.Text = "Einkünfte aus Gewerbebetrieb"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(466, 594)
        Me.TabPage4.TabIndex = 10
        Me.TabPage4.Text = "Privat III"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.VuVKap)
        Me.GroupBox16.Controls.Add(Me.Label34)
        Me.GroupBox16.Controls.Add(Me.NKap)
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.Nübrige)
        Me.GroupBox16.Controls.Add(Me.Label83)
        Me.GroupBox16.Controls.Add(Me.SA)
        Me.GroupBox16.Controls.Add(Me.sonstigeEinkünfte)
        Me.GroupBox16.Controls.Add(Me.Label25)
        Me.GroupBox16.Controls.Add(Me.Label24)
        Me.GroupBox16.Controls.Add(Me.VuVübrige)
        Me.GroupBox16.Controls.Add(Me.Label22)
        Me.GroupBox16.Controls.Add(Me.LuF)
        Me.GroupBox16.Controls.Add(Me.SArbeit)
        Me.GroupBox16.Controls.Add(Me.Label15)
        Me.GroupBox16.Controls.Add(Me.Label12)
        Me.GroupBox16.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(445, 235)
        Me.GroupBox16.TabIndex = 90
        Me.GroupBox16.TabStop = False
        '
        'VuVKap
        '
        Me.VuVKap.DataType = GetType(Double)
        Me.VuVKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVKap.EmptyAsNull = True
        Me.VuVKap.Enabled = False
        Me.VuVKap.ErrorInfo.ShowErrorMessage = False
        Me.VuVKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VuVKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVKap.Location = New System.Drawing.Point(296, 128)
        Me.VuVKap.MaxLength = 3
        Me.VuVKap.Name = "VuVKap"
        Me.VuVKap.ReadOnly = True
        Me.VuVKap.Size = New System.Drawing.Size(85, 21)
        Me.VuVKap.TabIndex = 105
        Me.VuVKap.Tag = Nothing
        Me.VuVKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(284, 13)
        Me.Label34.TabIndex = 104
        Me.Label34.Text = "Einkünfte aus Vermietung u. Verpachtung aus der KapGes"
        '
        'NKap
        '
        Me.NKap.DataType = GetType(Double)
        Me.NKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.NKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.NKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.NKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.NKap.EmptyAsNull = True
        Me.NKap.Enabled = False
        Me.NKap.ErrorInfo.ShowErrorMessage = False
        Me.NKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.NKap.Location = New System.Drawing.Point(296, 20)
        Me.NKap.MaxLength = 3
        Me.NKap.Name = "NKap"
        Me.NKap.ReadOnly = True
        Me.NKap.Size = New System.Drawing.Size(85, 21)
        Me.NKap.TabIndex = 103
        Me.NKap.Tag = Nothing
        Me.NKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(266, 13)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "Einkünfte aus nicht selbständiger Arbeit in der KapGes"
        '
        'Nübrige
        '
        Me.Nübrige.DataType = GetType(Double)
        Me.Nübrige.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nübrige.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Nübrige.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nübrige.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Nübrige.EmptyAsNull = True
        Me.Nübrige.ErrorInfo.ShowErrorMessage = False
        Me.Nübrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nübrige.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nübrige.Location = New System.Drawing.Point(296, 101)
        Me.Nübrige.MaxLength = 3
        Me.Nübrige.Name = "Nübrige"
        Me.Nübrige.Size = New System.Drawing.Size(85, 21)
        Me.Nübrige.TabIndex = 98
        Me.Nübrige.Tag = Nothing
        Me.Nübrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(6, 104)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(197, 13)
        Me.Label83.TabIndex = 95
        Me.Label83.Text = "Einkünfte aus nicht selbständiger Arbeit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'SA
        '
        Me.SA.DataType = GetType(Double)
        Me.SA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SA.EmptyAsNull = True
        Me.SA.ErrorInfo.ShowErrorMessage = False
        Me.SA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SA.Location = New System.Drawing.Point(296, 209)
        Me.SA.MaxLength = 3
        Me.SA.Name = "SA"
        Me.SA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.SA.Size = New System.Drawing.Size(85, 21)
        Me.SA.TabIndex = 101
        Me.SA.Tag = Nothing
        Me.SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sonstigeEinkünfte
        '
        Me.sonstigeEinkünfte.DataType = GetType(Double)
        Me.sonstigeEinkünfte.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeEinkünfte.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeEinkünfte.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeEinkünfte.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeEinkünfte.EmptyAsNull = True
        Me.sonstigeEinkünfte.ErrorInfo.ShowErrorMessage = False
        Me.sonstigeEinkünfte.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sonstigeEinkünfte.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeEinkünfte.Location = New System.Drawing.Point(296, 182)
        Me.sonstigeEinkünfte.MaxLength = 3
        Me.sonstigeEinkünfte.Name = "sonstigeEinkünfte"
        Me.sonstigeEinkünfte.Size = New System.Drawing.Size(85, 21)
        Me.sonstigeEinkünfte.TabIndex = 100
        Me.sonstigeEinkünfte.Tag = Nothing
        Me.sonstigeEinkünfte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(6, 212)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(227, 13)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "Abzugsbeträge Sonderausgaben , agBel.,etc."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(6, 185)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(153, 13)
        Me.Label24.TabIndex = 93
        Me.Label24.Text = "sonstige Einkünfte (§ 22 EStG)"
        '
        'VuVübrige
        '
        Me.VuVübrige.DataType = GetType(Double)
        Me.VuVübrige.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVübrige.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVübrige.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVübrige.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVübrige.EmptyAsNull = True
        Me.VuVübrige.ErrorInfo.ShowErrorMessage = False
        Me.VuVübrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VuVübrige.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVübrige.Location = New System.Drawing.Point(296, 155)
        Me.VuVübrige.MaxLength = 3
        Me.VuVübrige.Name = "VuVübrige"
        Me.VuVübrige.Size = New System.Drawing.Size(85, 21)
        Me.VuVübrige.TabIndex = 99
        Me.VuVübrige.Tag = Nothing
        Me.VuVübrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 158)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(206, 13)
        Me.Label22.TabIndex = 92
        Me.Label22.Text = "Einkünfte aus Vermietung u. Verpachtung"
        '
        'LuF
        '
        Me.LuF.DataType = GetType(Double)
        Me.LuF.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.LuF.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.LuF.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.LuF.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.LuF.EmptyAsNull = True
        Me.LuF.ErrorInfo.ShowErrorMessage = False
        Me.LuF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LuF.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.LuF.Location = New System.Drawing.Point(296, 74)
        Me.LuF.MaxLength = 3
        Me.LuF.Name = "LuF"
        Me.LuF.Size = New System.Drawing.Size(85, 21)
        Me.LuF.TabIndex = 97
        Me.LuF.Tag = Nothing
        Me.LuF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SArbeit
        '
        Me.SArbeit.DataType = GetType(Double)
        Me.SArbeit.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SArbeit.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SArbeit.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SArbeit.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SArbeit.EmptyAsNull = True
        Me.SArbeit.ErrorInfo.ShowErrorMessage = False
        Me.SArbeit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SArbeit.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SArbeit.Location = New System.Drawing.Point(296, 47)
        Me.SArbeit.MaxLength = 3
        Me.SArbeit.Name = "SArbeit"
        Me.SArbeit.Size = New System.Drawing.Size(85, 21)
        Me.SArbeit.TabIndex = 96
        Me.SArbeit.Tag = Nothing
        Me.SArbeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(191, 13)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "Einkünfte aus Land- u. Forstwirtschaft"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(171, 13)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "Einkünfte aus selbständiger Arbeit"
        '
        'EG
        '
        Me.EG.ColumnInfo = "10,1,0,0,0,90,Columns:"
        Me.EG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EG.Location = New System.Drawing.Point(10000, 10000)
        Me.EG.Name = "EG"
        Me.EG.Rows.Count = 99
        Me.EG.Rows.DefaultSize = 18
        Me.EG.Size = New System.Drawing.Size(10, 57)
        Me.EG.StyleInfo = resources.GetString("EG.StyleInfo")
        Me.EG.TabIndex = 65
        Me.EG.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNeu, Me.ToolStripButtonSpeichern, Me.Berechnen, Me.ToolStripButtonDrucken, Me.ToolStripExcel, Me.Export})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1017, 27)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 56
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonNeu
        '
        Me.ToolStripButtonNeu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButtonNeu.Image = CType(resources.GetObject("ToolStripButtonNeu.Image"), System.Drawing.Image)
        Me.ToolStripButtonNeu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNeu.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonNeu.Name = "ToolStripButtonNeu"
        Me.ToolStripButtonNeu.Size = New System.Drawing.Size(50, 24)
        Me.ToolStripButtonNeu.Text = "Neu"
        '
        'ToolStripButtonSpeichern
        '
        Me.ToolStripButtonSpeichern.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButtonSpeichern.Image = CType(resources.GetObject("ToolStripButtonSpeichern.Image"), System.Drawing.Image)
        Me.ToolStripButtonSpeichern.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSpeichern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSpeichern.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonSpeichern.Name = "ToolStripButtonSpeichern"
        Me.ToolStripButtonSpeichern.Size = New System.Drawing.Size(78, 24)
        Me.ToolStripButtonSpeichern.Text = "Speichern"
        '
        'Berechnen
        '
        Me.Berechnen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Berechnen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Berechnen.Image = CType(resources.GetObject("Berechnen.Image"), System.Drawing.Image)
        Me.Berechnen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Berechnen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Berechnen.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.Berechnen.Name = "Berechnen"
        Me.Berechnen.Size = New System.Drawing.Size(82, 24)
        Me.Berechnen.Text = "Berechnen"
        '
        'ToolStripButtonDrucken
        '
        Me.ToolStripButtonDrucken.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonDrucken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButtonDrucken.Image = CType(resources.GetObject("ToolStripButtonDrucken.Image"), System.Drawing.Image)
        Me.ToolStripButtonDrucken.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDrucken.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDrucken.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonDrucken.Name = "ToolStripButtonDrucken"
        Me.ToolStripButtonDrucken.Size = New System.Drawing.Size(70, 24)
        Me.ToolStripButtonDrucken.Text = "Drucken"
        '
        'ToolStripExcel
        '
        Me.ToolStripExcel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripExcel.Image = CType(resources.GetObject("ToolStripExcel.Image"), System.Drawing.Image)
        Me.ToolStripExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripExcel.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripExcel.Name = "ToolStripExcel"
        Me.ToolStripExcel.Size = New System.Drawing.Size(88, 24)
        Me.ToolStripExcel.Text = "Excel-Export"
        '
        'Export
        '
        Me.Export.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Export.Image = CType(resources.GetObject("Export.Image"), System.Drawing.Image)
        Me.Export.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Export.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Export.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.Export.Name = "Export"
        Me.Export.Size = New System.Drawing.Size(83, 24)
        Me.Export.Text = "Pdf-Export"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1017, 701)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.EG)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Form1"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.fgEst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.fg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Jahresüberschuss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Beteiligung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nabzBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetGSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesZinsen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesMiete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gesgehalt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.GeskürzungKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HinzuKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hebesatz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gewverlustvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesKürzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hinzu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Bilanzkorrektur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stfrErträge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.SonderergebnisA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonderErgebnis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.GesZinsenA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesMieteA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesgehaltA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.EBITDA_Vortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Afa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsaufwand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsertrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.AusschüttungEuro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AusschüttungProz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.HinzuIIKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HinzuII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sonstigeHinzu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HinzuI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zwi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsfreibetrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummeH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.Kürzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.Hebsatzzerlegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.WKDivKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WKübrigeZinsen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsenübrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZinsKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WKübrigeKSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.übrigeKSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WKDiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DivÜbrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DivKap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.Progeinkommen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstVErlustvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.HebsatzGSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewKorrektur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSEvorGewSt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.antGewSteu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSEMessbetrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gewerbebetrieb.ResumeLayout(False)
        Me.Gewerbebetrieb.PerformLayout()
        CType(Me.ThesrücklageFirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.antGewSteuFirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesmessbetragFirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSEFirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.VuVKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nübrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sonstigeEinkünfte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuVübrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LuF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SArbeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
