' A setup wizard form that shows one tab page at a time and fills its configuration controls from
' INI files. The Load handler assigns the INI section and key names, keeps every designer tab page
' in tabs, lists the serial ports and fills the controls from default.ini before showing page 0.
' The forward and back buttons step stato, and nuovaTab rebuilds TabControl1 so it holds only
' tabs(stato). Loading a .z8tcsi file reads the same keys as the defaults and jumps straight to
' page 9, while the test button jumps to page 10 and starts Timer4. The key names and tabs must be
' set before any loader or page change uses them, so the order of steps in the Load handler
' matters.
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "Operazioni pagine"

    ''' <summary>
    ''' Full path of default.ini in the application's base directory, not the current directory, so
    ''' the defaults are found wherever the program is started from; it is set in the Load handler
    ''' just before loadCfgDefFromFile reads it.
    ''' </summary>
    Private default_ini As String

    ''' <summary>
    ''' Sets the INI names and the working paths, lists the serial ports, fills every field from
    ''' default_ini and shows page 0.
    ''' </summary>
    Private Sub Procedura_guidata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both loaders pass these section and key fields to clsINI.INI_LEGGI, so they must be
        ' assigned before loadCfgDefFromFile runs later in this handler; an unassigned key would
        ' be Nothing when the first field is read.
        sezMain = "CONFIG"
        keyModConfiguration = "ModConfiguration"
        keyModAddr = "ModAddr"
        keyModBaud = "ModBaud"
        keyModParity = "ModParity"
        KeyFloatingPointType = "FloatingPointType"
        KeyModelType = "ModelType"
        KeyRevisionHW = "RevisionHW"
        KeyInputType1 = "InputType1"
        KeyCompensation1 = "Compensation1"
        KeyChannelSpeed1 = "ChannelSpeed1"
        KeyFilter1 = "Filter1"
        KeyFailAction1 = "FailAction1"
        KeyFailValue1 = "FailValue1"
        KeyOffset1 = "Offset1"
        KeyInputType2 = "InputType2"
        KeyCompensation2 = "Compensation2"
        KeyChannelSpeed2 = "ChannelSpeed2"
        KeyFilter2 = "Filter2"
        KeyFailAction2 = "FailAction2"
        KeyFailValue2 = "FailValue2"
        KeyOffset2 = "Offset2"
        KeyInputType3 = "InputType3"
        KeyCompensation3 = "Compensation3"
        KeyChannelSpeed3 = "ChannelSpeed3"
        KeyFilter3 = "Filter3"
        KeyFailAction3 = "FailAction3"
        KeyFailValue3 = "FailValue3"
        KeyOffset3 = "Offset3"
        KeyInputType4 = "InputType4"
        KeyCompensation4 = "Compensation4"
        KeyChannelSpeed4 = "ChannelSpeed4"
        KeyFilter4 = "Filter4"
        KeyFailAction4 = "FailAction4"
        KeyFailValue4 = "FailValue4"
        KeyOffset4 = "Offset4"
        KeyInputType5 = "InputType5"
        KeyCompensation5 = "Compensation5"
        KeyChannelSpeed5 = "ChannelSpeed5"
        KeyFilter5 = "Filter5"
        KeyFailAction5 = "FailAction5"
        KeyFailValue5 = "FailValue5"
        KeyOffset5 = "Offset5"
        KeyInputType6 = "InputType6"
        KeyCompensation6 = "Compensation6"
        KeyChannelSpeed6 = "ChannelSpeed6"
        KeyFilter6 = "Filter6"
        KeyFailAction6 = "FailAction6"
        KeyFailValue6 = "FailValue6"
        KeyOffset6 = "Offset6"
        KeyInputType7 = "InputType7"
        KeyCompensation7 = "Compensation7"
        KeyChannelSpeed7 = "ChannelSpeed7"
        KeyFilter7 = "Filter7"
        KeyFailAction7 = "FailAction7"
        KeyFailValue7 = "FailValue7"
        KeyOffset7 = "Offset7"
        KeyInputType8 = "InputType8"
        KeyCompensation8 = "Compensation8"
        KeyChannelSpeed8 = "ChannelSpeed8"
        KeyFilter8 = "Filter8"
        KeyFailAction8 = "FailAction8"
        KeyFailValue8 = "FailValue8"
        KeyOffset8 = "Offset8"
        KeyOffsetCJ12 = "OffsetCJ12"
        KeyOffsetCJ34 = "OffsetCJ34"
        KeyOffsetCJ56 = "OffsetCJ56"
        KeyOffsetCJ78 = "OffsetCJ78"
        ' The current directory is captured once at load time, and btnLoadFile_Click uses it as
        ' the open dialog's starting folder even if the process directory changes later.
        wkdir = Environment.CurrentDirectory
        default_ini = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.ini")
        mCom = New Controlli.clsSeriale
        mRtu = New Controlli.clsModbus
        ' Keeps a reference to every page placed in TabControl1 by the designer before nuovaTab
        ' clears the collection; from then on tabs is the only list of all pages, and stato
        ' indexes into it.
        tabs = TabControl1.TabPages.Cast(Of TabPage)().ToArray()
        ' GetPortNames returns an empty array when the machine has no serial port, so the guard on
        ' the next line skips setting SelectedIndex, which would throw on an empty list.
        cmbModbusCom.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        If cmbModbusCom.Items.Count > 0 Then cmbModbusCom.SelectedIndex = 0
        ' Fixed starting indices into the designer-filled baud and parity lists; each list needs
        ' at least five and one item respectively, or the assignment throws.
        cmbModbusBaud.SelectedIndex = 4
        cmbModbusParity.SelectedIndex = 0
        ' Errors while reading the defaults are shown in a message box inside loadCfgDefFromFile
        ' and do not stop the form from opening; page 0 is still shown afterwards.
        loadCfgDefFromFile()
        stato = 0
        nuovaTab()
        btnIndietro.Enabled = False
    End Sub

    ''' <summary>Leaves only the page of stato in TabControl1.</summary>
    Private Sub nuovaTab()
        ' Clearing only detaches the pages from the control; tabs still references them, so a page
        ' re-added later keeps the values already entered in its controls.
        TabControl1.TabPages.Clear()
        ' stato must lie in 0 to tabs.Length - 1; any other value throws IndexOutOfRangeException,
        ' and the two step buttons are enabled and disabled so that it stays in range.
        TabControl1.TabPages.Add(tabs(stato))
    End Sub

    ''' <summary>
    ''' Moves one page forward and disables itself on the last page. For example, with 11 pages
    ''' (indices 0 to 10), going from 9 to 10 gives 10 &lt; 10 = False, so the button is disabled.
    ''' </summary>
    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click
        stato += 1
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = stato < tabs.Length - 1
    End Sub

    ''' <summary>
    ''' Mirrors btnAvanti_Click. Going from page 1 to page 0 gives 0 &gt; 0 = False, which disables
    ''' this button, while forward is always enabled again because a following page now exists.
    ''' </summary>
    Private Sub btnIndietro_Click(sender As Object, e As EventArgs) Handles btnIndietro.Click
        stato -= 1
        nuovaTab()
        btnIndietro.Enabled = stato > 0
        btnAvanti.Enabled = True
    End Sub

    ''' <summary>Selects the index that text holds; text that is no index of cmb throws.</summary>
    Private Sub decodeCmb(cmb As ComboBox, text As String)
        ' An empty or non-numeric string makes CInt throw InvalidCastException; like the range
        ' error below, it reaches the caller's Catch, which stops the rest of the fields from
        ' loading.
        Dim i As Integer = CInt(text)
        ' The explicit bounds check makes the exception carry the combo box's Name, so the error
        ' box says which field failed. For example, text "5" on a combo with 4 items throws and
        ' names that combo, instead of letting SelectedIndex fail with a generic message.
        If i < 0 OrElse i >= cmb.Items.Count Then Throw New ArgumentOutOfRangeException(NameOf(text), text, cmb.Name)
        cmb.SelectedIndex = i
    End Sub

    Private Sub visualizzaMsg(msg As String)
        ' The form's own Text is used as the caption, so every message shows the wizard's title.
        MessageBox.Show(msg, Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub visualizzaMsgErrore(msg As String, ex As Exception)
        ' When ex is Nothing, msg is shown unchanged; otherwise the exception text is added on a
        ' new line under the resource message.
        If ex IsNot Nothing Then msg &= vbCrLf & ex.Message
        MessageBox.Show(msg, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Reads the chosen file with the same keys and the same field order as loadCfgDefFromFile.
    ''' Fields are filled one at a time and the first failure ends the sequence, so controls before
    ''' it hold the file's values while those after it keep their previous ones.
    ''' </summary>
    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            Dim opn As New OpenFileDialog
            opn.CheckFileExists = True
            opn.Multiselect = False
            opn.Title = My.Resources.SelLoadFile
            opn.InitialDirectory = wkdir
            opn.Filter = "(*.z8tcsi) | *.z8tcsi"
            ' If the dialog is cancelled, nothing changes: no field is read and the current page
            ' stays.
            If opn.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim path As String = opn.FileName
                decodeCmb(cmbMBon, clsINI.INI_LEGGI(path, sezMain, keyModConfiguration, ""))
                ' Assigning the string read from the file to a Decimal Value depends on implicit
                ' conversion. A missing key gives "", which fails to convert, and a number outside
                ' the control's Minimum to Maximum throws ArgumentOutOfRangeException; both are
                ' reported by the Catch below.
                NumericUpDownModbusNewAddr.Value = clsINI.INI_LEGGI(path, sezMain, keyModAddr, "")
                decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(path, sezMain, keyModBaud, ""))
                decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(path, sezMain, keyModParity, ""))
                decodeCmb(ComboBoxTipoIn1, clsINI.INI_LEGGI(path, sezMain, KeyInputType1, ""))
                decodeCmb(ComboBoxTipoIn2, clsINI.INI_LEGGI(path, sezMain, KeyInputType2, ""))
                decodeCmb(ComboBoxTipoIn3, clsINI.INI_LEGGI(path, sezMain, KeyInputType3, ""))
                decodeCmb(ComboBoxTipoIn4, clsINI.INI_LEGGI(path, sezMain, KeyInputType4, ""))
                decodeCmb(ComboBoxTipoIn5, clsINI.INI_LEGGI(path, sezMain, KeyInputType5, ""))
                decodeCmb(ComboBoxTipoIn6, clsINI.INI_LEGGI(path, sezMain, KeyInputType6, ""))
                decodeCmb(ComboBoxTipoIn7, clsINI.INI_LEGGI(path, sezMain, KeyInputType7, ""))
                decodeCmb(ComboBoxTipoIn8, clsINI.INI_LEGGI(path, sezMain, KeyInputType8, ""))
                decodeCmb(ComboBoxCJ1, clsINI.INI_LEGGI(path, sezMain, KeyCompensation1, ""))
                decodeCmb(ComboBoxCJ2, clsINI.INI_LEGGI(path, sezMain, KeyCompensation2, ""))
                decodeCmb(ComboBoxCJ3, clsINI.INI_LEGGI(path, sezMain, KeyCompensation3, ""))
                decodeCmb(ComboBoxCJ4, clsINI.INI_LEGGI(path, sezMain, KeyCompensation4, ""))
                decodeCmb(ComboBoxCJ5, clsINI.INI_LEGGI(path, sezMain, KeyCompensation5, ""))
                decodeCmb(ComboBoxCJ6, clsINI.INI_LEGGI(path, sezMain, KeyCompensation6, ""))
                decodeCmb(ComboBoxCJ7, clsINI.INI_LEGGI(path, sezMain, KeyCompensation7, ""))
                decodeCmb(ComboBoxCJ8, clsINI.INI_LEGGI(path, sezMain, KeyCompensation8, ""))
                decodeCmb(ComboBoxVelocitaCanale1, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed1, ""))
                decodeCmb(ComboBoxVelocitaCanale2, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed2, ""))
                decodeCmb(ComboBoxVelocitaCanale3, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed3, ""))
                decodeCmb(ComboBoxVelocitaCanale4, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed4, ""))
                decodeCmb(ComboBoxVelocitaCanale5, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed5, ""))
                decodeCmb(ComboBoxVelocitaCanale6, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed6, ""))
                decodeCmb(ComboBoxVelocitaCanale7, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed7, ""))
                decodeCmb(ComboBoxVelocitaCanale8, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed8, ""))

                decodeCmb(ComboBoxFiltro1, clsINI.INI_LEGGI(path, sezMain, KeyFilter1, ""))
                decodeCmb(ComboBoxFiltro2, clsINI.INI_LEGGI(path, sezMain, KeyFilter2, ""))
                decodeCmb(ComboBoxFiltro3, clsINI.INI_LEGGI(path, sezMain, KeyFilter3, ""))
                decodeCmb(ComboBoxFiltro4, clsINI.INI_LEGGI(path, sezMain, KeyFilter4, ""))
                decodeCmb(ComboBoxFiltro5, clsINI.INI_LEGGI(path, sezMain, KeyFilter5, ""))
                decodeCmb(ComboBoxFiltro6, clsINI.INI_LEGGI(path, sezMain, KeyFilter6, ""))
                decodeCmb(ComboBoxFiltro7, clsINI.INI_LEGGI(path, sezMain, KeyFilter7, ""))
                decodeCmb(ComboBoxFiltro8, clsINI.INI_LEGGI(path, sezMain, KeyFilter8, ""))

                decodeCmb(ComboBoxGuasto1, clsINI.INI_LEGGI(path, sezMain, KeyFailAction1, ""))
                decodeCmb(ComboBoxGuasto2, clsINI.INI_LEGGI(path, sezMain, KeyFailAction2, ""))
                decodeCmb(ComboBoxGuasto3, clsINI.INI_LEGGI(path, sezMain, KeyFailAction3, ""))
                decodeCmb(ComboBoxGuasto4, clsINI.INI_LEGGI(path, sezMain, KeyFailAction4, ""))
                decodeCmb(ComboBoxGuasto5, clsINI.INI_LEGGI(path, sezMain, KeyFailAction5, ""))
                decodeCmb(ComboBoxGuasto6, clsINI.INI_LEGGI(path, sezMain, KeyFailAction6, ""))
                decodeCmb(ComboBoxGuasto7, clsINI.INI_LEGGI(path, sezMain, KeyFailAction7, ""))
                decodeCmb(ComboBoxGuasto8, clsINI.INI_LEGGI(path, sezMain, KeyFailAction8, ""))
                ' Fail values and offsets are read straight into NumericUpDown controls, so each
                ' one must parse as a number within that control's configured range.
                NumericUpDownValSicurezza1.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue1, "")
                NumericUpDownValSicurezza2.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue2, "")
                NumericUpDownValSicurezza3.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue3, "")
                NumericUpDownValSicurezza4.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue4, "")
                NumericUpDownValSicurezza5.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue5, "")
                NumericUpDownValSicurezza6.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue6, "")
                NumericUpDownValSicurezza7.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue7, "")
                NumericUpDownValSicurezza8.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue8, "")

                decodeCmb(ComboBoxTipoFloatingPoint, clsINI.INI_LEGGI(path, sezMain, KeyFloatingPointType, ""))
                decodeCmb(ComboBoxTipoMorsetti, clsINI.INI_LEGGI(path, sezMain, KeyModelType, ""))

                NumericUpDownOffsetCh1.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset1, "")
                NumericUpDownOffsetCh2.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset2, "")
                NumericUpDownOffsetCh3.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset3, "")
                NumericUpDownOffsetCh4.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset4, "")
                NumericUpDownOffsetCh5.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset5, "")
                NumericUpDownOffsetCh6.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset6, "")
                NumericUpDownOffsetCh7.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset7, "")
                NumericUpDownOffsetCh8.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset8, "")

                NumericUpDownOffsetCjCh12.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ12, "")
                NumericUpDownOffsetCjCh34.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ34, "")
                NumericUpDownOffsetCjCh56.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ56, "")
                NumericUpDownOffsetCjCh78.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ78, "")

                ' The hardware revision is the last field read, so an error in any earlier key
                ' leaves this combo at its previous selection.
                decodeCmb(ComboBoxRevisioneHW, clsINI.INI_LEGGI(path, sezMain, KeyRevisionHW, ""))

                ' After a full successful load, the wizard jumps directly to page 9, skipping the
                ' pages in between. Forward is disabled here whatever the page count, and back
                ' stays enabled so the user can step through the loaded pages in reverse.
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch err As Exception
            ' Any failure from the dialog, the INI reads, decodeCmb or a Value assignment ends
            ' here with the resource message and the exception text; the page does not change
            ' because the jump comes after all the reads.
            visualizzaMsgErrore(My.Resources.ErrLoadFile, err)
        End Try
    End Sub


    ''' <summary>
    ''' Fills every configuration control from default_ini, with the same keys and order as
    ''' btnLoadFile_Click. It is called only from the Load handler, after the key names are set and
    ''' before page 0 is shown; a failure leaves the remaining fields at their designer values.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            ' Taking a local copy keeps each read below identical in form to the file-load
            ' handler, where path comes from the dialog.
            Dim path As String = default_ini

            decodeCmb(cmbMBon, clsINI.INI_LEGGI(path, sezMain, keyModConfiguration, ""))
            NumericUpDownModbusNewAddr.Value = clsINI.INI_LEGGI(path, sezMain, keyModAddr, "")
            decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(path, sezMain, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(path, sezMain, keyModParity, ""))
            decodeCmb(ComboBoxTipoIn1, clsINI.INI_LEGGI(path, sezMain, KeyInputType1, ""))
            decodeCmb(ComboBoxTipoIn2, clsINI.INI_LEGGI(path, sezMain, KeyInputType2, ""))
            decodeCmb(ComboBoxTipoIn3, clsINI.INI_LEGGI(path, sezMain, KeyInputType3, ""))
            decodeCmb(ComboBoxTipoIn4, clsINI.INI_LEGGI(path, sezMain, KeyInputType4, ""))
            decodeCmb(ComboBoxTipoIn5, clsINI.INI_LEGGI(path, sezMain, KeyInputType5, ""))
            decodeCmb(ComboBoxTipoIn6, clsINI.INI_LEGGI(path, sezMain, KeyInputType6, ""))
            decodeCmb(ComboBoxTipoIn7, clsINI.INI_LEGGI(path, sezMain, KeyInputType7, ""))
            decodeCmb(ComboBoxTipoIn8, clsINI.INI_LEGGI(path, sezMain, KeyInputType8, ""))
            decodeCmb(ComboBoxCJ1, clsINI.INI_LEGGI(path, sezMain, KeyCompensation1, ""))
            decodeCmb(ComboBoxCJ2, clsINI.INI_LEGGI(path, sezMain, KeyCompensation2, ""))
            decodeCmb(ComboBoxCJ3, clsINI.INI_LEGGI(path, sezMain, KeyCompensation3, ""))
            decodeCmb(ComboBoxCJ4, clsINI.INI_LEGGI(path, sezMain, KeyCompensation4, ""))
            decodeCmb(ComboBoxCJ5, clsINI.INI_LEGGI(path, sezMain, KeyCompensation5, ""))
            decodeCmb(ComboBoxCJ6, clsINI.INI_LEGGI(path, sezMain, KeyCompensation6, ""))
            decodeCmb(ComboBoxCJ7, clsINI.INI_LEGGI(path, sezMain, KeyCompensation7, ""))
            decodeCmb(ComboBoxCJ8, clsINI.INI_LEGGI(path, sezMain, KeyCompensation8, ""))
            decodeCmb(ComboBoxVelocitaCanale1, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed1, ""))
            decodeCmb(ComboBoxVelocitaCanale2, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed2, ""))
            decodeCmb(ComboBoxVelocitaCanale3, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed3, ""))
            decodeCmb(ComboBoxVelocitaCanale4, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed4, ""))
            decodeCmb(ComboBoxVelocitaCanale5, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed5, ""))
            decodeCmb(ComboBoxVelocitaCanale6, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed6, ""))
            decodeCmb(ComboBoxVelocitaCanale7, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed7, ""))
            decodeCmb(ComboBoxVelocitaCanale8, clsINI.INI_LEGGI(path, sezMain, KeyChannelSpeed8, ""))

            decodeCmb(ComboBoxFiltro1, clsINI.INI_LEGGI(path, sezMain, KeyFilter1, ""))
            decodeCmb(ComboBoxFiltro2, clsINI.INI_LEGGI(path, sezMain, KeyFilter2, ""))
            decodeCmb(ComboBoxFiltro3, clsINI.INI_LEGGI(path, sezMain, KeyFilter3, ""))
            decodeCmb(ComboBoxFiltro4, clsINI.INI_LEGGI(path, sezMain, KeyFilter4, ""))
            decodeCmb(ComboBoxFiltro5, clsINI.INI_LEGGI(path, sezMain, KeyFilter5, ""))
            decodeCmb(ComboBoxFiltro6, clsINI.INI_LEGGI(path, sezMain, KeyFilter6, ""))
            decodeCmb(ComboBoxFiltro7, clsINI.INI_LEGGI(path, sezMain, KeyFilter7, ""))
            decodeCmb(ComboBoxFiltro8, clsINI.INI_LEGGI(path, sezMain, KeyFilter8, ""))

            decodeCmb(ComboBoxGuasto1, clsINI.INI_LEGGI(path, sezMain, KeyFailAction1, ""))
            decodeCmb(ComboBoxGuasto2, clsINI.INI_LEGGI(path, sezMain, KeyFailAction2, ""))
            decodeCmb(ComboBoxGuasto3, clsINI.INI_LEGGI(path, sezMain, KeyFailAction3, ""))
            decodeCmb(ComboBoxGuasto4, clsINI.INI_LEGGI(path, sezMain, KeyFailAction4, ""))
            decodeCmb(ComboBoxGuasto5, clsINI.INI_LEGGI(path, sezMain, KeyFailAction5, ""))
            decodeCmb(ComboBoxGuasto6, clsINI.INI_LEGGI(path, sezMain, KeyFailAction6, ""))
            decodeCmb(ComboBoxGuasto7, clsINI.INI_LEGGI(path, sezMain, KeyFailAction7, ""))
            decodeCmb(ComboBoxGuasto8, clsINI.INI_LEGGI(path, sezMain, KeyFailAction8, ""))

            NumericUpDownValSicurezza1.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue1, "")
            NumericUpDownValSicurezza2.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue2, "")
            NumericUpDownValSicurezza3.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue3, "")
            NumericUpDownValSicurezza4.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue4, "")
            NumericUpDownValSicurezza5.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue5, "")
            NumericUpDownValSicurezza6.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue6, "")
            NumericUpDownValSicurezza7.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue7, "")
            NumericUpDownValSicurezza8.Value = clsINI.INI_LEGGI(path, sezMain, KeyFailValue8, "")

            ' The floating point and model combos are filled after the per-channel fields, so a
            ' bad channel value leaves these two at their designer selections.
            decodeCmb(ComboBoxTipoFloatingPoint, clsINI.INI_LEGGI(path, sezMain, KeyFloatingPointType, ""))

            decodeCmb(ComboBoxTipoMorsetti, clsINI.INI_LEGGI(path, sezMain, KeyModelType, ""))


            NumericUpDownOffsetCh1.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset1, "")
            NumericUpDownOffsetCh2.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset2, "")
            NumericUpDownOffsetCh3.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset3, "")
            NumericUpDownOffsetCh4.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset4, "")
            NumericUpDownOffsetCh5.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset5, "")
            NumericUpDownOffsetCh6.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset6, "")
            NumericUpDownOffsetCh7.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset7, "")
            NumericUpDownOffsetCh8.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffset8, "")

            NumericUpDownOffsetCjCh12.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ12, "")
            NumericUpDownOffsetCjCh34.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ34, "")
            NumericUpDownOffsetCjCh56.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ56, "")
            NumericUpDownOffsetCjCh78.Value = clsINI.INI_LEGGI(path, sezMain, KeyOffsetCJ78, "")

            decodeCmb(ComboBoxRevisioneHW, clsINI.INI_LEGGI(path, sezMain, KeyRevisionHW, ""))
        Catch err As Exception
            ' The default-file error uses its own resource message, which keeps it separate from
            ' the error shown for a file the user picked.
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, err)
        End Try
    End Sub


    ''' <summary>
    ''' Jumps straight to page 10, so at least 11 pages must exist in tabs; Timer4 is started only
    ''' after the page is shown and the buttons are set.
    ''' </summary>
    Private Sub btnTestCfg_Click(sender As Object, e As EventArgs) Handles btnTestCfg.Click
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
    End Sub

#End Region

#Region "Funzioni smistamento supporto rete e retro compatibilità"
    ''' <summary>
    ''' Splits v into two 16-bit words written to consecutive entries, high word first. For example,
    ''' v = 70000 gives 70000 \ 65536 = 1 in reply(ind) and 70000 Mod 65536 = 4464 in reply(ind +
    ''' 1). ind + 1 must be a valid index, and only values below 2^32 keep the high entry within 16
    ''' bits; a high part above Int32.MaxValue makes CInt throw OverflowException.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply As Integer(), ind As Integer, v As ULong)
        reply(ind) = CInt(v \ 65536)
        reply(ind + 1) = CInt(v Mod 65536)
    End Sub

#End Region

End Class
