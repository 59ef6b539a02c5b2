Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentFirma()
        ' 
        ' HinzuKap
        ' 
        Me.HinzuKap.Size = New System.Drawing.Size(85, 21)
        Me.HinzuKap.TabIndex = 28
        Me.HinzuKap.Tag = Nothing
        Me.HinzuKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label96
        ' 
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(232, 72)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(90, 13)
        Me.Label96.TabIndex = 53
        Me.Label96.Text = "KapGes"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label95
        ' 
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(136, 72)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(90, 13)
        Me.Label95.TabIndex = 52
        Me.Label95.Text = "PersGes"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Hebesatz
        ' 
        Me.Hebesatz.DataType = GetType(Double)
        Me.Hebesatz.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Hebesatz.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebesatz.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Hebesatz.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebesatz.EmptyAsNull = True
        Me.Hebesatz.ErrorInfo.ShowErrorMessage = False
        Me.Hebesatz.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Hebesatz.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Hebesatz.Location = New System.Drawing.Point(139, 42)
        Me.Hebesatz.MaxLength = 3
        Me.Hebesatz.Name = "Hebesatz"
        Me.Hebesatz.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Hebesatz.Size = New System.Drawing.Size(85, 21)
        Me.Hebesatz.TabIndex = 26
        Me.Hebesatz.Tag = Nothing
        Me.Hebesatz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label7
        ' 
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Kürzungen"
        ' 
        ' Gewverlustvortrag
        ' 
        Me.Gewverlustvortrag.DataType = GetType(Double)
        Me.Gewverlustvortrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Gewverlustvortrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gewverlustvortrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Gewverlustvortrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gewverlustvortrag.EmptyAsNull = True
        Me.Gewverlustvortrag.ErrorInfo.ShowErrorMessage = False
        Me.Gewverlustvortrag.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Gewverlustvortrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Gewverlustvortrag.Location = New System.Drawing.Point(139, 15)
        Me.Gewverlustvortrag.MaxLength = 3
        Me.Gewverlustvortrag.Name = "Gewverlustvortrag"
        Me.Gewverlustvortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Gewverlustvortrag.Size = New System.Drawing.Size(85, 21)
        Me.Gewverlustvortrag.TabIndex = 25
        Me.Gewverlustvortrag.Tag = Nothing
        Me.Gewverlustvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' GesKürzung
        ' 
        Me.GesKürzung.DataType = GetType(Double)
        Me.GesKürzung.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesKürzung.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesKürzung.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesKürzung.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesKürzung.EmptyAsNull = True
        Me.GesKürzung.ErrorInfo.ShowErrorMessage = False
        Me.GesKürzung.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GesKürzung.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesKürzung.Location = New System.Drawing.Point(139, 122)
        Me.GesKürzung.MaxLength = 3
        Me.GesKürzung.Name = "GesKürzung"
        Me.GesKürzung.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesKürzung.Size = New System.Drawing.Size(85, 21)
        Me.GesKürzung.TabIndex = 29
        Me.GesKürzung.Tag = Nothing
        Me.GesKürzung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Hinzu
        ' 
        Me.Hinzu.DataType = GetType(Double)
        Me.Hinzu.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Hinzu.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hinzu.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Hinzu.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hinzu.EmptyAsNull = True
        Me.Hinzu.ErrorInfo.ShowErrorMessage = False
        Me.Hinzu.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Hinzu.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Hinzu.Location = New System.Drawing.Point(139, 95)
        Me.Hinzu.MaxLength = 3
        Me.Hinzu.Name = "Hinzu"
        Me.Hinzu.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Hinzu.Size = New System.Drawing.Size(85, 21)
        Me.Hinzu.TabIndex = 27
        Me.Hinzu.Tag = Nothing
        Me.Hinzu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label1
        ' 
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Hebesatz"
        ' 
        ' Label2
        ' 
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Verlustvortrag"
        ' 
        ' Label6
        ' 
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Hinzurechnungen"
        ' 
        ' GroupBox3
        ' 
        Me.GroupBox3.Controls.Add(Me.Bilanzkorrektur)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.stfrErträge)
        Me.GroupBox3.Controls.Add(Me.nabzBA)
        Me.GroupBox3.Controls.Add(Me.label60)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Beteiligung)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.Jahresüberschuss)
        Me.GroupBox3.Controls.Add(Me.label3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.combo1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(448, 403)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        ' 
        ' Bilanzkorrektur
        ' 
        Me.Bilanzkorrektur.DataType = GetType(Double)
        Me.Bilanzkorrektur.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Bilanzkorrektur.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Bilanzkorrektur.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Bilanzkorrektur.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Bilanzkorrektur.EmptyAsNull = True
        Me.Bilanzkorrektur.ErrorInfo.ShowErrorMessage = False
        Me.Bilanzkorrektur.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Bilanzkorrektur.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Bilanzkorrektur.Location = New System.Drawing.Point(139, 152)
        Me.Bilanzkorrektur.MaxLength = 3
        Me.Bilanzkorrektur.Name = "Bilanzkorrektur"
        Me.Bilanzkorrektur.Size = New System.Drawing.Size(85, 21)
        Me.Bilanzkorrektur.TabIndex = 6
        Me.Bilanzkorrektur.Tag = Nothing
        Me.Bilanzkorrektur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label33
        ' 
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 155)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(122, 13)
        Me.Label33.TabIndex = 52
        Me.Label33.Text = "+- außerbilanzielle Korr."
        ' 
        ' stfrErträge
        ' 
        Me.stfrErträge.DataType = GetType(Double)
        Me.stfrErträge.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.stfrErträge.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.stfrErträge.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.stfrErträge.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.stfrErträge.EmptyAsNull = True
        Me.stfrErträge.ErrorInfo.ShowErrorMessage = False
        Me.stfrErträge.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.stfrErträge.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.stfrErträge.Location = New System.Drawing.Point(139, 125)
        Me.stfrErträge.MaxLength = 3
        Me.stfrErträge.Name = "stfrErträge"
        Me.stfrErträge.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.stfrErträge.Size = New System.Drawing.Size(85, 21)
        Me.stfrErträge.TabIndex = 5
        Me.stfrErträge.Tag = Nothing
        Me.stfrErträge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' label60
        ' 
        Me.label60.AutoSize = True
        Me.label60.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label60.Location = New System.Drawing.Point(6, 128)
        Me.label60.Name = "label60"
        Me.label60.Size = New System.Drawing.Size(114, 13)
        Me.label60.TabIndex = 51
        Me.label60.Text = "./. steuerfreie Erträge"
        ' 
        ' Label4
        ' 
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 13)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "n.abz. Betriebsausgaben"
        ' 
        ' GroupBox5
        ' 
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.SonderergebnisA)
        Me.GroupBox5.Controls.Add(Me.SonderErgebnis)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(4, 332)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(438, 65)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sonderbetriebsergebnis / Werbungskosten"
        ' 
        ' Label46
        ' 
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(228, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 13)
        Me.Label46.TabIndex = 69
        Me.Label46.Text = "Ihr Anteil in €"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label47
        ' 
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(132, 17)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 13)
        Me.Label47.TabIndex = 68
        Me.Label47.Text = "Gesamt in €"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' SonderergebnisA
        ' 
        Me.SonderergebnisA.DataType = GetType(Double)
        Me.SonderergebnisA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SonderergebnisA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SonderergebnisA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SonderergebnisA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SonderergebnisA.EmptyAsNull = True
        Me.SonderergebnisA.ErrorInfo.ShowErrorMessage = False
        Me.SonderergebnisA.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.SonderergebnisA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SonderergebnisA.Location = New System.Drawing.Point(226, 33)
        Me.SonderergebnisA.MaxLength = 3
        Me.SonderergebnisA.Name = "SonderergebnisA"
        Me.SonderergebnisA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.SonderergebnisA.Size = New System.Drawing.Size(85, 21)
        Me.SonderergebnisA.TabIndex = 20
        Me.SonderergebnisA.Tag = Nothing
        Me.SonderergebnisA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' SonderErgebnis
        ' 
        Me.SonderErgebnis.DataType = GetType(Double)
        Me.SonderErgebnis.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SonderErgebnis.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SonderErgebnis.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SonderErgebnis.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SonderErgebnis.EmptyAsNull = True
        Me.SonderErgebnis.ErrorInfo.ShowErrorMessage = False
        Me.SonderErgebnis.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.SonderErgebnis.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SonderErgebnis.Location = New System.Drawing.Point(135, 33)
        Me.SonderErgebnis.MaxLength = 3
        Me.SonderErgebnis.Name = "SonderErgebnis"
        Me.SonderErgebnis.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.SonderErgebnis.Size = New System.Drawing.Size(85, 21)
        Me.SonderErgebnis.TabIndex = 19
        Me.SonderErgebnis.Tag = Nothing
        Me.SonderErgebnis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label19
        ' 
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(2, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 13)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "Sonderbetriebsausgaben"
        ' 
        ' Label8
        ' 
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Ihre Beteiligung in %"
        ' 
        ' GroupBox11
        ' 
        Me.GroupBox11.Controls.Add(Me.combo8)
        Me.GroupBox11.Controls.Add(Me.combo7)
        Me.GroupBox11.Controls.Add(Me.combo6)
        Me.GroupBox11.Controls.Add(Me.Label81)
        Me.GroupBox11.Controls.Add(Me.GesZinsenA)
        Me.GroupBox11.Controls.Add(Me.GesMieteA)
        Me.GroupBox11.Controls.Add(Me.GesgehaltA)
        Me.GroupBox11.Controls.Add(Me.Label16)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.GesZinsen)
        Me.GroupBox11.Controls.Add(Me.GesMiete)
        Me.GroupBox11.Controls.Add(Me.Gesgehalt)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(4, 194)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(438, 123)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Gesellschafterleistungen"
        ' 
        ' combo8
        ' 
        Me.combo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo8.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.combo8.FormattingEnabled = True
        Me.combo8.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.combo8.Location = New System.Drawing.Point(317, 93)
        Me.combo8.Name = "combo8"
        Me.combo8.Size = New System.Drawing.Size(57, 21)
        Me.combo8.TabIndex = 15
        ' 
        ' combo7
        ' 
        Me.combo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo7.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.combo7.FormattingEnabled = True
        Me.combo7.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.combo7.Location = New System.Drawing.Point(317, 66)
        Me.combo7.Name = "combo7"
        Me.combo7.Size = New System.Drawing.Size(57, 21)
        Me.combo7.TabIndex = 12
        ' 
        ' combo6
        ' 
        Me.combo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo6.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.combo6.FormattingEnabled = True
        Me.combo6.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.combo6.Location = New System.Drawing.Point(317, 39)
        Me.combo6.Name = "combo6"
        Me.combo6.Size = New System.Drawing.Size(57, 21)
        Me.combo6.TabIndex = 9
        ' 
        ' Label81
        ' 
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(311, 17)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(120, 13)
        Me.Label81.TabIndex = 59
        Me.Label81.Text = "erfolgswirksam gebucht"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' GesZinsenA
        ' 
        Me.GesZinsenA.DataType = GetType(Double)
        Me.GesZinsenA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesZinsenA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesZinsenA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesZinsenA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesZinsenA.EmptyAsNull = True
        Me.GesZinsenA.ErrorInfo.ShowErrorMessage = False
        Me.GesZinsenA.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GesZinsenA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesZinsenA.Location = New System.Drawing.Point(226, 93)
        Me.GesZinsenA.MaxLength = 3
        Me.GesZinsenA.Name = "GesZinsenA"
        Me.GesZinsenA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesZinsenA.Size = New System.Drawing.Size(85, 21)
        Me.GesZinsenA.TabIndex = 14
        Me.GesZinsenA.Tag = Nothing
        Me.GesZinsenA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' GesMieteA
        ' 
        Me.GesMieteA.DataType = GetType(Double)
        Me.GesMieteA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesMieteA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesMieteA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesMieteA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesMieteA.EmptyAsNull = True
        Me.GesMieteA.ErrorInfo.ShowErrorMessage = False
        Me.GesMieteA.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GesMieteA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesMieteA.Location = New System.Drawing.Point(226, 66)
        Me.GesMieteA.MaxLength = 3
        Me.GesMieteA.Name = "GesMieteA"
        Me.GesMieteA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesMieteA.Size = New System.Drawing.Size(85, 21)
        Me.GesMieteA.TabIndex = 11
        Me.GesMieteA.Tag = Nothing
        Me.GesMieteA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' GesgehaltA
        ' 
        Me.GesgehaltA.DataType = GetType(Double)
        Me.GesgehaltA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesgehaltA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesgehaltA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesgehaltA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesgehaltA.EmptyAsNull = True
        Me.GesgehaltA.ErrorInfo.ShowErrorMessage = False
        Me.GesgehaltA.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GesgehaltA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesgehaltA.Location = New System.Drawing.Point(226, 39)
        Me.GesgehaltA.MaxLength = 3
        Me.GesgehaltA.Name = "GesgehaltA"
        Me.GesgehaltA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesgehaltA.Size = New System.Drawing.Size(85, 21)
        Me.GesgehaltA.TabIndex = 8
        Me.GesgehaltA.Tag = Nothing
        Me.GesgehaltA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label16
        ' 
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(226, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 13)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Ihr Anteil in €"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label11
        ' 
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(135, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Gesamt in €"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label28
        ' 
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(2, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Zinsaufwand"
        ' 
        ' Label27
        ' 
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(2, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "Pachtaufwand"
        ' 
        ' Label26
        ' 
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(2, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 13)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "Gesellschaftergehälter"
        ' 
        ' label3
        ' 
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label3.Location = New System.Drawing.Point(6, 70)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(93, 13)
        Me.label3.TabIndex = 36
        Me.label3.Text = "Jahresüberschuss"
        ' 
        ' Label5
        ' 
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Veranlagungsjahr"
        ' 
        ' combo1
        ' 
        Me.combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo1.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.combo1.FormattingEnabled = True
        Me.combo1.Items.AddRange(New Object() {"2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016"})
        Me.combo1.Location = New System.Drawing.Point(139, 14)
        Me.combo1.Name = "combo1"
        Me.combo1.Size = New System.Drawing.Size(65, 21)
        Me.combo1.TabIndex = 1
        ' 
        ' TabPage3
        ' 
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(466, 594)
        Me.TabPage3.TabIndex = 9
        Me.TabPage3.Text = "Firma II"
        Me.TabPage3.UseVisualStyleBackColor = True
        ' 
        ' GroupBox14
        ' 
        Me.GroupBox14.Controls.Add(Me.GroupBox8)
        Me.GroupBox14.Controls.Add(Me.Afa)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.Zinsaufwand)
        Me.GroupBox14.Controls.Add(Me.Zinsertrag)
        Me.GroupBox14.Controls.Add(Me.Label29)
        Me.GroupBox14.Controls.Add(Me.Label30)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(7, 86)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(303, 218)
        Me.GroupBox14.TabIndex = 45
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Zinsschranke (Optional)"
        ' 
        ' GroupBox8
        ' 
        Me.GroupBox8.Controls.Add(Me.EBITDA_Vortrag)
        Me.GroupBox8.Controls.Add(Me.Zinsvortrag)
        Me.GroupBox8.Controls.Add(Me.rb4)
        Me.GroupBox8.Controls.Add(Me.rb3)
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(9, 106)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(235, 97)
        Me.GroupBox8.TabIndex = 108
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Vorträge"
        ' 
        ' EBITDA_Vortrag
        ' 
        Me.EBITDA_Vortrag.DataType = GetType(Double)
        Me.EBITDA_Vortrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.EBITDA_Vortrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EBITDA_Vortrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.EBITDA_Vortrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EBITDA_Vortrag.EmptyAsNull = True
        Me.EBITDA_Vortrag.ErrorInfo.ShowErrorMessage = False
        Me.EBITDA_Vortrag.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.EBITDA_Vortrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.EBITDA_Vortrag.Location = New System.Drawing.Point(129, 44)
        Me.EBITDA_Vortrag.MaxLength = 3
        Me.EBITDA_Vortrag.Name = "EBITDA_Vortrag"
        Me.EBITDA_Vortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.EBITDA_Vortrag.Size = New System.Drawing.Size(85, 21)
        Me.EBITDA_Vortrag.TabIndex = 30
        Me.EBITDA_Vortrag.Tag = Nothing
        Me.EBITDA_Vortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Zinsvortrag
        ' 
        Me.Zinsvortrag.DataType = GetType(Double)
        Me.Zinsvortrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsvortrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsvortrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsvortrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsvortrag.EmptyAsNull = True
        Me.Zinsvortrag.ErrorInfo.ShowErrorMessage = False
        Me.Zinsvortrag.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Zinsvortrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsvortrag.Location = New System.Drawing.Point(129, 17)
        Me.Zinsvortrag.MaxLength = 3
        Me.Zinsvortrag.Name = "Zinsvortrag"
        Me.Zinsvortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Zinsvortrag.Size = New System.Drawing.Size(85, 21)
        Me.Zinsvortrag.TabIndex = 29
        Me.Zinsvortrag.Tag = Nothing
        Me.Zinsvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' rb4
        ' 
        Me.rb4.AutoSize = True
        Me.rb4.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.rb4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb4.Location = New System.Drawing.Point(7, 41)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(107, 17)
        Me.rb4.TabIndex = 1
        Me.rb4.TabStop = True
        Me.rb4.Text = "EBITDA - Vortrag"
        Me.rb4.UseVisualStyleBackColor = True
        ' 
        ' rb3
        ' 
        Me.rb3.AutoSize = True
        Me.rb3.Checked = True
        Me.rb3.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.rb3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb3.Location = New System.Drawing.Point(7, 18)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(80, 17)
        Me.rb3.TabIndex = 0
        Me.rb3.TabStop = True
        Me.rb3.Text = "Zinsvortrag"
        Me.rb3.UseVisualStyleBackColor = True
        ' 
        ' Afa
        ' 
        Me.Afa.DataType = GetType(Double)
        Me.Afa.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Afa.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Afa.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Afa.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Afa.EmptyAsNull = True
        Me.Afa.ErrorInfo.ShowErrorMessage = False
        Me.Afa.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Afa.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Afa.Location = New System.Drawing.Point(210, 79)
        Me.Afa.MaxLength = 3
        Me.Afa.Name = "Afa"
        Me.Afa.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Afa.Size = New System.Drawing.Size(85, 21)
        Me.Afa.TabIndex = 28
        Me.Afa.Tag = Nothing
        Me.Afa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label31
        ' 
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(6, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 13)
        Me.Label31.TabIndex = 106
        Me.Label31.Text = "Abschreibungen"
        ' 
        ' Zinsaufwand
        ' 
        Me.Zinsaufwand.DataType = GetType(Double)
        Me.Zinsaufwand.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsaufwand.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsaufwand.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsaufwand.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsaufwand.EmptyAsNull = True
        Me.Zinsaufwand.ErrorInfo.ShowErrorMessage = False
        Me.Zinsaufwand.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Zinsaufwand.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsaufwand.Location = New System.Drawing.Point(210, 52)
        Me.Zinsaufwand.MaxLength = 3
        Me.Zinsaufwand.Name = "Zinsaufwand"
        Me.Zinsaufwand.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Zinsaufwand.Size = New System.Drawing.Size(85, 21)
        Me.Zinsaufwand.TabIndex = 27
        Me.Zinsaufwand.Tag = Nothing
        Me.Zinsaufwand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Zinsertrag
        ' 
        Me.Zinsertrag.DataType = GetType(Double)
        Me.Zinsertrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsertrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsertrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsertrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsertrag.EmptyAsNull = True
        Me.Zinsertrag.ErrorInfo.ShowErrorMessage = False
        Me.Zinsertrag.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Zinsertrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsertrag.Location = New System.Drawing.Point(210, 25)
        Me.Zinsertrag.MaxLength = 3
        Me.Zinsertrag.Name = "Zinsertrag"
        Me.Zinsertrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Zinsertrag.Size = New System.Drawing.Size(85, 21)
        Me.Zinsertrag.TabIndex = 26
        Me.Zinsertrag.Tag = Nothing
        Me.Zinsertrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label29
        ' 
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 104
        Me.Label29.Text = "Zinserträge"
        ' 
        ' Label30
        ' 
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(196, 13)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "Zinsaufwand (ohne Gesellschafterdarl.)"
        ' 
        ' GroupBox12
        ' 
        Me.GroupBox12.Controls.Add(Me.AusschüttungEuro)
        Me.GroupBox12.Controls.Add(Me.AusschüttungProz)
        Me.GroupBox12.Controls.Add(Me.RadioButton2)
        Me.GroupBox12.Controls.Add(Me.RadioButton1)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.GroupBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(304, 74)
        Me.GroupBox12.TabIndex = 44
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Gewinnausschüttung"
        ' 
        ' AusschüttungEuro
        ' 
        Me.AusschüttungEuro.DataType = GetType(Double)
        Me.AusschüttungEuro.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.AusschüttungEuro.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungEuro.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.AusschüttungEuro.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungEuro.EmptyAsNull = True
        Me.AusschüttungEuro.ErrorInfo.ShowErrorMessage = False
        Me.AusschüttungEuro.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.AusschüttungEuro.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.AusschüttungEuro.Location = New System.Drawing.Point(211, 40)
        Me.AusschüttungEuro.MaxLength = 3
        Me.AusschüttungEuro.Name = "AusschüttungEuro"
        Me.AusschüttungEuro.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AusschüttungEuro.Size = New System.Drawing.Size(85, 21)
        Me.AusschüttungEuro.TabIndex = 18
        Me.AusschüttungEuro.Tag = Nothing
        Me.AusschüttungEuro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' AusschüttungProz
        ' 
        Me.AusschüttungProz.DataType = GetType(Double)
        Me.AusschüttungProz.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.AusschüttungProz.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungProz.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.AusschüttungProz.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungProz.EmptyAsNull = True
        Me.AusschüttungProz.ErrorInfo.ShowErrorMessage = False
        Me.AusschüttungProz.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.AusschüttungProz.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.AusschüttungProz.Location = New System.Drawing.Point(211, 13)
        Me.AusschüttungProz.MaxLength = 3
        Me.AusschüttungProz.Name = "AusschüttungProz"
        Me.AusschüttungProz.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AusschüttungProz.Size = New System.Drawing.Size(85, 21)
        Me.AusschüttungProz.TabIndex = 16
        Me.AusschüttungProz.Tag = Nothing
        Me.AusschüttungProz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' RadioButton2
        ' 
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(6, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Angabe in €"
        Me.RadioButton2.UseVisualStyleBackColor = True
        ' 
        ' RadioButton1
        ' 
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(6, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(199, 17)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Angabe in % vom Jahresüberschuss"
        Me.RadioButton1.UseVisualStyleBackColor = True
        ' 
        ' TabPage5
        ' 
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.HinzuIIKap)
        Me.TabPage5.Controls.Add(Me.Label97)
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.HinzuII)
        Me.TabPage5.Controls.Add(Me.Label56)
        Me.TabPage5.Controls.Add(Me.sonstigeHinzu)
        Me.TabPage5.Controls.Add(Me.H8E)
        Me.TabPage5.Controls.Add(Me.Label57)
        Me.TabPage5.Controls.Add(Me.Label58)
        Me.TabPage5.Controls.Add(Me.H1)
        Me.TabPage5.Controls.Add(Me.HinzuI)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Zwi1)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Zinsfreibetrag)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.SummeH1)
        Me.TabPage5.Controls.Add(Me.Label38)
    End Sub
End Class
