Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        '
        'Label120
        '
        Me.Label120.Name = "Label120"
        '
        'gboxTestConf4
        '
        resources.ApplyResources(Me.gboxTestConf4, "gboxTestConf4")
        Me.gboxTestConf4.Controls.Add(Me.PictureBoxOverRangeCanale4)
        Me.gboxTestConf4.Controls.Add(Me.Label47)
        Me.gboxTestConf4.Controls.Add(Me.TextBoxGiuntofreddo4)
        Me.gboxTestConf4.Controls.Add(Me.Label61)
        Me.gboxTestConf4.Controls.Add(Me.TextBoxMisuraFloat4)
        Me.gboxTestConf4.Controls.Add(Me.Label63)
        Me.gboxTestConf4.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf4.Name = "gboxTestConf4"
        Me.gboxTestConf4.TabStop = False
        '
        'PictureBoxOverRangeCanale4
        '
        resources.ApplyResources(Me.PictureBoxOverRangeCanale4, "PictureBoxOverRangeCanale4")
        Me.PictureBoxOverRangeCanale4.BackgroundImage = My.Resources.led_spento
        Me.PictureBoxOverRangeCanale4.Name = "PictureBoxOverRangeCanale4"
        Me.PictureBoxOverRangeCanale4.TabStop = False
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'TextBoxGiuntofreddo4
        '
        resources.ApplyResources(Me.TextBoxGiuntofreddo4, "TextBoxGiuntofreddo4")
        Me.TextBoxGiuntofreddo4.Name = "TextBoxGiuntofreddo4"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'TextBoxMisuraFloat4
        '
        resources.ApplyResources(Me.TextBoxMisuraFloat4, "TextBoxMisuraFloat4")
        Me.TextBoxMisuraFloat4.Name = "TextBoxMisuraFloat4"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        '
        'gboxTestConf3
        '
        resources.ApplyResources(Me.gboxTestConf3, "gboxTestConf3")
        Me.gboxTestConf3.Controls.Add(Me.PictureBoxOverRangeCanale3)
        Me.gboxTestConf3.Controls.Add(Me.Label68)
        Me.gboxTestConf3.Controls.Add(Me.TextBoxGiuntofreddo3)
        Me.gboxTestConf3.Controls.Add(Me.Label69)
        Me.gboxTestConf3.Controls.Add(Me.TextBoxMisuraFloat3)
        Me.gboxTestConf3.Controls.Add(Me.Label72)
        Me.gboxTestConf3.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf3.Name = "gboxTestConf3"
        Me.gboxTestConf3.TabStop = False
        '
        'PictureBoxOverRangeCanale3
        '
        resources.ApplyResources(Me.PictureBoxOverRangeCanale3, "PictureBoxOverRangeCanale3")
        Me.PictureBoxOverRangeCanale3.BackgroundImage = My.Resources.led_spento
        Me.PictureBoxOverRangeCanale3.Name = "PictureBoxOverRangeCanale3"
        Me.PictureBoxOverRangeCanale3.TabStop = False
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'TextBoxGiuntofreddo3
        '
        resources.ApplyResources(Me.TextBoxGiuntofreddo3, "TextBoxGiuntofreddo3")
        Me.TextBoxGiuntofreddo3.Name = "TextBoxGiuntofreddo3"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        '
        'TextBoxMisuraFloat3
        '
        resources.ApplyResources(Me.TextBoxMisuraFloat3, "TextBoxMisuraFloat3")
        Me.TextBoxMisuraFloat3.Name = "TextBoxMisuraFloat3"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        '
        'gboxTestConf2
        '
        resources.ApplyResources(Me.gboxTestConf2, "gboxTestConf2")
        Me.gboxTestConf2.Controls.Add(Me.PictureBoxOverRangeCanale2)
        Me.gboxTestConf2.Controls.Add(Me.Label3)
        Me.gboxTestConf2.Controls.Add(Me.TextBoxGiuntofreddo2)
        Me.gboxTestConf2.Controls.Add(Me.Label4)
        Me.gboxTestConf2.Controls.Add(Me.TextBoxMisuraFloat2)
        Me.gboxTestConf2.Controls.Add(Me.Label16)
        Me.gboxTestConf2.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf2.Name = "gboxTestConf2"
        Me.gboxTestConf2.TabStop = False
        '
        'PictureBoxOverRangeCanale2
        '
        resources.ApplyResources(Me.PictureBoxOverRangeCanale2, "PictureBoxOverRangeCanale2")
        Me.PictureBoxOverRangeCanale2.BackgroundImage = My.Resources.led_spento
        Me.PictureBoxOverRangeCanale2.Name = "PictureBoxOverRangeCanale2"
        Me.PictureBoxOverRangeCanale2.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'TextBoxGiuntofreddo2
        '
        resources.ApplyResources(Me.TextBoxGiuntofreddo2, "TextBoxGiuntofreddo2")
        Me.TextBoxGiuntofreddo2.Name = "TextBoxGiuntofreddo2"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'TextBoxMisuraFloat2
        '
        resources.ApplyResources(Me.TextBoxMisuraFloat2, "TextBoxMisuraFloat2")
        Me.TextBoxMisuraFloat2.Name = "TextBoxMisuraFloat2"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'pBarReading
        '
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 35
        '
        'gboxTestConf1
        '
        resources.ApplyResources(Me.gboxTestConf1, "gboxTestConf1")
        Me.gboxTestConf1.Controls.Add(Me.PictureBoxOverRangeCanale1)
        Me.gboxTestConf1.Controls.Add(Me.Label87)
        Me.gboxTestConf1.Controls.Add(Me.TextBoxGiuntofreddo1)
        Me.gboxTestConf1.Controls.Add(Me.Label2)
        Me.gboxTestConf1.Controls.Add(Me.TextBoxMisuraFloat1)
        Me.gboxTestConf1.Controls.Add(Me.Label166)
        Me.gboxTestConf1.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf1.Name = "gboxTestConf1"
        Me.gboxTestConf1.TabStop = False
        '
        'PictureBoxOverRangeCanale1
        '
        resources.ApplyResources(Me.PictureBoxOverRangeCanale1, "PictureBoxOverRangeCanale1")
        Me.PictureBoxOverRangeCanale1.BackgroundImage = My.Resources.led_spento
        Me.PictureBoxOverRangeCanale1.Name = "PictureBoxOverRangeCanale1"
        Me.PictureBoxOverRangeCanale1.TabStop = False
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'TextBoxGiuntofreddo1
        '
        resources.ApplyResources(Me.TextBoxGiuntofreddo1, "TextBoxGiuntofreddo1")
        Me.TextBoxGiuntofreddo1.Name = "TextBoxGiuntofreddo1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'TextBoxMisuraFloat1
        '
        resources.ApplyResources(Me.TextBoxMisuraFloat1, "TextBoxMisuraFloat1")
        Me.TextBoxMisuraFloat1.Name = "TextBoxMisuraFloat1"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Name = "Label166"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'DratefenGroupBox18
        '
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.Controls.Add(Me.Label112)
        Me.DratefenGroupBox18.Controls.Add(Me.Label111)
        Me.DratefenGroupBox18.Controls.Add(Me.Label110)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        '
        'cmbModbusParity
        '
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        '
        'cmbModbusBaud
        '
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6"), resources.GetString("cmbModbusBaud.Items7")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        '
        'numModbusAddr
        '
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbModbusCom
        '
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage7.Controls.Add(Me.LabelModelHW)
        Me.TabPage7.Controls.Add(Me.ComboBoxRevisioneHW)
        Me.TabPage7.Controls.Add(Me.LabelNotaCJ)
        Me.TabPage7.Controls.Add(Me.Label81)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCjCh78)
        Me.TabPage7.Controls.Add(Me.Label77)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCjCh56)
        Me.TabPage7.Controls.Add(Me.Label70)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCjCh34)
        Me.TabPage7.Controls.Add(Me.Label62)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCjCh12)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.Label167)
        Me.TabPage7.Controls.Add(Me.Label164)
        Me.TabPage7.Controls.Add(Me.Label161)
        Me.TabPage7.Controls.Add(Me.Label159)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh8)
        Me.TabPage7.Controls.Add(Me.Label165)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh6)
        Me.TabPage7.Controls.Add(Me.Label163)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh4)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh7)
        Me.TabPage7.Controls.Add(Me.Label160)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh5)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh2)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh3)
        Me.TabPage7.Controls.Add(Me.Label158)
        Me.TabPage7.Controls.Add(Me.NumericUpDownOffsetCh1)
        Me.TabPage7.Controls.Add(Me.GroupBox43)
        Me.TabPage7.Controls.Add(Me.DratefenGroupBoxProtocol)
        Me.TabPage7.Controls.Add(Me.Label133)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'LabelModelHW
        '
        resources.ApplyResources(Me.LabelModelHW, "LabelModelHW")
        Me.LabelModelHW.ForeColor = System.Drawing.Color.White
        Me.LabelModelHW.Name = "LabelModelHW"
        '
        'ComboBoxRevisioneHW
        '
        resources.ApplyResources(Me.ComboBoxRevisioneHW, "ComboBoxRevisioneHW")
        Me.ComboBoxRevisioneHW.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxRevisioneHW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRevisioneHW.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRevisioneHW.FormattingEnabled = True
        Me.ComboBoxRevisioneHW.Items.AddRange(New Object() {resources.GetString("ComboBoxRevisioneHW.Items"), resources.GetString("ComboBoxRevisioneHW.Items1")})
        Me.ComboBoxRevisioneHW.Name = "ComboBoxRevisioneHW"
        '
        'LabelNotaCJ
        '
        resources.ApplyResources(Me.LabelNotaCJ, "LabelNotaCJ")
        Me.LabelNotaCJ.ForeColor = System.Drawing.Color.White
        Me.LabelNotaCJ.Name = "LabelNotaCJ"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'NumericUpDownOffsetCjCh78
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCjCh78, "NumericUpDownOffsetCjCh78")
        Me.NumericUpDownOffsetCjCh78.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCjCh78.DecimalPlaces = 2
        Me.NumericUpDownOffsetCjCh78.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCjCh78.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCjCh78.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCjCh78.Name = "NumericUpDownOffsetCjCh78"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        '
        'NumericUpDownOffsetCjCh56
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCjCh56, "NumericUpDownOffsetCjCh56")
        Me.NumericUpDownOffsetCjCh56.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCjCh56.DecimalPlaces = 2
        Me.NumericUpDownOffsetCjCh56.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCjCh56.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCjCh56.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCjCh56.Name = "NumericUpDownOffsetCjCh56"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        '
        'NumericUpDownOffsetCjCh34
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCjCh34, "NumericUpDownOffsetCjCh34")
        Me.NumericUpDownOffsetCjCh34.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCjCh34.DecimalPlaces = 2
        Me.NumericUpDownOffsetCjCh34.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCjCh34.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCjCh34.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCjCh34.Name = "NumericUpDownOffsetCjCh34"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'NumericUpDownOffsetCjCh12
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCjCh12, "NumericUpDownOffsetCjCh12")
        Me.NumericUpDownOffsetCjCh12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCjCh12.DecimalPlaces = 2
        Me.NumericUpDownOffsetCjCh12.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCjCh12.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCjCh12.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCjCh12.Name = "NumericUpDownOffsetCjCh12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Name = "Label167"
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Name = "Label164"
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Name = "Label161"
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Name = "Label159"
        '
        'NumericUpDownOffsetCh8
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh8, "NumericUpDownOffsetCh8")
        Me.NumericUpDownOffsetCh8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh8.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh8.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh8.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh8.Name = "NumericUpDownOffsetCh8"
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Name = "Label165"
        '
        'NumericUpDownOffsetCh6
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh6, "NumericUpDownOffsetCh6")
        Me.NumericUpDownOffsetCh6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh6.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh6.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh6.Name = "NumericUpDownOffsetCh6"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Name = "Label163"
        '
        'NumericUpDownOffsetCh4
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh4, "NumericUpDownOffsetCh4")
        Me.NumericUpDownOffsetCh4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh4.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh4.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh4.Name = "NumericUpDownOffsetCh4"
        '
        'NumericUpDownOffsetCh7
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh7, "NumericUpDownOffsetCh7")
        Me.NumericUpDownOffsetCh7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh7.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh7.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh7.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh7.Name = "NumericUpDownOffsetCh7"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Name = "Label160"
        '
        'NumericUpDownOffsetCh5
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh5, "NumericUpDownOffsetCh5")
        Me.NumericUpDownOffsetCh5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh5.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh5.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh5.Name = "NumericUpDownOffsetCh5"
        '
        'NumericUpDownOffsetCh2
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh2, "NumericUpDownOffsetCh2")
        Me.NumericUpDownOffsetCh2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh2.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh2.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh2.Name = "NumericUpDownOffsetCh2"
        '
        'NumericUpDownOffsetCh3
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh3, "NumericUpDownOffsetCh3")
        Me.NumericUpDownOffsetCh3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh3.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh3.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh3.Name = "NumericUpDownOffsetCh3"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Name = "Label158"
        '
        'NumericUpDownOffsetCh1
        '
        resources.ApplyResources(Me.NumericUpDownOffsetCh1, "NumericUpDownOffsetCh1")
        Me.NumericUpDownOffsetCh1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOffsetCh1.DecimalPlaces = 2
        Me.NumericUpDownOffsetCh1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOffsetCh1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownOffsetCh1.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCh1.Name = "NumericUpDownOffsetCh1"
        '
        'GroupBox43
        '
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.Controls.Add(Me.Label148)
        Me.GroupBox43.Controls.Add(Me.cmbMBon)
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.TabStop = False
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Name = "Label148"
        '
        'cmbMBon
        '
        resources.ApplyResources(Me.cmbMBon, "cmbMBon")
        Me.cmbMBon.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbMBon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMBon.ForeColor = System.Drawing.Color.Black
        Me.cmbMBon.FormattingEnabled = True
        Me.cmbMBon.Items.AddRange(New Object() {resources.GetString("cmbMBon.Items"), resources.GetString("cmbMBon.Items1")})
        Me.cmbMBon.Name = "cmbMBon"
        '
        'DratefenGroupBoxProtocol
        '
        resources.ApplyResources(Me.DratefenGroupBoxProtocol, "DratefenGroupBoxProtocol")
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label89)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewParity)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusNewAddr)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewBaud)
        Me.DratefenGroupBoxProtocol.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBoxProtocol.Name = "DratefenGroupBoxProtocol"
        Me.DratefenGroupBoxProtocol.TabStop = False
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'ComboBoxNewParity
        '
        resources.ApplyResources(Me.ComboBoxNewParity, "ComboBoxNewParity")
        Me.ComboBoxNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewParity.FormattingEnabled = True
        Me.ComboBoxNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxNewParity.Items"), resources.GetString("ComboBoxNewParity.Items1"), resources.GetString("ComboBoxNewParity.Items2")})
        Me.ComboBoxNewParity.Name = "ComboBoxNewParity"
        '
        'NumericUpDownModbusNewAddr
        '
        resources.ApplyResources(Me.NumericUpDownModbusNewAddr, "NumericUpDownModbusNewAddr")
        Me.NumericUpDownModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Name = "NumericUpDownModbusNewAddr"
        Me.NumericUpDownModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Name = "Label138"
        '
        'ComboBoxNewBaud
        '
        resources.ApplyResources(Me.ComboBoxNewBaud, "ComboBoxNewBaud")
        Me.ComboBoxNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewBaud.FormattingEnabled = True
        Me.ComboBoxNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxNewBaud.Items"), resources.GetString("ComboBoxNewBaud.Items1"), resources.GetString("ComboBoxNewBaud.Items2"), resources.GetString("ComboBoxNewBaud.Items3"), resources.GetString("ComboBoxNewBaud.Items4"), resources.GetString("ComboBoxNewBaud.Items5"), resources.GetString("ComboBoxNewBaud.Items6"), resources.GetString("ComboBoxNewBaud.Items7")})
        Me.ComboBoxNewBaud.Name = "ComboBoxNewBaud"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'TabPage5
        '
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage5.Controls.Add(Me.DratefenGroupBox6)
        Me.TabPage5.Controls.Add(Me.DratefenGroupBox7)
        Me.TabPage5.Controls.Add(Me.Label156)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox6
        '
        resources.ApplyResources(Me.DratefenGroupBox6, "DratefenGroupBox6")
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxVelocitaCanale8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label1)
        Me.DratefenGroupBox6.Controls.Add(Me.Label43)
        Me.DratefenGroupBox6.Controls.Add(Me.NumericUpDownValSicurezza8)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxGuasto8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label60)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxTipoIn8)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxFiltro8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label65)
        Me.DratefenGroupBox6.Controls.Add(Me.Label66)
        Me.DratefenGroupBox6.Controls.Add(Me.Label67)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxCJ8)
        Me.DratefenGroupBox6.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox6.Name = "DratefenGroupBox6"
        Me.DratefenGroupBox6.TabStop = False
        '
        'ComboBoxVelocitaCanale8
        '
        resources.ApplyResources(Me.ComboBoxVelocitaCanale8, "ComboBoxVelocitaCanale8")
        Me.ComboBoxVelocitaCanale8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale8.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale8.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale8.Items"), resources.GetString("ComboBoxVelocitaCanale8.Items1"), resources.GetString("ComboBoxVelocitaCanale8.Items2"), resources.GetString("ComboBoxVelocitaCanale8.Items3"), resources.GetString("ComboBoxVelocitaCanale8.Items4")})
        Me.ComboBoxVelocitaCanale8.Name = "ComboBoxVelocitaCanale8"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'NumericUpDownValSicurezza8
        '
        resources.ApplyResources(Me.NumericUpDownValSicurezza8, "NumericUpDownValSicurezza8")
        Me.NumericUpDownValSicurezza8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza8.Name = "NumericUpDownValSicurezza8"
        '
        'ComboBoxGuasto8
        '
        resources.ApplyResources(Me.ComboBoxGuasto8, "ComboBoxGuasto8")
        Me.ComboBoxGuasto8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto8.FormattingEnabled = True
        Me.ComboBoxGuasto8.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto8.Items"), resources.GetString("ComboBoxGuasto8.Items1")})
        Me.ComboBoxGuasto8.Name = "ComboBoxGuasto8"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'ComboBoxTipoIn8
        '
        resources.ApplyResources(Me.ComboBoxTipoIn8, "ComboBoxTipoIn8")
        Me.ComboBoxTipoIn8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn8.FormattingEnabled = True
        Me.ComboBoxTipoIn8.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn8.Items"), resources.GetString("ComboBoxTipoIn8.Items1"), resources.GetString("ComboBoxTipoIn8.Items2"), resources.GetString("ComboBoxTipoIn8.Items3"), resources.GetString("ComboBoxTipoIn8.Items4"), resources.GetString("ComboBoxTipoIn8.Items5"), resources.GetString("ComboBoxTipoIn8.Items6"), resources.GetString("ComboBoxTipoIn8.Items7"), resources.GetString("ComboBoxTipoIn8.Items8"), resources.GetString("ComboBoxTipoIn8.Items9"), resources.GetString("ComboBoxTipoIn8.Items10")})
        Me.ComboBoxTipoIn8.Name = "ComboBoxTipoIn8"
        '
        'ComboBoxFiltro8
        '
        resources.ApplyResources(Me.ComboBoxFiltro8, "ComboBoxFiltro8")
        Me.ComboBoxFiltro8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro8.FormattingEnabled = True
        Me.ComboBoxFiltro8.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro8.Items"), resources.GetString("ComboBoxFiltro8.Items1")})
        Me.ComboBoxFiltro8.Name = "ComboBoxFiltro8"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        '
        'ComboBoxCJ8
        '
        resources.ApplyResources(Me.ComboBoxCJ8, "ComboBoxCJ8")
        Me.ComboBoxCJ8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ8.FormattingEnabled = True
        Me.ComboBoxCJ8.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ8.Items"), resources.GetString("ComboBoxCJ8.Items1")})
        Me.ComboBoxCJ8.Name = "ComboBoxCJ8"
        '
        'DratefenGroupBox7
        '
        resources.ApplyResources(Me.DratefenGroupBox7, "DratefenGroupBox7")
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxVelocitaCanale7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label86)
        Me.DratefenGroupBox7.Controls.Add(Me.Label88)
        Me.DratefenGroupBox7.Controls.Add(Me.NumericUpDownValSicurezza7)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxGuasto7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label151)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxTipoIn7)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxFiltro7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label153)
        Me.DratefenGroupBox7.Controls.Add(Me.Label154)
        Me.DratefenGroupBox7.Controls.Add(Me.Label155)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxCJ7)
        Me.DratefenGroupBox7.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox7.Name = "DratefenGroupBox7"
        Me.DratefenGroupBox7.TabStop = False
        '
        'ComboBoxVelocitaCanale7
        '
        resources.ApplyResources(Me.ComboBoxVelocitaCanale7, "ComboBoxVelocitaCanale7")
        Me.ComboBoxVelocitaCanale7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale7.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale7.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale7.Items"), resources.GetString("ComboBoxVelocitaCanale7.Items1"), resources.GetString("ComboBoxVelocitaCanale7.Items2"), resources.GetString("ComboBoxVelocitaCanale7.Items3"), resources.GetString("ComboBoxVelocitaCanale7.Items4")})
        Me.ComboBoxVelocitaCanale7.Name = "ComboBoxVelocitaCanale7"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        '
        'NumericUpDownValSicurezza7
        '
        resources.ApplyResources(Me.NumericUpDownValSicurezza7, "NumericUpDownValSicurezza7")
        Me.NumericUpDownValSicurezza7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza7.Name = "NumericUpDownValSicurezza7"
        '
        'ComboBoxGuasto7
        '
        resources.ApplyResources(Me.ComboBoxGuasto7, "ComboBoxGuasto7")
        Me.ComboBoxGuasto7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto7.FormattingEnabled = True
        Me.ComboBoxGuasto7.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto7.Items"), resources.GetString("ComboBoxGuasto7.Items1")})
        Me.ComboBoxGuasto7.Name = "ComboBoxGuasto7"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Name = "Label151"
        '
        'ComboBoxTipoIn7
        '
        resources.ApplyResources(Me.ComboBoxTipoIn7, "ComboBoxTipoIn7")
        Me.ComboBoxTipoIn7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn7.FormattingEnabled = True
        Me.ComboBoxTipoIn7.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn7.Items"), resources.GetString("ComboBoxTipoIn7.Items1"), resources.GetString("ComboBoxTipoIn7.Items2"), resources.GetString("ComboBoxTipoIn7.Items3"), resources.GetString("ComboBoxTipoIn7.Items4"), resources.GetString("ComboBoxTipoIn7.Items5"), resources.GetString("ComboBoxTipoIn7.Items6"), resources.GetString("ComboBoxTipoIn7.Items7"), resources.GetString("ComboBoxTipoIn7.Items8"), resources.GetString("ComboBoxTipoIn7.Items9"), resources.GetString("ComboBoxTipoIn7.Items10")})
        Me.ComboBoxTipoIn7.Name = "ComboBoxTipoIn7"
        '
        'ComboBoxFiltro7
        '
        resources.ApplyResources(Me.ComboBoxFiltro7, "ComboBoxFiltro7")
        Me.ComboBoxFiltro7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro7.FormattingEnabled = True
        Me.ComboBoxFiltro7.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro7.Items"), resources.GetString("ComboBoxFiltro7.Items1")})
        Me.ComboBoxFiltro7.Name = "ComboBoxFiltro7"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Name = "Label153"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Name = "Label154"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Name = "Label155"
        '
        'ComboBoxCJ7
        '
        resources.ApplyResources(Me.ComboBoxCJ7, "ComboBoxCJ7")
        Me.ComboBoxCJ7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ7.FormattingEnabled = True
        Me.ComboBoxCJ7.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ7.Items"), resources.GetString("ComboBoxCJ7.Items1")})
        Me.ComboBoxCJ7.Name = "ComboBoxCJ7"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Name = "Label156"
        '
        'TabPage6
        '
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.DratefenGroupBox8)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        '
        'DratefenGroupBox8
        '
        resources.ApplyResources(Me.DratefenGroupBox8, "DratefenGroupBox8")
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxTipoMorsetti)
        Me.DratefenGroupBox8.Controls.Add(Me.Label121)
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxTipoFloatingPoint)
        Me.DratefenGroupBox8.Controls.Add(Me.Label71)
        Me.DratefenGroupBox8.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox8.Name = "DratefenGroupBox8"
        Me.DratefenGroupBox8.TabStop = False
        '
        'ComboBoxTipoMorsetti
        '
        resources.ApplyResources(Me.ComboBoxTipoMorsetti, "ComboBoxTipoMorsetti")
        Me.ComboBoxTipoMorsetti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoMorsetti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoMorsetti.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoMorsetti.FormattingEnabled = True
        Me.ComboBoxTipoMorsetti.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoMorsetti.Items"), resources.GetString("ComboBoxTipoMorsetti.Items1")})
        Me.ComboBoxTipoMorsetti.Name = "ComboBoxTipoMorsetti"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        '
        'ComboBoxTipoFloatingPoint
        '
        resources.ApplyResources(Me.ComboBoxTipoFloatingPoint, "ComboBoxTipoFloatingPoint")
        Me.ComboBoxTipoFloatingPoint.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoFloatingPoint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoFloatingPoint.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoFloatingPoint.FormattingEnabled = True
        Me.ComboBoxTipoFloatingPoint.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoFloatingPoint.Items"), resources.GetString("ComboBoxTipoFloatingPoint.Items1")})
        Me.ComboBoxTipoFloatingPoint.Name = "ComboBoxTipoFloatingPoint"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        '
        'TabPage8
        '
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label176)
        Me.TabPage10.Controls.Add(Me.Label177)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Controls.Add(Me.Label180)
        Me.TabPage10.Controls.Add(Me.Label181)
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage10.Controls.Add(Me.btn_sendClone)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.pBarMult)
        Me.TabPage10.Controls.Add(Me.numAddrSendMult)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        '
        'Label175
        '
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Name = "Label176"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Name = "Label177"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Name = "Label178"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Name = "Label179"
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Name = "Label181"
        '
        'DratefenGroupBox4
        '
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox15)
        Me.DratefenGroupBox4.Controls.Add(Me.Label132)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox16)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox17)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox18)
        Me.DratefenGroupBox4.Controls.Add(Me.Label134)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox19)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox20)
        Me.DratefenGroupBox4.Controls.Add(Me.Label135)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox21)
        Me.DratefenGroupBox4.Controls.Add(Me.Label140)
        Me.DratefenGroupBox4.Controls.Add(Me.Label141)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox23)
        Me.DratefenGroupBox4.Controls.Add(Me.Label142)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox24)
        Me.DratefenGroupBox4.Controls.Add(Me.Label143)
        Me.DratefenGroupBox4.Controls.Add(Me.Label144)
        Me.DratefenGroupBox4.Controls.Add(Me.Label145)
        Me.DratefenGroupBox4.Controls.Add(Me.Label146)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox22)
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'PictureBox15
        '
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Name = "Label132"
        '
        'PictureBox16
        '
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Name = "Label134"
        '
        'PictureBox19
        '
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Name = "Label135"
        '
        'PictureBox21
        '
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Name = "Label141"
        '
        'PictureBox23
        '
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Name = "Label142"
        '
        'PictureBox24
        '
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Name = "Label143"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Name = "Label145"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Name = "Label146"
        '
        'PictureBox22
        '
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.BackgroundImage = My.Resources.dip_generic_off
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'btn_sendClone
        '
        resources.ApplyResources(Me.btn_sendClone, "btn_sendClone")
        Me.btn_sendClone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn_sendClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sendClone.Image = My.Resources.invia_a_Z_trasp
        Me.btn_sendClone.Name = "btn_sendClone"
        Me.btn_sendClone.UseVisualStyleBackColor = False
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Name = "Label169"
        '
        'pBarMult
        '
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
        '
        'numAddrSendMult
        '
        resources.ApplyResources(Me.numAddrSendMult, "numAddrSendMult")
        Me.numAddrSendMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numAddrSendMult.ForeColor = System.Drawing.Color.Black
        Me.numAddrSendMult.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numAddrSendMult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAddrSendMult.Name = "numAddrSendMult"
        Me.numAddrSendMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage11
        '
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage32
        '
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        Me.TabPage13.Name = "TabPage13"
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})

    End Sub

End Class
