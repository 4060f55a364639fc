Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.ComboBoxTipoIn2.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn2.Items"), resources.GetString("ComboBoxTipoIn2.Items1"), resources.GetString("ComboBoxTipoIn2.Items2"), resources.GetString("ComboBoxTipoIn2.Items3"), resources.GetString("ComboBoxTipoIn2.Items4"), resources.GetString("ComboBoxTipoIn2.Items5"), resources.GetString("ComboBoxTipoIn2.Items6"), resources.GetString("ComboBoxTipoIn2.Items7"), resources.GetString("ComboBoxTipoIn2.Items8"), resources.GetString("ComboBoxTipoIn2.Items9"), resources.GetString("ComboBoxTipoIn2.Items10")})
        Me.ComboBoxTipoIn2.Name = "ComboBoxTipoIn2"
        resources.ApplyResources(Me.ComboBoxFiltro2, "ComboBoxFiltro2")
        Me.ComboBoxFiltro2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro2.FormattingEnabled = True
        Me.ComboBoxFiltro2.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro2.Items"), resources.GetString("ComboBoxFiltro2.Items1")})
        Me.ComboBoxFiltro2.Name = "ComboBoxFiltro2"
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        resources.ApplyResources(Me.ComboBoxCJ2, "ComboBoxCJ2")
        Me.ComboBoxCJ2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ2.FormattingEnabled = True
        Me.ComboBoxCJ2.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ2.Items"), resources.GetString("ComboBoxCJ2.Items1")})
        Me.ComboBoxCJ2.Name = "ComboBoxCJ2"
        resources.ApplyResources(Me.DratefenGroupBox11, "DratefenGroupBox11")
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxVelocitaCanale1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label84)
        Me.DratefenGroupBox11.Controls.Add(Me.Label95)
        Me.DratefenGroupBox11.Controls.Add(Me.NumericUpDownValSicurezza1)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxGuasto1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label99)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxTipoIn1)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxFiltro1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label114)
        Me.DratefenGroupBox11.Controls.Add(Me.Label130)
        Me.DratefenGroupBox11.Controls.Add(Me.Label147)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxCJ1)
        Me.DratefenGroupBox11.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox11.Name = "DratefenGroupBox11"
        Me.DratefenGroupBox11.TabStop = False
        resources.ApplyResources(Me.ComboBoxVelocitaCanale1, "ComboBoxVelocitaCanale1")
        Me.ComboBoxVelocitaCanale1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale1.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale1.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale1.Items"), resources.GetString("ComboBoxVelocitaCanale1.Items1"), resources.GetString("ComboBoxVelocitaCanale1.Items2"), resources.GetString("ComboBoxVelocitaCanale1.Items3"), resources.GetString("ComboBoxVelocitaCanale1.Items4")})
        Me.ComboBoxVelocitaCanale1.Name = "ComboBoxVelocitaCanale1"
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        resources.ApplyResources(Me.NumericUpDownValSicurezza1, "NumericUpDownValSicurezza1")
        Me.NumericUpDownValSicurezza1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza1.Name = "NumericUpDownValSicurezza1"
        resources.ApplyResources(Me.ComboBoxGuasto1, "ComboBoxGuasto1")
        Me.ComboBoxGuasto1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto1.FormattingEnabled = True
        Me.ComboBoxGuasto1.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto1.Items"), resources.GetString("ComboBoxGuasto1.Items1")})
        Me.ComboBoxGuasto1.Name = "ComboBoxGuasto1"
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Name = "Label99"
        resources.ApplyResources(Me.ComboBoxTipoIn1, "ComboBoxTipoIn1")
        Me.ComboBoxTipoIn1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn1.FormattingEnabled = True
        Me.ComboBoxTipoIn1.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn1.Items"), resources.GetString("ComboBoxTipoIn1.Items1"), resources.GetString("ComboBoxTipoIn1.Items2"), resources.GetString("ComboBoxTipoIn1.Items3"), resources.GetString("ComboBoxTipoIn1.Items4"), resources.GetString("ComboBoxTipoIn1.Items5"), resources.GetString("ComboBoxTipoIn1.Items6"), resources.GetString("ComboBoxTipoIn1.Items7"), resources.GetString("ComboBoxTipoIn1.Items8"), resources.GetString("ComboBoxTipoIn1.Items9"), resources.GetString("ComboBoxTipoIn1.Items10")})
        Me.ComboBoxTipoIn1.Name = "ComboBoxTipoIn1"
        resources.ApplyResources(Me.ComboBoxFiltro1, "ComboBoxFiltro1")
        Me.ComboBoxFiltro1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro1.FormattingEnabled = True
        Me.ComboBoxFiltro1.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro1.Items"), resources.GetString("ComboBoxFiltro1.Items1")})
        Me.ComboBoxFiltro1.Name = "ComboBoxFiltro1"
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        resources.ApplyResources(Me.ComboBoxCJ1, "ComboBoxCJ1")
        Me.ComboBoxCJ1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ1.FormattingEnabled = True
        Me.ComboBoxCJ1.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ1.Items"), resources.GetString("ComboBoxCJ1.Items1")})
        Me.ComboBoxCJ1.Name = "ComboBoxCJ1"
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Name = "Label157"
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox5)
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox10)
        Me.TabPage3.Controls.Add(Me.Label129)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxVelocitaCanale4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label14)
        Me.DratefenGroupBox5.Controls.Add(Me.Label41)
        Me.DratefenGroupBox5.Controls.Add(Me.NumericUpDownValSicurezza4)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxGuasto4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label48)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxTipoIn4)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxFiltro4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label54)
        Me.DratefenGroupBox5.Controls.Add(Me.Label64)
        Me.DratefenGroupBox5.Controls.Add(Me.Label85)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxCJ4)
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        resources.ApplyResources(Me.ComboBoxVelocitaCanale4, "ComboBoxVelocitaCanale4")
        Me.ComboBoxVelocitaCanale4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale4.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale4.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale4.Items"), resources.GetString("ComboBoxVelocitaCanale4.Items1"), resources.GetString("ComboBoxVelocitaCanale4.Items2"), resources.GetString("ComboBoxVelocitaCanale4.Items3"), resources.GetString("ComboBoxVelocitaCanale4.Items4")})
        Me.ComboBoxVelocitaCanale4.Name = "ComboBoxVelocitaCanale4"
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        resources.ApplyResources(Me.NumericUpDownValSicurezza4, "NumericUpDownValSicurezza4")
        Me.NumericUpDownValSicurezza4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza4.Name = "NumericUpDownValSicurezza4"
        resources.ApplyResources(Me.ComboBoxGuasto4, "ComboBoxGuasto4")
        Me.ComboBoxGuasto4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto4.FormattingEnabled = True
        Me.ComboBoxGuasto4.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto4.Items"), resources.GetString("ComboBoxGuasto4.Items1")})
        Me.ComboBoxGuasto4.Name = "ComboBoxGuasto4"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        resources.ApplyResources(Me.ComboBoxTipoIn4, "ComboBoxTipoIn4")
        Me.ComboBoxTipoIn4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn4.FormattingEnabled = True
        Me.ComboBoxTipoIn4.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn4.Items"), resources.GetString("ComboBoxTipoIn4.Items1"), resources.GetString("ComboBoxTipoIn4.Items2"), resources.GetString("ComboBoxTipoIn4.Items3"), resources.GetString("ComboBoxTipoIn4.Items4"), resources.GetString("ComboBoxTipoIn4.Items5"), resources.GetString("ComboBoxTipoIn4.Items6"), resources.GetString("ComboBoxTipoIn4.Items7"), resources.GetString("ComboBoxTipoIn4.Items8"), resources.GetString("ComboBoxTipoIn4.Items9"), resources.GetString("ComboBoxTipoIn4.Items10")})
        Me.ComboBoxTipoIn4.Name = "ComboBoxTipoIn4"
        resources.ApplyResources(Me.ComboBoxFiltro4, "ComboBoxFiltro4")
        Me.ComboBoxFiltro4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro4.FormattingEnabled = True
        Me.ComboBoxFiltro4.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro4.Items"), resources.GetString("ComboBoxFiltro4.Items1")})
        Me.ComboBoxFiltro4.Name = "ComboBoxFiltro4"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Name = "Label85"
        resources.ApplyResources(Me.ComboBoxCJ4, "ComboBoxCJ4")
        Me.ComboBoxCJ4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ4.FormattingEnabled = True
        Me.ComboBoxCJ4.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ4.Items"), resources.GetString("ComboBoxCJ4.Items1")})
        Me.ComboBoxCJ4.Name = "ComboBoxCJ4"
        resources.ApplyResources(Me.DratefenGroupBox10, "DratefenGroupBox10")
        Me.DratefenGroupBox10.Controls.Add(Me.ComboBoxVelocitaCanale3)
        Me.DratefenGroupBox10.Controls.Add(Me.Label92)
        Me.DratefenGroupBox10.Controls.Add(Me.Label96)
        Me.DratefenGroupBox10.Controls.Add(Me.NumericUpDownValSicurezza3)
        Me.DratefenGroupBox10.Controls.Add(Me.ComboBoxGuasto3)
        Me.DratefenGroupBox10.Controls.Add(Me.Label122)
        Me.DratefenGroupBox10.Controls.Add(Me.ComboBoxTipoIn3)
        Me.DratefenGroupBox10.Controls.Add(Me.ComboBoxFiltro3)
        Me.DratefenGroupBox10.Controls.Add(Me.Label126)
        Me.DratefenGroupBox10.Controls.Add(Me.Label127)
        Me.DratefenGroupBox10.Controls.Add(Me.Label128)
        Me.DratefenGroupBox10.Controls.Add(Me.ComboBoxCJ3)
        Me.DratefenGroupBox10.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox10.Name = "DratefenGroupBox10"
        Me.DratefenGroupBox10.TabStop = False
        resources.ApplyResources(Me.ComboBoxVelocitaCanale3, "ComboBoxVelocitaCanale3")
        Me.ComboBoxVelocitaCanale3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale3.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale3.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale3.Items"), resources.GetString("ComboBoxVelocitaCanale3.Items1"), resources.GetString("ComboBoxVelocitaCanale3.Items2"), resources.GetString("ComboBoxVelocitaCanale3.Items3"), resources.GetString("ComboBoxVelocitaCanale3.Items4")})
        Me.ComboBoxVelocitaCanale3.Name = "ComboBoxVelocitaCanale3"
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        resources.ApplyResources(Me.NumericUpDownValSicurezza3, "NumericUpDownValSicurezza3")
        Me.NumericUpDownValSicurezza3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza3.Name = "NumericUpDownValSicurezza3"
        resources.ApplyResources(Me.ComboBoxGuasto3, "ComboBoxGuasto3")
        Me.ComboBoxGuasto3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto3.FormattingEnabled = True
        Me.ComboBoxGuasto3.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto3.Items"), resources.GetString("ComboBoxGuasto3.Items1")})
        Me.ComboBoxGuasto3.Name = "ComboBoxGuasto3"
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Name = "Label122"
        resources.ApplyResources(Me.ComboBoxTipoIn3, "ComboBoxTipoIn3")
        Me.ComboBoxTipoIn3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn3.FormattingEnabled = True
        Me.ComboBoxTipoIn3.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn3.Items"), resources.GetString("ComboBoxTipoIn3.Items1"), resources.GetString("ComboBoxTipoIn3.Items2"), resources.GetString("ComboBoxTipoIn3.Items3"), resources.GetString("ComboBoxTipoIn3.Items4"), resources.GetString("ComboBoxTipoIn3.Items5"), resources.GetString("ComboBoxTipoIn3.Items6"), resources.GetString("ComboBoxTipoIn3.Items7"), resources.GetString("ComboBoxTipoIn3.Items8"), resources.GetString("ComboBoxTipoIn3.Items9"), resources.GetString("ComboBoxTipoIn3.Items10")})
        Me.ComboBoxTipoIn3.Name = "ComboBoxTipoIn3"
        resources.ApplyResources(Me.ComboBoxFiltro3, "ComboBoxFiltro3")
        Me.ComboBoxFiltro3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro3.FormattingEnabled = True
        Me.ComboBoxFiltro3.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro3.Items"), resources.GetString("ComboBoxFiltro3.Items1")})
        Me.ComboBoxFiltro3.Name = "ComboBoxFiltro3"
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Name = "Label126"
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Name = "Label127"
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Name = "Label128"
        resources.ApplyResources(Me.ComboBoxCJ3, "ComboBoxCJ3")
        Me.ComboBoxCJ3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ3.FormattingEnabled = True
        Me.ComboBoxCJ3.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ3.Items"), resources.GetString("ComboBoxCJ3.Items1")})
        Me.ComboBoxCJ3.Name = "ComboBoxCJ3"
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Name = "Label129"
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage4.Controls.Add(Me.Label150)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxVelocitaCanale6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label9)
        Me.DratefenGroupBox2.Controls.Add(Me.Label15)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownValSicurezza6)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxGuasto6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label53)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxTipoIn6)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxFiltro6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label55)
        Me.DratefenGroupBox2.Controls.Add(Me.Label56)
        Me.DratefenGroupBox2.Controls.Add(Me.Label58)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxCJ6)
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        resources.ApplyResources(Me.ComboBoxVelocitaCanale6, "ComboBoxVelocitaCanale6")
        Me.ComboBoxVelocitaCanale6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale6.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale6.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale6.Items"), resources.GetString("ComboBoxVelocitaCanale6.Items1"), resources.GetString("ComboBoxVelocitaCanale6.Items2"), resources.GetString("ComboBoxVelocitaCanale6.Items3"), resources.GetString("ComboBoxVelocitaCanale6.Items4")})
        Me.ComboBoxVelocitaCanale6.Name = "ComboBoxVelocitaCanale6"
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        resources.ApplyResources(Me.NumericUpDownValSicurezza6, "NumericUpDownValSicurezza6")
        Me.NumericUpDownValSicurezza6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza6.Name = "NumericUpDownValSicurezza6"
        resources.ApplyResources(Me.ComboBoxGuasto6, "ComboBoxGuasto6")
        Me.ComboBoxGuasto6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto6.FormattingEnabled = True
        Me.ComboBoxGuasto6.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto6.Items"), resources.GetString("ComboBoxGuasto6.Items1")})
        Me.ComboBoxGuasto6.Name = "ComboBoxGuasto6"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        resources.ApplyResources(Me.ComboBoxTipoIn6, "ComboBoxTipoIn6")
        Me.ComboBoxTipoIn6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn6.FormattingEnabled = True
        Me.ComboBoxTipoIn6.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn6.Items"), resources.GetString("ComboBoxTipoIn6.Items1"), resources.GetString("ComboBoxTipoIn6.Items2"), resources.GetString("ComboBoxTipoIn6.Items3"), resources.GetString("ComboBoxTipoIn6.Items4"), resources.GetString("ComboBoxTipoIn6.Items5"), resources.GetString("ComboBoxTipoIn6.Items6"), resources.GetString("ComboBoxTipoIn6.Items7"), resources.GetString("ComboBoxTipoIn6.Items8"), resources.GetString("ComboBoxTipoIn6.Items9"), resources.GetString("ComboBoxTipoIn6.Items10")})
        Me.ComboBoxTipoIn6.Name = "ComboBoxTipoIn6"
        resources.ApplyResources(Me.ComboBoxFiltro6, "ComboBoxFiltro6")
        Me.ComboBoxFiltro6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro6.FormattingEnabled = True
        Me.ComboBoxFiltro6.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro6.Items"), resources.GetString("ComboBoxFiltro6.Items1")})
        Me.ComboBoxFiltro6.Name = "ComboBoxFiltro6"
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        resources.ApplyResources(Me.ComboBoxCJ6, "ComboBoxCJ6")
        Me.ComboBoxCJ6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ6.FormattingEnabled = True
        Me.ComboBoxCJ6.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ6.Items"), resources.GetString("ComboBoxCJ6.Items1")})
        Me.ComboBoxCJ6.Name = "ComboBoxCJ6"
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxVelocitaCanale5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label59)
        Me.DratefenGroupBox3.Controls.Add(Me.Label105)
        Me.DratefenGroupBox3.Controls.Add(Me.NumericUpDownValSicurezza5)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxGuasto5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label131)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxTipoIn5)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxFiltro5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label136)
        Me.DratefenGroupBox3.Controls.Add(Me.Label137)
        Me.DratefenGroupBox3.Controls.Add(Me.Label149)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxCJ5)
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        resources.ApplyResources(Me.ComboBoxVelocitaCanale5, "ComboBoxVelocitaCanale5")
        Me.ComboBoxVelocitaCanale5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxVelocitaCanale5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVelocitaCanale5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxVelocitaCanale5.FormattingEnabled = True
        Me.ComboBoxVelocitaCanale5.Items.AddRange(New Object() {resources.GetString("ComboBoxVelocitaCanale5.Items"), resources.GetString("ComboBoxVelocitaCanale5.Items1"), resources.GetString("ComboBoxVelocitaCanale5.Items2"), resources.GetString("ComboBoxVelocitaCanale5.Items3"), resources.GetString("ComboBoxVelocitaCanale5.Items4")})
        Me.ComboBoxVelocitaCanale5.Name = "ComboBoxVelocitaCanale5"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Name = "Label105"
        resources.ApplyResources(Me.NumericUpDownValSicurezza5, "NumericUpDownValSicurezza5")
        Me.NumericUpDownValSicurezza5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownValSicurezza5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownValSicurezza5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownValSicurezza5.Name = "NumericUpDownValSicurezza5"
        resources.ApplyResources(Me.ComboBoxGuasto5, "ComboBoxGuasto5")
        Me.ComboBoxGuasto5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxGuasto5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGuasto5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxGuasto5.FormattingEnabled = True
        Me.ComboBoxGuasto5.Items.AddRange(New Object() {resources.GetString("ComboBoxGuasto5.Items"), resources.GetString("ComboBoxGuasto5.Items1")})
        Me.ComboBoxGuasto5.Name = "ComboBoxGuasto5"
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Name = "Label131"
        resources.ApplyResources(Me.ComboBoxTipoIn5, "ComboBoxTipoIn5")
        Me.ComboBoxTipoIn5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoIn5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoIn5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoIn5.FormattingEnabled = True
        Me.ComboBoxTipoIn5.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoIn5.Items"), resources.GetString("ComboBoxTipoIn5.Items1"), resources.GetString("ComboBoxTipoIn5.Items2"), resources.GetString("ComboBoxTipoIn5.Items3"), resources.GetString("ComboBoxTipoIn5.Items4"), resources.GetString("ComboBoxTipoIn5.Items5"), resources.GetString("ComboBoxTipoIn5.Items6"), resources.GetString("ComboBoxTipoIn5.Items7"), resources.GetString("ComboBoxTipoIn5.Items8"), resources.GetString("ComboBoxTipoIn5.Items9"), resources.GetString("ComboBoxTipoIn5.Items10")})
        Me.ComboBoxTipoIn5.Name = "ComboBoxTipoIn5"
        resources.ApplyResources(Me.ComboBoxFiltro5, "ComboBoxFiltro5")
        Me.ComboBoxFiltro5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltro5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltro5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltro5.FormattingEnabled = True
        Me.ComboBoxFiltro5.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltro5.Items"), resources.GetString("ComboBoxFiltro5.Items1")})
        Me.ComboBoxFiltro5.Name = "ComboBoxFiltro5"
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Name = "Label136"
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Name = "Label137"
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Name = "Label149"
        resources.ApplyResources(Me.ComboBoxCJ5, "ComboBoxCJ5")
        Me.ComboBoxCJ5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCJ5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCJ5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCJ5.FormattingEnabled = True
        Me.ComboBoxCJ5.Items.AddRange(New Object() {resources.GetString("ComboBoxCJ5.Items"), resources.GetString("ComboBoxCJ5.Items1")})
        Me.ComboBoxCJ5.Name = "ComboBoxCJ5"
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Name = "Label150"
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.Controls.Add(Me.LabelBaud)
        Me.DratefenGroupBox1.Controls.Add(Me.LabelAddr)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr2)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr2)
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        resources.ApplyResources(Me.LabelBaud, "LabelBaud")
        Me.LabelBaud.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaud.ForeColor = System.Drawing.Color.White
        Me.LabelBaud.Name = "LabelBaud"
        resources.ApplyResources(Me.LabelAddr, "LabelAddr")
        Me.LabelAddr.BackColor = System.Drawing.Color.Transparent
        Me.LabelAddr.ForeColor = System.Drawing.Color.White
        Me.LabelAddr.Name = "LabelAddr"
        resources.ApplyResources(Me.picSwitchAddr3, "picSwitchAddr3")
        Me.picSwitchAddr3.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr3.Name = "picSwitchAddr3"
        Me.picSwitchAddr3.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr8, "labelSwitchAddr8")
        Me.labelSwitchAddr8.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr8.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr8.Name = "labelSwitchAddr8"
        resources.ApplyResources(Me.picSwitchAddr2, "picSwitchAddr2")
        Me.picSwitchAddr2.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr2.Name = "picSwitchAddr2"
        Me.picSwitchAddr2.TabStop = False
        resources.ApplyResources(Me.picSwitchAddr9, "picSwitchAddr9")
        Me.picSwitchAddr9.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr9.Name = "picSwitchAddr9"
        Me.picSwitchAddr9.TabStop = False
        resources.ApplyResources(Me.picSwitchAddr1, "picSwitchAddr1")
        Me.picSwitchAddr1.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr1.Name = "picSwitchAddr1"
        Me.picSwitchAddr1.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr7, "labelSwitchAddr7")
        Me.labelSwitchAddr7.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr7.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr7.Name = "labelSwitchAddr7"
        resources.ApplyResources(Me.picSwitchAddr10, "picSwitchAddr10")
        Me.picSwitchAddr10.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr10.Name = "picSwitchAddr10"
        Me.picSwitchAddr10.TabStop = False
        resources.ApplyResources(Me.picSwitchAddr4, "picSwitchAddr4")
        Me.picSwitchAddr4.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr4.Name = "picSwitchAddr4"
        Me.picSwitchAddr4.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr6, "labelSwitchAddr6")
        Me.labelSwitchAddr6.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr6.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr6.Name = "labelSwitchAddr6"
        resources.ApplyResources(Me.picSwitchAddr5, "picSwitchAddr5")
        Me.picSwitchAddr5.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr5.Name = "picSwitchAddr5"
        Me.picSwitchAddr5.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr9, "labelSwitchAddr9")
        Me.labelSwitchAddr9.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr9.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr9.Name = "labelSwitchAddr9"
        resources.ApplyResources(Me.picSwitchAddr6, "picSwitchAddr6")
        Me.picSwitchAddr6.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr6.Name = "picSwitchAddr6"
        Me.picSwitchAddr6.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr5, "labelSwitchAddr5")
        Me.labelSwitchAddr5.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr5.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr5.Name = "labelSwitchAddr5"
        resources.ApplyResources(Me.picSwitchAddr7, "picSwitchAddr7")
        Me.picSwitchAddr7.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr7.Name = "picSwitchAddr7"
        Me.picSwitchAddr7.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr10, "labelSwitchAddr10")
        Me.labelSwitchAddr10.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr10.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr10.Name = "labelSwitchAddr10"
        resources.ApplyResources(Me.picSwitchAddr8, "picSwitchAddr8")
        Me.picSwitchAddr8.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr8.Name = "picSwitchAddr8"
        Me.picSwitchAddr8.TabStop = False
        resources.ApplyResources(Me.labelSwitchAddr4, "labelSwitchAddr4")
        Me.labelSwitchAddr4.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr4.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr4.Name = "labelSwitchAddr4"
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        resources.ApplyResources(Me.labelSwitchAddr3, "labelSwitchAddr3")
        Me.labelSwitchAddr3.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr3.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr3.Name = "labelSwitchAddr3"
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Image = Global.EasyZ8TC.My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.torna_menu
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Image = Global.EasyZ8TC.My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.BackColor = System.Drawing.Color.Transparent
        Me.TabPage27.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Image = Global.EasyZ8TC.My.Resources.Resources.prova_conf_trasp
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Image = Global.EasyZ8TC.My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Image = Global.EasyZ8TC.My.Resources.Resources.new_conf_trasp
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.BackColor = System.Drawing.Color.Transparent
        Me.TabPage28.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Image = Global.EasyZ8TC.My.Resources.Resources.apri_da_z_trasp
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Image = Global.EasyZ8TC.My.Resources.Resources.apri_da_file_trasp
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        Me.TabPage29.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Image = Global.EasyZ8TC.My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Image = Global.EasyZ8TC.My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.gboxTestConf8)
        Me.TabPage33.Controls.Add(Me.gboxTestConf7)
        Me.TabPage33.Controls.Add(Me.gboxTestConf6)
        Me.TabPage33.Controls.Add(Me.gboxTestConf5)
        Me.TabPage33.Controls.Add(Me.gboxTestConf4)
        Me.TabPage33.Controls.Add(Me.gboxTestConf3)
        Me.TabPage33.Controls.Add(Me.gboxTestConf2)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.gboxTestConf1)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.gboxTestConf8, "gboxTestConf8")
        Me.gboxTestConf8.Controls.Add(Me.PictureBoxOverRangeCanale8)
        Me.gboxTestConf8.Controls.Add(Me.Label74)
        Me.gboxTestConf8.Controls.Add(Me.TextBoxGiuntofreddo8)
        Me.gboxTestConf8.Controls.Add(Me.Label75)
        Me.gboxTestConf8.Controls.Add(Me.TextBoxMisuraFloat8)
        Me.gboxTestConf8.Controls.Add(Me.Label78)
        Me.gboxTestConf8.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf8.Name = "gboxTestConf8"
        Me.gboxTestConf8.TabStop = False
        resources.ApplyResources(Me.PictureBoxOverRangeCanale8, "PictureBoxOverRangeCanale8")
        Me.PictureBoxOverRangeCanale8.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.led_spento
        Me.PictureBoxOverRangeCanale8.Name = "PictureBoxOverRangeCanale8"
        Me.PictureBoxOverRangeCanale8.TabStop = False
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Name = "Label74"
        resources.ApplyResources(Me.TextBoxGiuntofreddo8, "TextBoxGiuntofreddo8")
        Me.TextBoxGiuntofreddo8.Name = "TextBoxGiuntofreddo8"
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        resources.ApplyResources(Me.TextBoxMisuraFloat8, "TextBoxMisuraFloat8")
        Me.TextBoxMisuraFloat8.Name = "TextBoxMisuraFloat8"
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        resources.ApplyResources(Me.gboxTestConf7, "gboxTestConf7")
        Me.gboxTestConf7.Controls.Add(Me.PictureBoxOverRangeCanale7)
        Me.gboxTestConf7.Controls.Add(Me.Label80)
        Me.gboxTestConf7.Controls.Add(Me.TextBoxGiuntofreddo7)
        Me.gboxTestConf7.Controls.Add(Me.Label82)
        Me.gboxTestConf7.Controls.Add(Me.TextBoxMisuraFloat7)
        Me.gboxTestConf7.Controls.Add(Me.Label90)
        Me.gboxTestConf7.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf7.Name = "gboxTestConf7"
        Me.gboxTestConf7.TabStop = False
        resources.ApplyResources(Me.PictureBoxOverRangeCanale7, "PictureBoxOverRangeCanale7")
        Me.PictureBoxOverRangeCanale7.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.led_spento
        Me.PictureBoxOverRangeCanale7.Name = "PictureBoxOverRangeCanale7"
        Me.PictureBoxOverRangeCanale7.TabStop = False
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        resources.ApplyResources(Me.TextBoxGiuntofreddo7, "TextBoxGiuntofreddo7")
        Me.TextBoxGiuntofreddo7.Name = "TextBoxGiuntofreddo7"
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        resources.ApplyResources(Me.TextBoxMisuraFloat7, "TextBoxMisuraFloat7")
        Me.TextBoxMisuraFloat7.Name = "TextBoxMisuraFloat7"
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        resources.ApplyResources(Me.gboxTestConf6, "gboxTestConf6")
        Me.gboxTestConf6.Controls.Add(Me.PictureBoxOverRangeCanale6)
        Me.gboxTestConf6.Controls.Add(Me.Label91)
        Me.gboxTestConf6.Controls.Add(Me.TextBoxGiuntofreddo6)
        Me.gboxTestConf6.Controls.Add(Me.Label93)
        Me.gboxTestConf6.Controls.Add(Me.TextBoxMisuraFloat6)
        Me.gboxTestConf6.Controls.Add(Me.Label98)
        Me.gboxTestConf6.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf6.Name = "gboxTestConf6"
        Me.gboxTestConf6.TabStop = False
        resources.ApplyResources(Me.PictureBoxOverRangeCanale6, "PictureBoxOverRangeCanale6")
        Me.PictureBoxOverRangeCanale6.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.led_spento
        Me.PictureBoxOverRangeCanale6.Name = "PictureBoxOverRangeCanale6"
        Me.PictureBoxOverRangeCanale6.TabStop = False
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
        resources.ApplyResources(Me.TextBoxGiuntofreddo6, "TextBoxGiuntofreddo6")
        Me.TextBoxGiuntofreddo6.Name = "TextBoxGiuntofreddo6"
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        resources.ApplyResources(Me.TextBoxMisuraFloat6, "TextBoxMisuraFloat6")
        Me.TextBoxMisuraFloat6.Name = "TextBoxMisuraFloat6"
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        resources.ApplyResources(Me.gboxTestConf5, "gboxTestConf5")
        Me.gboxTestConf5.Controls.Add(Me.PictureBoxOverRangeCanale5)
        Me.gboxTestConf5.Controls.Add(Me.Label108)
        Me.gboxTestConf5.Controls.Add(Me.TextBoxGiuntofreddo5)
        Me.gboxTestConf5.Controls.Add(Me.Label117)
        Me.gboxTestConf5.Controls.Add(Me.TextBoxMisuraFloat5)
        Me.gboxTestConf5.Controls.Add(Me.Label120)
        Me.gboxTestConf5.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf5.Name = "gboxTestConf5"
        Me.gboxTestConf5.TabStop = False
        resources.ApplyResources(Me.PictureBoxOverRangeCanale5, "PictureBoxOverRangeCanale5")
        Me.PictureBoxOverRangeCanale5.BackgroundImage = Global.EasyZ8TC.My.Resources.Resources.led_spento
        Me.PictureBoxOverRangeCanale5.Name = "PictureBoxOverRangeCanale5"
        Me.PictureBoxOverRangeCanale5.TabStop = False
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        resources.ApplyResources(Me.TextBoxGiuntofreddo5, "TextBoxGiuntofreddo5")
        Me.TextBoxGiuntofreddo5.Name = "TextBoxGiuntofreddo5"
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        resources.ApplyResources(Me.TextBoxMisuraFloat5, "TextBoxMisuraFloat5")
        Me.TextBoxMisuraFloat5.Name = "TextBoxMisuraFloat5"
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
    End Sub
End Class
