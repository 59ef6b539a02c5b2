Partial Class Form1
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentZerlegung()
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(307, 13)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(39, 13)
        Me.Label65.TabIndex = 96
        Me.Label65.Text = "100 %"
        '
        'K8E
        '
        Me.K8E.DataType = GetType(Double)
        Me.K8E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K8E.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K8E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K8E.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K8E.EmptyAsNull = True
        Me.K8E.ErrorInfo.ShowErrorMessage = False
        Me.K8E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K8E.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K8E.Location = New System.Drawing.Point(376, 224)
        Me.K8E.MaxLength = 3
        Me.K8E.Name = "K8E"
        Me.K8E.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K8E.Size = New System.Drawing.Size(85, 21)
        Me.K8E.TabIndex = 45
        Me.K8E.Tag = Nothing
        Me.K8E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(16, 173)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(200, 13)
        Me.Label66.TabIndex = 95
        Me.Label66.Text = "4. Mietertrag für Anlagegüter (bis 2007)"
        '
        'K7E
        '
        Me.K7E.DataType = GetType(Double)
        Me.K7E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K7E.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K7E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K7E.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K7E.EmptyAsNull = True
        Me.K7E.ErrorInfo.ShowErrorMessage = False
        Me.K7E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K7E.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K7E.Location = New System.Drawing.Point(376, 197)
        Me.K7E.MaxLength = 3
        Me.K7E.Name = "K7E"
        Me.K7E.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K7E.Size = New System.Drawing.Size(85, 21)
        Me.K7E.TabIndex = 44
        Me.K7E.Tag = Nothing
        Me.K7E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K5E
        '
        Me.K5E.DataType = GetType(Double)
        Me.K5E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K5E.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K5E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K5E.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K5E.EmptyAsNull = True
        Me.K5E.Enabled = False
        Me.K5E.ErrorInfo.ShowErrorMessage = False
        Me.K5E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5E.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K5E.Location = New System.Drawing.Point(376, 170)
        Me.K5E.MaxLength = 3
        Me.K5E.Name = "K5E"
        Me.K5E.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K5E.ReadOnly = True
        Me.K5E.Size = New System.Drawing.Size(85, 21)
        Me.K5E.TabIndex = 86
        Me.K5E.Tag = Nothing
        Me.K5E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.K5E.UseColumnStyles = False
        Me.K5E.WordWrap = False
        '
        'K4E
        '
        Me.K4E.DataType = GetType(Double)
        Me.K4E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K4E.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K4E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K4E.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K4E.EmptyAsNull = True
        Me.K4E.ErrorInfo.ShowErrorMessage = False
        Me.K4E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K4E.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K4E.Location = New System.Drawing.Point(376, 143)
        Me.K4E.MaxLength = 3
        Me.K4E.Name = "K4E"
        Me.K4E.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K4E.Size = New System.Drawing.Size(85, 21)
        Me.K4E.TabIndex = 42
        Me.K4E.Tag = Nothing
        Me.K4E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K3E
        '
        Me.K3E.DataType = GetType(Double)
        Me.K3E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K3E.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K3E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K3E.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K3E.EmptyAsNull = True
        Me.K3E.ErrorInfo.ShowErrorMessage = False
        Me.K3E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3E.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K3E.Location = New System.Drawing.Point(376, 116)
        Me.K3E.MaxLength = 3
        Me.K3E.Name = "K3E"
        Me.K3E.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K3E.Size = New System.Drawing.Size(85, 21)
        Me.K3E.TabIndex = 41
        Me.K3E.Tag = Nothing
        Me.K3E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K2E
        '
        Me.K2E.DataType = GetType(Double)
        Me.K2E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K2E.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K2E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K2E.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K2E.EmptyAsNull = True
        Me.K2E.ErrorInfo.ShowErrorMessage = False
        Me.K2E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2E.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K2E.Location = New System.Drawing.Point(376, 89)
        Me.K2E.MaxLength = 3
        Me.K2E.Name = "K2E"
        Me.K2E.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K2E.Size = New System.Drawing.Size(85, 21)
        Me.K2E.TabIndex = 40
        Me.K2E.Tag = Nothing
        Me.K2E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1
        '
        Me.K1.DataType = GetType(Double)
        Me.K1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K1.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K1.EmptyAsNull = True
        Me.K1.ErrorInfo.ShowErrorMessage = False
        Me.K1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.K1.Location = New System.Drawing.Point(285, 40)
        Me.K1.MaxLength = 3
        Me.K1.Name = "K1"
        Me.K1.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.K1.Size = New System.Drawing.Size(85, 21)
        Me.K1.TabIndex = 39
        Me.K1.Tag = Nothing
        Me.K1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(16, 92)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(285, 13)
        Me.Label67.TabIndex = 94
        Me.Label67.Text = "2. Gewinnanteile an gewerblichen Personengesellschaften"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(30, 65)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(145, 13)
        Me.Label68.TabIndex = 93
        Me.Label68.Text = "davon 1,2% vom 1,4 fachen"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(16, 43)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(180, 13)
        Me.Label69.TabIndex = 92
        Me.Label69.Text = "1. Einheitswert Betriebsgrundstücke"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(16, 146)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(196, 13)
        Me.Label70.TabIndex = 91
        Me.Label70.Text = "3. Gewerbeertrag ausl. Betriebsstätten"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(16, 119)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(257, 13)
        Me.Label71.TabIndex = 90
        Me.Label71.Text = "2a. Gewinnanteile aus Bet. an. inl. KapGes. (>15%)"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button1)
        Me.TabPage8.Controls.Add(Me.GroupBox13)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(466, 594)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Zerlegung"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(354, 257)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 24)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "Übernehmen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Hebsatzzerlegung)
        Me.GroupBox13.Controls.Add(Me.HS1)
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.Proz6)
        Me.GroupBox13.Controls.Add(Me.VZ6)
        Me.GroupBox13.Controls.Add(Me.AL6)
        Me.GroupBox13.Controls.Add(Me.Label59)
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Controls.Add(Me.Label74)
        Me.GroupBox13.Controls.Add(Me.VZ5)
        Me.GroupBox13.Controls.Add(Me.VZ4)
        Me.GroupBox13.Controls.Add(Me.VZ3)
        Me.GroupBox13.Controls.Add(Me.VZ2)
        Me.GroupBox13.Controls.Add(Me.VZ1)
        Me.GroupBox13.Controls.Add(Me.AL5)
        Me.GroupBox13.Controls.Add(Me.AL4)
        Me.GroupBox13.Controls.Add(Me.AL3)
        Me.GroupBox13.Controls.Add(Me.AL2)
        Me.GroupBox13.Controls.Add(Me.AL1)
        Me.GroupBox13.Controls.Add(Me.Label75)
        Me.GroupBox13.Controls.Add(Me.Label76)
        Me.GroupBox13.Controls.Add(Me.Label77)
        Me.GroupBox13.Controls.Add(Me.Proz5)
        Me.GroupBox13.Controls.Add(Me.Proz4)
        Me.GroupBox13.Controls.Add(Me.Proz3)
        Me.GroupBox13.Controls.Add(Me.Proz2)
        Me.GroupBox13.Controls.Add(Me.Proz1)
        Me.GroupBox13.Controls.Add(Me.Label78)
        Me.GroupBox13.Controls.Add(Me.HS5)
        Me.GroupBox13.Controls.Add(Me.HS4)
        Me.GroupBox13.Controls.Add(Me.HS3)
        Me.GroupBox13.Controls.Add(Me.HS2)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(488, 240)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Zerlegung"
        '
        'Hebsatzzerlegung
        '
        Me.Hebsatzzerlegung.DataType = GetType(Double)
        Me.Hebsatzzerlegung.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Hebsatzzerlegung.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebsatzzerlegung.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Hebsatzzerlegung.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebsatzzerlegung.EmptyAsNull = True
        Me.Hebsatzzerlegung.Enabled = False
        Me.Hebsatzzerlegung.ErrorInfo.ShowErrorMessage = False
        Me.Hebsatzzerlegung.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hebsatzzerlegung.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Hebsatzzerlegung.Location = New System.Drawing.Point(348, 205)
        Me.Hebsatzzerlegung.MaxLength = 15
        Me.Hebsatzzerlegung.Name = "Hebsatzzerlegung"
        Me.Hebsatzzerlegung.ReadOnly = True
        Me.Hebsatzzerlegung.Size = New System.Drawing.Size(107, 21)
        Me.Hebsatzzerlegung.TabIndex = 108
        Me.Hebsatzzerlegung.Tag = Nothing
        Me.Hebsatzzerlegung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS1
        '
        Me.HS1.DataType = GetType(Double)
        Me.HS1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS1.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS1.EmptyAsNull = True
        Me.HS1.ErrorInfo.ShowErrorMessage = False
        Me.HS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS1.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS1.Location = New System.Drawing.Point(75, 43)
        Me.HS1.MaxLength = 3
        Me.HS1.Name = "HS1"
        Me.HS1.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS1.Size = New System.Drawing.Size(85, 21)
        Me.HS1.TabIndex = 47
        Me.HS1.Tag = Nothing
        Me.HS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 208)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 13)
        Me.Label32.TabIndex = 107
        Me.Label32.Text = "gewichteter Hebesatz"
        '
        'Proz6
        '
        Me.Proz6.DataType = GetType(Double)
        Me.Proz6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz6.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz6.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz6.EmptyAsNull = True
        Me.Proz6.Enabled = False
        Me.Proz6.ErrorInfo.ShowErrorMessage = False
        Me.Proz6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz6.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz6.Location = New System.Drawing.Point(348, 178)
        Me.Proz6.MaxLength = 15
        Me.Proz6.Name = "Proz6"
        Me.Proz6.ReadOnly = True
        Me.Proz6.Size = New System.Drawing.Size(107, 21)
        Me.Proz6.TabIndex = 106
        Me.Proz6.Tag = Nothing
        Me.Proz6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VZ6
        '
        Me.VZ6.DataType = GetType(Double)
        Me.VZ6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ6.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ6.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ6.EmptyAsNull = True
        Me.VZ6.Enabled = False
        Me.VZ6.ErrorInfo.ShowErrorMessage = False
        Me.VZ6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ6.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ6.Location = New System.Drawing.Point(257, 178)
        Me.VZ6.MaxLength = 3
        Me.VZ6.Name = "VZ6"
        Me.VZ6.ReadOnly = True
        Me.VZ6.Size = New System.Drawing.Size(85, 21)
        Me.VZ6.TabIndex = 105
        Me.VZ6.Tag = Nothing
        Me.VZ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL6
        '
        Me.AL6.DataType = GetType(Double)
        Me.AL6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL6.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL6.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL6.EmptyAsNull = True
        Me.AL6.Enabled = False
        Me.AL6.ErrorInfo.ShowErrorMessage = False
        Me.AL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL6.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL6.Location = New System.Drawing.Point(166, 178)
        Me.AL6.MaxLength = 3
        Me.AL6.Name = "AL6"
        Me.AL6.ReadOnly = True
        Me.AL6.Size = New System.Drawing.Size(85, 21)
        Me.AL6.TabIndex = 104
        Me.AL6.Tag = Nothing
        Me.AL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(6, 183)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(47, 13)
        Me.Label59.TabIndex = 103
        Me.Label59.Text = "Summen"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(348, 27)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(85, 13)
        Me.Label72.TabIndex = 102
        Me.Label72.Text = "Gewichtung"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(257, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(85, 13)
        Me.Label73.TabIndex = 101
        Me.Label73.Text = "Vorauszahlung"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(166, 27)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(85, 13)
        Me.Label74.TabIndex = 100
        Me.Label74.Text = "Arbeitslohn"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VZ5
        '
        Me.VZ5.DataType = GetType(Double)
        Me.VZ5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ5.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ5.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ5.EmptyAsNull = True
        Me.VZ5.ErrorInfo.ShowErrorMessage = False
        Me.VZ5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ5.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ5.Location = New System.Drawing.Point(257, 151)
        Me.VZ5.MaxLength = 3
        Me.VZ5.Name = "VZ5"
        Me.VZ5.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ5.Size = New System.Drawing.Size(85, 21)
        Me.VZ5.TabIndex = 61
        Me.VZ5.Tag = Nothing
        Me.VZ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VZ5.UseColumnStyles = False
        Me.VZ5.WordWrap = False
        '
        'VZ4
        '
        Me.VZ4.DataType = GetType(Double)
        Me.VZ4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ4.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ4.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ4.EmptyAsNull = True
        Me.VZ4.ErrorInfo.ShowErrorMessage = False
        Me.VZ4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ4.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ4.Location = New System.Drawing.Point(257, 124)
        Me.VZ4.MaxLength = 3
        Me.VZ4.Name = "VZ4"
        Me.VZ4.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ4.Size = New System.Drawing.Size(85, 21)
        Me.VZ4.TabIndex = 58
        Me.VZ4.Tag = Nothing
        Me.VZ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VZ3
        '
        Me.VZ3.DataType = GetType(Double)
        Me.VZ3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ3.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ3.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ3.EmptyAsNull = True
        Me.VZ3.ErrorInfo.ShowErrorMessage = False
        Me.VZ3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ3.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ3.Location = New System.Drawing.Point(257, 97)
        Me.VZ3.MaxLength = 3
        Me.VZ3.Name = "VZ3"
        Me.VZ3.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ3.Size = New System.Drawing.Size(85, 21)
        Me.VZ3.TabIndex = 55
        Me.VZ3.Tag = Nothing
        Me.VZ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VZ2
        '
        Me.VZ2.DataType = GetType(Double)
        Me.VZ2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ2.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ2.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ2.EmptyAsNull = True
        Me.VZ2.ErrorInfo.ShowErrorMessage = False
        Me.VZ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ2.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ2.Location = New System.Drawing.Point(257, 70)
        Me.VZ2.MaxLength = 3
        Me.VZ2.Name = "VZ2"
        Me.VZ2.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ2.Size = New System.Drawing.Size(85, 21)
        Me.VZ2.TabIndex = 52
        Me.VZ2.Tag = Nothing
        Me.VZ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VZ1
        '
        Me.VZ1.DataType = GetType(Double)
        Me.VZ1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ1.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ1.EmptyAsNull = True
        Me.VZ1.ErrorInfo.ShowErrorMessage = False
        Me.VZ1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ1.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.VZ1.Location = New System.Drawing.Point(257, 43)
        Me.VZ1.MaxLength = 3
        Me.VZ1.Name = "VZ1"
        Me.VZ1.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ1.Size = New System.Drawing.Size(85, 21)
        Me.VZ1.TabIndex = 49
        Me.VZ1.Tag = Nothing
        Me.VZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL5
        '
        Me.AL5.DataType = GetType(Double)
        Me.AL5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL5.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL5.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL5.EmptyAsNull = True
        Me.AL5.ErrorInfo.ShowErrorMessage = False
        Me.AL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL5.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL5.Location = New System.Drawing.Point(166, 151)
        Me.AL5.MaxLength = 3
        Me.AL5.Name = "AL5"
        Me.AL5.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL5.Size = New System.Drawing.Size(85, 21)
        Me.AL5.TabIndex = 60
        Me.AL5.Tag = Nothing
        Me.AL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AL5.UseColumnStyles = False
        Me.AL5.WordWrap = False
        '
        'AL4
        '
        Me.AL4.DataType = GetType(Double)
        Me.AL4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL4.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL4.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL4.EmptyAsNull = True
        Me.AL4.ErrorInfo.ShowErrorMessage = False
        Me.AL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL4.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL4.Location = New System.Drawing.Point(166, 124)
        Me.AL4.MaxLength = 3
        Me.AL4.Name = "AL4"
        Me.AL4.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL4.Size = New System.Drawing.Size(85, 21)
        Me.AL4.TabIndex = 57
        Me.AL4.Tag = Nothing
        Me.AL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL3
        '
        Me.AL3.DataType = GetType(Double)
        Me.AL3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL3.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL3.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL3.EmptyAsNull = True
        Me.AL3.ErrorInfo.ShowErrorMessage = False
        Me.AL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL3.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL3.Location = New System.Drawing.Point(166, 97)
        Me.AL3.MaxLength = 3
        Me.AL3.Name = "AL3"
        Me.AL3.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL3.Size = New System.Drawing.Size(85, 21)
        Me.AL3.TabIndex = 54
        Me.AL3.Tag = Nothing
        Me.AL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL2
        '
        Me.AL2.DataType = GetType(Double)
        Me.AL2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL2.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL2.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL2.EmptyAsNull = True
        Me.AL2.ErrorInfo.ShowErrorMessage = False
        Me.AL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL2.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL2.Location = New System.Drawing.Point(166, 70)
        Me.AL2.MaxLength = 3
        Me.AL2.Name = "AL2"
        Me.AL2.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL2.Size = New System.Drawing.Size(85, 21)
        Me.AL2.TabIndex = 51
        Me.AL2.Tag = Nothing
        Me.AL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL1
        '
        Me.AL1.DataType = GetType(Double)
        Me.AL1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL1.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL1.EmptyAsNull = True
        Me.AL1.ErrorInfo.ShowErrorMessage = False
        Me.AL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL1.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.AL1.Location = New System.Drawing.Point(166, 43)
        Me.AL1.MaxLength = 3
        Me.AL1.Name = "AL1"
        Me.AL1.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL1.Size = New System.Drawing.Size(85, 21)
        Me.AL1.TabIndex = 48
        Me.AL1.Tag = Nothing
        Me.AL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(6, 154)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(63, 13)
        Me.Label75.TabIndex = 89
        Me.Label75.Text = "Gemeinde 5"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(6, 127)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 13)
        Me.Label76.TabIndex = 88
        Me.Label76.Text = "Gemeinde 4"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(6, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(63, 13)
        Me.Label77.TabIndex = 87
        Me.Label77.Text = "Gemeinde 3"
        '
        'Proz5
        '
        Me.Proz5.DataType = GetType(Double)
        Me.Proz5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz5.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz5.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz5.EmptyAsNull = True
        Me.Proz5.Enabled = False
        Me.Proz5.ErrorInfo.ShowErrorMessage = False
        Me.Proz5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz5.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz5.Location = New System.Drawing.Point(348, 151)
        Me.Proz5.MaxLength = 15
        Me.Proz5.Name = "Proz5"
        Me.Proz5.ReadOnly = True
        Me.Proz5.Size = New System.Drawing.Size(107, 21)
        Me.Proz5.TabIndex = 70
        Me.Proz5.Tag = Nothing
        Me.Proz5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proz4
        '
        Me.Proz4.DataType = GetType(Double)
        Me.Proz4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz4.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz4.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz4.EmptyAsNull = True
        Me.Proz4.Enabled = False
        Me.Proz4.ErrorInfo.ShowErrorMessage = False
        Me.Proz4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz4.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz4.Location = New System.Drawing.Point(348, 124)
        Me.Proz4.MaxLength = 15
        Me.Proz4.Name = "Proz4"
        Me.Proz4.ReadOnly = True
        Me.Proz4.Size = New System.Drawing.Size(107, 21)
        Me.Proz4.TabIndex = 69
        Me.Proz4.Tag = Nothing
        Me.Proz4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proz3
        '
        Me.Proz3.DataType = GetType(Double)
        Me.Proz3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz3.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz3.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz3.EmptyAsNull = True
        Me.Proz3.Enabled = False
        Me.Proz3.ErrorInfo.ShowErrorMessage = False
        Me.Proz3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz3.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz3.Location = New System.Drawing.Point(348, 97)
        Me.Proz3.MaxLength = 15
        Me.Proz3.Name = "Proz3"
        Me.Proz3.ReadOnly = True
        Me.Proz3.Size = New System.Drawing.Size(107, 21)
        Me.Proz3.TabIndex = 68
        Me.Proz3.Tag = Nothing
        Me.Proz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proz2
        '
        Me.Proz2.DataType = GetType(Double)
        Me.Proz2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz2.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz2.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz2.EmptyAsNull = True
        Me.Proz2.Enabled = False
        Me.Proz2.ErrorInfo.ShowErrorMessage = False
        Me.Proz2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz2.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz2.Location = New System.Drawing.Point(348, 70)
        Me.Proz2.MaxLength = 15
        Me.Proz2.Name = "Proz2"
        Me.Proz2.ReadOnly = True
        Me.Proz2.Size = New System.Drawing.Size(107, 21)
        Me.Proz2.TabIndex = 67
        Me.Proz2.Tag = Nothing
        Me.Proz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proz1
        '
        Me.Proz1.DataType = GetType(Double)
        Me.Proz1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz1.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz1.EmptyAsNull = True
        Me.Proz1.Enabled = False
        Me.Proz1.ErrorInfo.ShowErrorMessage = False
        Me.Proz1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz1.FormatType = C1.Win.C1Input.FormatTypeEnum.FloatedCurrency
        Me.Proz1.Location = New System.Drawing.Point(348, 43)
        Me.Proz1.MaxLength = 15
        Me.Proz1.Name = "Proz1"
        Me.Proz1.ReadOnly = True
        Me.Proz1.Size = New System.Drawing.Size(107, 21)
        Me.Proz1.TabIndex = 66
        Me.Proz1.Tag = Nothing
        Me.Proz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(75, 27)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(85, 13)
        Me.Label78.TabIndex = 58
        Me.Label78.Text = "Hebesatz"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HS5
        '
        Me.HS5.DataType = GetType(Double)
        Me.HS5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS5.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS5.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS5.EmptyAsNull = True
        Me.HS5.ErrorInfo.ShowErrorMessage = False
        Me.HS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS5.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS5.Location = New System.Drawing.Point(75, 151)
        Me.HS5.MaxLength = 3
        Me.HS5.Name = "HS5"
        Me.HS5.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS5.Size = New System.Drawing.Size(85, 21)
        Me.HS5.TabIndex = 59
        Me.HS5.Tag = Nothing
        Me.HS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HS5.UseColumnStyles = False
        Me.HS5.WordWrap = False
        '
        'HS4
        '
        Me.HS4.DataType = GetType(Double)
        Me.HS4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS4.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS4.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS4.EmptyAsNull = True
        Me.HS4.ErrorInfo.ShowErrorMessage = False
        Me.HS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS4.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS4.Location = New System.Drawing.Point(75, 124)
        Me.HS4.MaxLength = 3
        Me.HS4.Name = "HS4"
        Me.HS4.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS4.Size = New System.Drawing.Size(85, 21)
        Me.HS4.TabIndex = 56
        Me.HS4.Tag = Nothing
        Me.HS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS3
        '
        Me.HS3.DataType = GetType(Double)
        Me.HS3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS3.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS3.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS3.EmptyAsNull = True
        Me.HS3.ErrorInfo.ShowErrorMessage = False
        Me.HS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS3.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS3.Location = New System.Drawing.Point(75, 97)
        Me.HS3.MaxLength = 3
        Me.HS3.Name = "HS3"
        Me.HS3.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS3.Size = New System.Drawing.Size(85, 21)
        Me.HS3.TabIndex = 53
        Me.HS3.Tag = Nothing
        Me.HS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS2
        '
        Me.HS2.DataType = GetType(Double)
        Me.HS2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS2.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS2.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS2.EmptyAsNull = True
        Me.HS2.ErrorInfo.ShowErrorMessage = False
        Me.HS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS2.FormatType = C1.Win.C1Input.FormatTypeEnum.PercentFloat
        Me.HS2.Location = New System.Drawing.Point(75, 70)
        Me.HS2.MaxLength = 3
        Me.HS2.Name = "HS2"
        Me.HS2.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS2.Size = New System.Drawing.Size(85, 21)
        Me.HS2.TabIndex = 50
        Me.HS2.Tag = Nothing
        Me.HS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
    End Sub
End Class
