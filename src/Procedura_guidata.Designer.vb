<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Private cult As String
    Private mode As Integer
    Private flag_test_configurazione As Boolean
    Public inifile As String
    Private mCom As Controlli.clsSeriale
    Private mRtu As Controlli.clsModbus
    Private tabs As System.Windows.Forms.TabPage()
    Private stato As Integer
    Private ricautComs As String()
    Private ricautIndCom As Integer
    Private ricautBaud As Integer
    Private ricautParity As Integer
    Private ricautAddr As Integer
    Private sezMain As String
    Private KeyInputType1 As String
    Private KeyInputType2 As String
    Private KeyInputType3 As String
    Private KeyInputType4 As String
    Private KeyInputType5 As String
    Private KeyInputType6 As String
    Private KeyInputType7 As String
    Private KeyInputType8 As String
    Private KeyUnit1 As String
    Private KeyUnit2 As String
    Private KeyUnit3 As String
    Private KeyUnit4 As String
    Private KeyUnit5 As String
    Private KeyUnit6 As String
    Private KeyUnit7 As String
    Private KeyUnit8 As String
    Private KeyOffset1 As String
    Private KeyOffset2 As String
    Private KeyOffset3 As String
    Private KeyOffset4 As String
    Private KeyOffset5 As String
    Private KeyOffset6 As String
    Private KeyOffset7 As String
    Private KeyOffset8 As String
    Private KeyOffsetCJ12 As String
    Private KeyOffsetCJ34 As String
    Private KeyOffsetCJ56 As String
    Private KeyOffsetCJ78 As String
    Private KeyCompensation1 As String
    Private KeyCompensation2 As String
    Private KeyCompensation3 As String
    Private KeyCompensation4 As String
    Private KeyCompensation5 As String
    Private KeyCompensation6 As String
    Private KeyCompensation7 As String
    Private KeyCompensation8 As String
    Private KeyFilter1 As String
    Private KeyFilter2 As String
    Private KeyFilter3 As String
    Private KeyFilter4 As String
    Private KeyFilter5 As String
    Private KeyFilter6 As String
    Private KeyFilter7 As String
    Private KeyFilter8 As String
    Private KeyChannelSpeed1 As String
    Private KeyChannelSpeed2 As String
    Private KeyChannelSpeed3 As String
    Private KeyChannelSpeed4 As String
    Private KeyChannelSpeed5 As String
    Private KeyChannelSpeed6 As String
    Private KeyChannelSpeed7 As String
    Private KeyChannelSpeed8 As String
    Private KeyEnable1 As String
    Private KeyEnable2 As String
    Private KeyEnable3 As String
    Private KeyEnable4 As String
    Private KeyEnable5 As String
    Private KeyEnable6 As String
    Private KeyEnable7 As String
    Private KeyEnable8 As String
    Private KeyFailAction1 As String
    Private KeyFailAction2 As String
    Private KeyFailAction3 As String
    Private KeyFailAction4 As String
    Private KeyFailAction5 As String
    Private KeyFailAction6 As String
    Private KeyFailAction7 As String
    Private KeyFailAction8 As String
    Private KeyFailValue1 As String
    Private KeyFailValue2 As String
    Private KeyFailValue3 As String
    Private KeyFailValue4 As String
    Private KeyFailValue5 As String
    Private KeyFailValue6 As String
    Private KeyFailValue7 As String
    Private KeyFailValue8 As String
    Private KeyFloatingPointType As String
    Private KeyModelType As String
    Private keyModConfiguration As String
    Private keyModAddr As String
    Private keyModBaud As String
    Private keyModParity As String
    Private keyModResponse As String
    Private KeyRevisionHW As String
    Private VALIs As Integer()
    Private dimVALIS As Integer
    Private wkdir As String
    Private Enable1 As Integer
    Private Enable2 As Integer
    Private Enable3 As Integer
    Private Enable4 As Integer
    Private Enable5 As Integer
    Private Enable6 As Integer
    Private Enable7 As Integer
    Private Enable8 As Integer
    Private ra_values As String()
    Private ra_index As Integer
    Private ra_addr As Integer
    Private ra_addr_max As Integer
    Private ra_total As Integer
    Private ra_tent As Integer
    Private ra_newAddr As Boolean
    Private offline As Boolean
    Private fw As Integer
    Private hw As String

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox38 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox39 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox40 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox41 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox42 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox43 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox44 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox45 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox46 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox47 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox48 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox49 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox50 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox51 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox52 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox53 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox54 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox55 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox56 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox57 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox58 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox59 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox60 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox61 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox62 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox63 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox64 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox65 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox66 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox67 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox68 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox69 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox70 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox71 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox72 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox73 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox74 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtStato As System.Windows.Forms.TextBox
    Friend WithEvents LinguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonHome As System.Windows.Forms.Button
    Friend WithEvents ControllaAggiornamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents DratefenGroupBoxProtocol As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownModbusNewAddr As NumericUpDown
    Friend WithEvents Label139 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents ComboBoxNewBaud As ComboBox
    Friend WithEvents Label133 As Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmbModbusCom As ComboBox
    Friend WithEvents Label112 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents cmbModbusParity As ComboBox
    Friend WithEvents cmbModbusBaud As ComboBox
    Friend WithEvents numModbusAddr As NumericUpDown
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents gboxTestConf1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label113 As Label
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents pBar3 As ProgressBar
    Friend WithEvents btnSendStrum As Button
    Friend WithEvents btnChangeCfg As Button
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents pBar2 As ProgressBar
    Friend WithEvents btnLoadStrum As Button
    Friend WithEvents btnLoadFile As Button
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents btnTestCfg As Button
    Friend WithEvents btnModCfg As Button
    Friend WithEvents btnNuovaCfg As Button
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonTornaMenuCfg As Button
    Friend WithEvents btnSaveCfgFile As Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents Label107 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents btnStopRicAut As Button
    Friend WithEvents pBarRicercaAut As ProgressBar
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Label104 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents btnOffline As Button
    Friend WithEvents btnRicercaAut As Button
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents Label124 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DratefenGroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label115 As Label
    Friend WithEvents btnRicercaMan As Button
    Friend WithEvents Label116 As Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label89 As Label
    Friend WithEvents ComboBoxNewParity As ComboBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents Label148 As Label
    Friend WithEvents cmbMBon As ComboBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label152 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents pBarMult As ProgressBar
    Friend WithEvents numAddrSendMult As NumericUpDown
    Friend WithEvents btn_sendClone As Button
    Friend WithEvents TextBoxMisuraFloat1 As TextBox
    Friend WithEvents Btn_InviaCfg As Button
    Friend WithEvents Label40 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents TextBoxGiuntofreddo1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DratefenGroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBaud As Label
    Friend WithEvents LabelAddr As Label
    Friend WithEvents picSwitchAddr3 As PictureBox
    Friend WithEvents labelSwitchAddr8 As Label
    Friend WithEvents picSwitchAddr2 As PictureBox
    Friend WithEvents picSwitchAddr9 As PictureBox
    Friend WithEvents picSwitchAddr1 As PictureBox
    Friend WithEvents labelSwitchAddr7 As Label
    Friend WithEvents picSwitchAddr10 As PictureBox
    Friend WithEvents picSwitchAddr4 As PictureBox
    Friend WithEvents labelSwitchAddr6 As Label
    Friend WithEvents picSwitchAddr5 As PictureBox
    Friend WithEvents labelSwitchAddr9 As Label
    Friend WithEvents picSwitchAddr6 As PictureBox
    Friend WithEvents labelSwitchAddr5 As Label
    Friend WithEvents picSwitchAddr7 As PictureBox
    Friend WithEvents labelSwitchAddr10 As Label
    Friend WithEvents picSwitchAddr8 As PictureBox
    Friend WithEvents labelSwitchAddr4 As Label
    Friend WithEvents labelSwitchAddr1 As Label
    Friend WithEvents labelSwitchAddr3 As Label
    Friend WithEvents labelSwitchAddr2 As Label
    Friend WithEvents DratefenGroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents Label132 As Label
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents Label134 As Label
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents Label135 As Label
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents Label140 As Label
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents Label141 As Label
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents Label142 As Label
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents pBar1 As ProgressBar
    Friend WithEvents Label73 As Label
    Friend WithEvents DratefenGroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxTipoFloatingPoint As ComboBox
    Friend WithEvents Label71 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents PictureBoxOverRangeCanale1 As PictureBox
    Friend WithEvents pBarReading As ProgressBar
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents gboxTestConf8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale8 As PictureBox
    Friend WithEvents Label74 As Label
    Friend WithEvents TextBoxGiuntofreddo8 As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents TextBoxMisuraFloat8 As TextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents gboxTestConf7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale7 As PictureBox
    Friend WithEvents Label80 As Label
    Friend WithEvents TextBoxGiuntofreddo7 As TextBox
    Friend WithEvents Label82 As Label
    Friend WithEvents TextBoxMisuraFloat7 As TextBox
    Friend WithEvents Label90 As Label
    Friend WithEvents gboxTestConf5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale5 As PictureBox
    Friend WithEvents Label108 As Label
    Friend WithEvents TextBoxGiuntofreddo5 As TextBox
    Friend WithEvents Label117 As Label
    Friend WithEvents TextBoxMisuraFloat5 As TextBox
    Friend WithEvents Label120 As Label
    Friend WithEvents gboxTestConf4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale4 As PictureBox
    Friend WithEvents Label47 As Label
    Friend WithEvents TextBoxGiuntofreddo4 As TextBox
    Friend WithEvents Label61 As Label
    Friend WithEvents TextBoxMisuraFloat4 As TextBox
    Friend WithEvents Label63 As Label
    Friend WithEvents gboxTestConf3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale3 As PictureBox
    Friend WithEvents Label68 As Label
    Friend WithEvents TextBoxGiuntofreddo3 As TextBox
    Friend WithEvents Label69 As Label
    Friend WithEvents TextBoxMisuraFloat3 As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents gboxTestConf2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale2 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxGiuntofreddo2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxMisuraFloat2 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Label176 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Label179 As Label
    Friend WithEvents Label180 As Label
    Friend WithEvents Label181 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label_versione As Label
    Friend WithEvents ComboBoxTipo8_mV As ComboBox
    Friend WithEvents ComboBoxTipo7_mV As ComboBox
    Friend WithEvents ComboBoxTipoMorsetti As ComboBox
    Friend WithEvents Label121 As Label
    Friend WithEvents DratefenGroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale2 As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents NumericUpDownValSicurezza2 As NumericUpDown
    Friend WithEvents ComboBoxGuasto2 As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ComboBoxTipoIn2 As ComboBox
    Friend WithEvents ComboBoxFiltro2 As ComboBox
    Friend WithEvents Label57 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents ComboBoxCJ2 As ComboBox
    Friend WithEvents DratefenGroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale1 As ComboBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents NumericUpDownValSicurezza1 As NumericUpDown
    Friend WithEvents ComboBoxGuasto1 As ComboBox
    Friend WithEvents Label99 As Label
    Friend WithEvents ComboBoxTipoIn1 As ComboBox
    Friend WithEvents ComboBoxFiltro1 As ComboBox
    Friend WithEvents Label114 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents ComboBoxCJ1 As ComboBox
    Friend WithEvents Label157 As Label
    Friend WithEvents DratefenGroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale4 As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents NumericUpDownValSicurezza4 As NumericUpDown
    Friend WithEvents ComboBoxGuasto4 As ComboBox
    Friend WithEvents Label48 As Label
    Friend WithEvents ComboBoxTipoIn4 As ComboBox
    Friend WithEvents ComboBoxFiltro4 As ComboBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents ComboBoxCJ4 As ComboBox
    Friend WithEvents DratefenGroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale3 As ComboBox
    Friend WithEvents Label92 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents NumericUpDownValSicurezza3 As NumericUpDown
    Friend WithEvents ComboBoxGuasto3 As ComboBox
    Friend WithEvents Label122 As Label
    Friend WithEvents ComboBoxTipoIn3 As ComboBox
    Friend WithEvents ComboBoxFiltro3 As ComboBox
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents ComboBoxCJ3 As ComboBox
    Friend WithEvents Label129 As Label
    Friend WithEvents DratefenGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale6 As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents NumericUpDownValSicurezza6 As NumericUpDown
    Friend WithEvents ComboBoxGuasto6 As ComboBox
    Friend WithEvents Label53 As Label
    Friend WithEvents ComboBoxTipoIn6 As ComboBox
    Friend WithEvents ComboBoxFiltro6 As ComboBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents ComboBoxCJ6 As ComboBox
    Friend WithEvents DratefenGroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale5 As ComboBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents NumericUpDownValSicurezza5 As NumericUpDown
    Friend WithEvents ComboBoxGuasto5 As ComboBox
    Friend WithEvents Label131 As Label
    Friend WithEvents ComboBoxTipoIn5 As ComboBox
    Friend WithEvents ComboBoxFiltro5 As ComboBox
    Friend WithEvents Label136 As Label
    Friend WithEvents Label137 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents ComboBoxCJ5 As ComboBox
    Friend WithEvents Label150 As Label
    Friend WithEvents DratefenGroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale8 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents NumericUpDownValSicurezza8 As NumericUpDown
    Friend WithEvents ComboBoxGuasto8 As ComboBox
    Friend WithEvents Label60 As Label
    Friend WithEvents ComboBoxTipoIn8 As ComboBox
    Friend WithEvents ComboBoxFiltro8 As ComboBox
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents ComboBoxCJ8 As ComboBox
    Friend WithEvents DratefenGroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVelocitaCanale7 As ComboBox
    Friend WithEvents Label86 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents NumericUpDownValSicurezza7 As NumericUpDown
    Friend WithEvents ComboBoxGuasto7 As ComboBox
    Friend WithEvents Label151 As Label
    Friend WithEvents ComboBoxTipoIn7 As ComboBox
    Friend WithEvents ComboBoxFiltro7 As ComboBox
    Friend WithEvents Label153 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents ComboBoxCJ7 As ComboBox
    Friend WithEvents Label156 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents NumericUpDownOffsetCh8 As NumericUpDown
    Friend WithEvents Label165 As Label
    Friend WithEvents NumericUpDownOffsetCh6 As NumericUpDown
    Friend WithEvents Label163 As Label
    Friend WithEvents NumericUpDownOffsetCh4 As NumericUpDown
    Friend WithEvents NumericUpDownOffsetCh7 As NumericUpDown
    Friend WithEvents Label160 As Label
    Friend WithEvents NumericUpDownOffsetCh5 As NumericUpDown
    Friend WithEvents NumericUpDownOffsetCh2 As NumericUpDown
    Friend WithEvents NumericUpDownOffsetCh3 As NumericUpDown
    Friend WithEvents Label158 As Label
    Friend WithEvents NumericUpDownOffsetCh1 As NumericUpDown
    Friend WithEvents gboxTestConf6 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOverRangeCanale6 As PictureBox
    Friend WithEvents Label91 As Label
    Friend WithEvents TextBoxGiuntofreddo6 As TextBox
    Friend WithEvents Label93 As Label
    Friend WithEvents TextBoxMisuraFloat6 As TextBox
    Friend WithEvents Label98 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents NumericUpDownOffsetCjCh78 As NumericUpDown
    Friend WithEvents Label77 As Label
    Friend WithEvents NumericUpDownOffsetCjCh56 As NumericUpDown
    Friend WithEvents Label70 As Label
    Friend WithEvents NumericUpDownOffsetCjCh34 As NumericUpDown
    Friend WithEvents Label62 As Label
    Friend WithEvents NumericUpDownOffsetCjCh12 As NumericUpDown
    Friend WithEvents LabelNotaCJ As Label
    Friend WithEvents LabelModelHW As Label
    Friend WithEvents ComboBoxRevisioneHW As ComboBox
End Class
