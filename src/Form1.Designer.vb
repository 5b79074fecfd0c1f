<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.LP3971_UART_SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.INFO_TAB = New System.Windows.Forms.TabPage
        Me.INFO_RichTextBox = New System.Windows.Forms.RichTextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.SETUP_TAB = New System.Windows.Forms.TabPage
        Me.SETUP_6A_Lbl = New System.Windows.Forms.Label
        Me.SETUP_6_Lbl = New System.Windows.Forms.Label
        Me.SETUP_5_Lbl = New System.Windows.Forms.Label
        Me.SETUP_4_Lbl = New System.Windows.Forms.Label
        Me.SETUP_3_Lbl = New System.Windows.Forms.Label
        Me.SETUP_2_Lbl = New System.Windows.Forms.Label
        Me.SETUP_1_Lbl = New System.Windows.Forms.Label
        Me.OpenSerialPort_ComboBox = New System.Windows.Forms.ComboBox
        Me.Open_Port_BT = New System.Windows.Forms.Button
        Me.serial_port_Lbl = New System.Windows.Forms.Label
        Me.VOLTAGE_TAB = New System.Windows.Forms.TabPage
        Me.Set_LDOs_voltages_Lbl = New System.Windows.Forms.Label
        Me.Set_DCDC_Voltages_Lbl = New System.Windows.Forms.Label
        Me.FLASH_V_BUT = New System.Windows.Forms.Button
        Me.LDO5_BUT = New System.Windows.Forms.Button
        Me.LDO4_BUT = New System.Windows.Forms.Button
        Me.LDO3_BUT = New System.Windows.Forms.Button
        Me.LDO2_BUT = New System.Windows.Forms.Button
        Me.LDO1_BUT = New System.Windows.Forms.Button
        Me.LDO5_ComboBox = New System.Windows.Forms.ComboBox
        Me.LDO4_ComboBox = New System.Windows.Forms.ComboBox
        Me.LDO3_ComboBox = New System.Windows.Forms.ComboBox
        Me.LDO2_ComboBox = New System.Windows.Forms.ComboBox
        Me.LDO1_ComboBox = New System.Windows.Forms.ComboBox
        Me.LDO5_Lbl = New System.Windows.Forms.Label
        Me.LDO4_Lbl = New System.Windows.Forms.Label
        Me.LDO3_Lbl = New System.Windows.Forms.Label
        Me.LDO2_Lbl = New System.Windows.Forms.Label
        Me.LDO1_Lbl = New System.Windows.Forms.Label
        Me.DCDC3_BUT = New System.Windows.Forms.Button
        Me.DCDC2_BUT = New System.Windows.Forms.Button
        Me.DCDC3_Lbl = New System.Windows.Forms.Label
        Me.DCDC3_ComboBox = New System.Windows.Forms.ComboBox
        Me.DCDC2_Lbl = New System.Windows.Forms.Label
        Me.DCDC1_BUT = New System.Windows.Forms.Button
        Me.DCDC2_ComboBox = New System.Windows.Forms.ComboBox
        Me.DCDC1_Lbl = New System.Windows.Forms.Label
        Me.DCDC1_ComboBox = New System.Windows.Forms.ComboBox
        Me.Delay_Scroll_7_HScB = New System.Windows.Forms.HScrollBar
        Me.Delay_Scroll_6_HScB = New System.Windows.Forms.HScrollBar
        Me.Delay_Scroll_5_HScB = New System.Windows.Forms.HScrollBar
        Me.Delay_Scroll_4_HScB = New System.Windows.Forms.HScrollBar
        Me.Delay_Scroll_3_HScB = New System.Windows.Forms.HScrollBar
        Me.Delay_Scroll_2_HScB = New System.Windows.Forms.HScrollBar
        Me.Delay_Value_7_Lbl = New System.Windows.Forms.Label
        Me.Delay_Value_6_Lbl = New System.Windows.Forms.Label
        Me.Delay_Value_5_Lbl = New System.Windows.Forms.Label
        Me.Delay_Value_4_Lbl = New System.Windows.Forms.Label
        Me.Delay_Value_3_Lbl = New System.Windows.Forms.Label
        Me.Delay_Value_2_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name7_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name6_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name5_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name4_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name3_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name2_Lbl = New System.Windows.Forms.Label
        Me.Delay_Name1_Lbl = New System.Windows.Forms.Label
        Me.Delay_Value_1_Lbl = New System.Windows.Forms.Label
        Me.Delay_Scroll_1_HScB = New System.Windows.Forms.HScrollBar
        Me.Write_ORDER_FLASH_BUT = New System.Windows.Forms.Button
        Me.EIGHTH_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.Eighth_Order_Lbl = New System.Windows.Forms.Label
        Me.SEVENTH_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.SIXTH_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.FIFTH_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.FORTH_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.THIRD_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.SECOND_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.Seventh_Order_Lbl = New System.Windows.Forms.Label
        Me.Sixth_Order_Lbl = New System.Windows.Forms.Label
        Me.Fifth_Order_Lbl = New System.Windows.Forms.Label
        Me.Forth_Order_Lbl = New System.Windows.Forms.Label
        Me.Third_Order_Lbl = New System.Windows.Forms.Label
        Me.Second_Order_Lbl = New System.Windows.Forms.Label
        Me.FIRST_ORDER_ComboBox = New System.Windows.Forms.ComboBox
        Me.First_Order_Lbl = New System.Windows.Forms.Label
        Me.Power_Start_Order_Lbl = New System.Windows.Forms.Label
        Me.National_PictureBox = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.APP_TITLE_1_RTB = New System.Windows.Forms.RichTextBox
        Me.APP_TITLE_2_TBox = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Dim TabPage2 As System.Windows.Forms.TabPage
        TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl1.SuspendLayout()
        Me.INFO_TAB.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SETUP_TAB.SuspendLayout()
        Me.VOLTAGE_TAB.SuspendLayout()
        TabPage2.SuspendLayout()
        CType(Me.National_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LP3971_UART_SerialPort
        '
        Me.LP3971_UART_SerialPort.BaudRate = 19200
        Me.LP3971_UART_SerialPort.PortName = "1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.INFO_TAB)
        Me.TabControl1.Controls.Add(Me.SETUP_TAB)
        Me.TabControl1.Controls.Add(Me.VOLTAGE_TAB)
        Me.TabControl1.Controls.Add(TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 121)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(862, 450)
        Me.TabControl1.TabIndex = 0
        '
        'INFO_TAB
        '
        Me.INFO_TAB.Controls.Add(Me.INFO_RichTextBox)
        Me.INFO_TAB.Controls.Add(Me.PictureBox2)
        Me.INFO_TAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INFO_TAB.Location = New System.Drawing.Point(4, 24)
        Me.INFO_TAB.Name = "INFO_TAB"
        Me.INFO_TAB.Padding = New System.Windows.Forms.Padding(3)
        Me.INFO_TAB.Size = New System.Drawing.Size(854, 422)
        Me.INFO_TAB.TabIndex = 2
        Me.INFO_TAB.Text = "INFO"
        Me.INFO_TAB.UseVisualStyleBackColor = True
        '
        'INFO_RichTextBox
        '
        Me.INFO_RichTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INFO_RichTextBox.Location = New System.Drawing.Point(3, 17)
        Me.INFO_RichTextBox.Name = "INFO_RichTextBox"
        Me.INFO_RichTextBox.ReadOnly = True
        Me.INFO_RichTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.INFO_RichTextBox.Size = New System.Drawing.Size(323, 406)
        Me.INFO_RichTextBox.TabIndex = 2
        Me.INFO_RichTextBox.Text = resources.GetString("INFO_RichTextBox.Text")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(332, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(519, 399)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'SETUP_TAB
        '
        Me.SETUP_TAB.Controls.Add(Me.SETUP_6A_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.SETUP_6_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.SETUP_5_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.SETUP_4_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.SETUP_3_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.SETUP_2_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.SETUP_1_Lbl)
        Me.SETUP_TAB.Controls.Add(Me.OpenSerialPort_ComboBox)
        Me.SETUP_TAB.Controls.Add(Me.Open_Port_BT)
        Me.SETUP_TAB.Controls.Add(Me.serial_port_Lbl)
        Me.SETUP_TAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SETUP_TAB.Location = New System.Drawing.Point(4, 24)
        Me.SETUP_TAB.Name = "SETUP_TAB"
        Me.SETUP_TAB.Padding = New System.Windows.Forms.Padding(3)
        Me.SETUP_TAB.Size = New System.Drawing.Size(854, 422)
        Me.SETUP_TAB.TabIndex = 0
        Me.SETUP_TAB.Text = "SETUP"
        Me.SETUP_TAB.UseVisualStyleBackColor = True
        '
        'SETUP_6A_Lbl
        '
        Me.SETUP_6A_Lbl.AutoSize = True
        Me.SETUP_6A_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SETUP_6A_Lbl.Location = New System.Drawing.Point(35, 260)
        Me.SETUP_6A_Lbl.Name = "SETUP_6A_Lbl"
        Me.SETUP_6A_Lbl.Size = New System.Drawing.Size(543, 20)
        Me.SETUP_6A_Lbl.TabIndex = 14
        Me.SETUP_6A_Lbl.Text = "by clicking on VOLTAGE CONTROL and SEQUENCING tabs above"
        '
        'SETUP_6_Lbl
        '
        Me.SETUP_6_Lbl.AutoSize = True
        Me.SETUP_6_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SETUP_6_Lbl.Location = New System.Drawing.Point(15, 240)
        Me.SETUP_6_Lbl.Name = "SETUP_6_Lbl"
        Me.SETUP_6_Lbl.Size = New System.Drawing.Size(543, 20)
        Me.SETUP_6_Lbl.TabIndex = 13
        Me.SETUP_6_Lbl.Text = "6. You are now ready to access/modify the power suply parameters"
        '
        'SETUP_5_Lbl
        '
        Me.SETUP_5_Lbl.AutoSize = True
        Me.SETUP_5_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SETUP_5_Lbl.Location = New System.Drawing.Point(15, 200)
        Me.SETUP_5_Lbl.Name = "SETUP_5_Lbl"
        Me.SETUP_5_Lbl.Size = New System.Drawing.Size(488, 20)
        Me.SETUP_5_Lbl.TabIndex = 12
        Me.SETUP_5_Lbl.Text = "5. Open the serial port by clicking on the ""Open Port"" button"
        '
        'SETUP_4_Lbl
        '
        Me.SETUP_4_Lbl.AutoSize = True
        Me.SETUP_4_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.SETUP_4_Lbl.Location = New System.Drawing.Point(15, 160)
        Me.SETUP_4_Lbl.Name = "SETUP_4_Lbl"
        Me.SETUP_4_Lbl.Size = New System.Drawing.Size(371, 20)
        Me.SETUP_4_Lbl.TabIndex = 11
        Me.SETUP_4_Lbl.Text = "4. Select the available serial port from the list"
        '
        'SETUP_3_Lbl
        '
        Me.SETUP_3_Lbl.AutoSize = True
        Me.SETUP_3_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.SETUP_3_Lbl.Location = New System.Drawing.Point(15, 120)
        Me.SETUP_3_Lbl.Name = "SETUP_3_Lbl"
        Me.SETUP_3_Lbl.Size = New System.Drawing.Size(583, 20)
        Me.SETUP_3_Lbl.TabIndex = 10
        Me.SETUP_3_Lbl.Text = "3. Press the yellow pushbutton on the EVB, verify that all 3 LEDs are on"
        '
        'SETUP_2_Lbl
        '
        Me.SETUP_2_Lbl.AutoSize = True
        Me.SETUP_2_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.SETUP_2_Lbl.Location = New System.Drawing.Point(15, 80)
        Me.SETUP_2_Lbl.Name = "SETUP_2_Lbl"
        Me.SETUP_2_Lbl.Size = New System.Drawing.Size(462, 20)
        Me.SETUP_2_Lbl.TabIndex = 9
        Me.SETUP_2_Lbl.Text = "2. Connect the +5V DC power supply to the LP3971 EVB"
        '
        'SETUP_1_Lbl
        '
        Me.SETUP_1_Lbl.AutoSize = True
        Me.SETUP_1_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SETUP_1_Lbl.Location = New System.Drawing.Point(15, 40)
        Me.SETUP_1_Lbl.Name = "SETUP_1_Lbl"
        Me.SETUP_1_Lbl.Size = New System.Drawing.Size(565, 20)
        Me.SETUP_1_Lbl.TabIndex = 8
        Me.SETUP_1_Lbl.Text = "1. Connect the serial port cable between the PC and the LP3971 EVB"
        '
        'OpenSerialPort_ComboBox
        '
        Me.OpenSerialPort_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSerialPort_ComboBox.FormattingEnabled = True
        Me.OpenSerialPort_ComboBox.Location = New System.Drawing.Point(561, 157)
        Me.OpenSerialPort_ComboBox.Name = "OpenSerialPort_ComboBox"
        Me.OpenSerialPort_ComboBox.Size = New System.Drawing.Size(107, 28)
        Me.OpenSerialPort_ComboBox.TabIndex = 3
        '
        'Open_Port_BT
        '
        Me.Open_Port_BT.Enabled = False
        Me.Open_Port_BT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_Port_BT.Location = New System.Drawing.Point(561, 195)
        Me.Open_Port_BT.Name = "Open_Port_BT"
        Me.Open_Port_BT.Size = New System.Drawing.Size(107, 30)
        Me.Open_Port_BT.TabIndex = 2
        Me.Open_Port_BT.Text = "Open Port"
        Me.Open_Port_BT.UseVisualStyleBackColor = True
        '
        'serial_port_Lbl
        '
        Me.serial_port_Lbl.AutoSize = True
        Me.serial_port_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serial_port_Lbl.Location = New System.Drawing.Point(457, 160)
        Me.serial_port_Lbl.Name = "serial_port_Lbl"
        Me.serial_port_Lbl.Size = New System.Drawing.Size(98, 20)
        Me.serial_port_Lbl.TabIndex = 1
        Me.serial_port_Lbl.Text = "Serial Port:"
        '
        'VOLTAGE_TAB
        '
        Me.VOLTAGE_TAB.Controls.Add(Me.RichTextBox1)
        Me.VOLTAGE_TAB.Controls.Add(Me.Set_LDOs_voltages_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.Set_DCDC_Voltages_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.FLASH_V_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO5_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO4_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO3_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO2_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO1_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO5_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO4_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO3_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO2_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO1_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO5_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO4_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO3_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO2_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.LDO1_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC3_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC2_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC3_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC3_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC2_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC1_BUT)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC2_ComboBox)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC1_Lbl)
        Me.VOLTAGE_TAB.Controls.Add(Me.DCDC1_ComboBox)
        Me.VOLTAGE_TAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VOLTAGE_TAB.Location = New System.Drawing.Point(4, 24)
        Me.VOLTAGE_TAB.Name = "VOLTAGE_TAB"
        Me.VOLTAGE_TAB.Padding = New System.Windows.Forms.Padding(3)
        Me.VOLTAGE_TAB.Size = New System.Drawing.Size(854, 422)
        Me.VOLTAGE_TAB.TabIndex = 1
        Me.VOLTAGE_TAB.Text = "VOLTAGE CONTROL"
        Me.VOLTAGE_TAB.UseVisualStyleBackColor = True
        '
        'Set_LDOs_voltages_Lbl
        '
        Me.Set_LDOs_voltages_Lbl.AutoSize = True
        Me.Set_LDOs_voltages_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_LDOs_voltages_Lbl.Location = New System.Drawing.Point(415, 23)
        Me.Set_LDOs_voltages_Lbl.Name = "Set_LDOs_voltages_Lbl"
        Me.Set_LDOs_voltages_Lbl.Size = New System.Drawing.Size(153, 18)
        Me.Set_LDOs_voltages_Lbl.TabIndex = 30
        Me.Set_LDOs_voltages_Lbl.Text = "Set LDO's voltages"
        '
        'Set_DCDC_Voltages_Lbl
        '
        Me.Set_DCDC_Voltages_Lbl.AutoSize = True
        Me.Set_DCDC_Voltages_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_DCDC_Voltages_Lbl.Location = New System.Drawing.Point(39, 23)
        Me.Set_DCDC_Voltages_Lbl.Name = "Set_DCDC_Voltages_Lbl"
        Me.Set_DCDC_Voltages_Lbl.Size = New System.Drawing.Size(167, 18)
        Me.Set_DCDC_Voltages_Lbl.TabIndex = 27
        Me.Set_DCDC_Voltages_Lbl.Text = "Set DCDC's voltages"
        '
        'FLASH_V_BUT
        '
        Me.FLASH_V_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLASH_V_BUT.Location = New System.Drawing.Point(130, 261)
        Me.FLASH_V_BUT.Name = "FLASH_V_BUT"
        Me.FLASH_V_BUT.Size = New System.Drawing.Size(152, 32)
        Me.FLASH_V_BUT.TabIndex = 25
        Me.FLASH_V_BUT.Text = "Write to FLASH"
        Me.FLASH_V_BUT.UseVisualStyleBackColor = True
        '
        'LDO5_BUT
        '
        Me.LDO5_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO5_BUT.Location = New System.Drawing.Point(631, 323)
        Me.LDO5_BUT.Name = "LDO5_BUT"
        Me.LDO5_BUT.Size = New System.Drawing.Size(115, 23)
        Me.LDO5_BUT.TabIndex = 24
        Me.LDO5_BUT.Text = "SET LDO 5"
        Me.LDO5_BUT.UseVisualStyleBackColor = True
        '
        'LDO4_BUT
        '
        Me.LDO4_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO4_BUT.Location = New System.Drawing.Point(631, 258)
        Me.LDO4_BUT.Name = "LDO4_BUT"
        Me.LDO4_BUT.Size = New System.Drawing.Size(115, 23)
        Me.LDO4_BUT.TabIndex = 23
        Me.LDO4_BUT.Text = "SET LDO 4"
        Me.LDO4_BUT.UseVisualStyleBackColor = True
        '
        'LDO3_BUT
        '
        Me.LDO3_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO3_BUT.Location = New System.Drawing.Point(631, 194)
        Me.LDO3_BUT.Name = "LDO3_BUT"
        Me.LDO3_BUT.Size = New System.Drawing.Size(115, 24)
        Me.LDO3_BUT.TabIndex = 22
        Me.LDO3_BUT.Text = "SET LDO 3"
        Me.LDO3_BUT.UseVisualStyleBackColor = True
        '
        'LDO2_BUT
        '
        Me.LDO2_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2_BUT.Location = New System.Drawing.Point(631, 129)
        Me.LDO2_BUT.Name = "LDO2_BUT"
        Me.LDO2_BUT.Size = New System.Drawing.Size(115, 24)
        Me.LDO2_BUT.TabIndex = 21
        Me.LDO2_BUT.Text = "SET LDO 2"
        Me.LDO2_BUT.UseVisualStyleBackColor = True
        '
        'LDO1_BUT
        '
        Me.LDO1_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1_BUT.Location = New System.Drawing.Point(631, 65)
        Me.LDO1_BUT.Name = "LDO1_BUT"
        Me.LDO1_BUT.Size = New System.Drawing.Size(115, 24)
        Me.LDO1_BUT.TabIndex = 20
        Me.LDO1_BUT.Text = "SET LDO 1"
        Me.LDO1_BUT.UseVisualStyleBackColor = True
        '
        'LDO5_ComboBox
        '
        Me.LDO5_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO5_ComboBox.FormattingEnabled = True
        Me.LDO5_ComboBox.Items.AddRange(New Object() {"1.00V", "1.05V", "1.10V", "1.15V", "1.20V", "1.25V", "1.30V", "1.35V", "1.40V", "1.50V", "1.80V", "1.90V", "2.50V", "2.80V", "3.00V", "3.30V"})
        Me.LDO5_ComboBox.Location = New System.Drawing.Point(550, 323)
        Me.LDO5_ComboBox.Name = "LDO5_ComboBox"
        Me.LDO5_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.LDO5_ComboBox.TabIndex = 19
        '
        'LDO4_ComboBox
        '
        Me.LDO4_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO4_ComboBox.FormattingEnabled = True
        Me.LDO4_ComboBox.Items.AddRange(New Object() {"1.00V", "1.05V", "1.10V", "1.15V", "1.20V", "1.25V", "1.30V", "1.35V", "1.40V", "1.50V", "1.80V", "1.90V", "2.50V", "2.80V", "3.00V", "3.30V"})
        Me.LDO4_ComboBox.Location = New System.Drawing.Point(550, 258)
        Me.LDO4_ComboBox.Name = "LDO4_ComboBox"
        Me.LDO4_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.LDO4_ComboBox.TabIndex = 18
        '
        'LDO3_ComboBox
        '
        Me.LDO3_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO3_ComboBox.FormattingEnabled = True
        Me.LDO3_ComboBox.Items.AddRange(New Object() {"1.80V", "1.90V", "2.00V", "2.10V", "2.20V", "2.30V", "2.40V", "2.50V", "2.60V", "2.70V", "2.80V", "2.90V", "3.00V", "3.10V", "3.20V", "3.30V"})
        Me.LDO3_ComboBox.Location = New System.Drawing.Point(550, 194)
        Me.LDO3_ComboBox.Name = "LDO3_ComboBox"
        Me.LDO3_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.LDO3_ComboBox.TabIndex = 17
        '
        'LDO2_ComboBox
        '
        Me.LDO2_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2_ComboBox.FormattingEnabled = True
        Me.LDO2_ComboBox.Items.AddRange(New Object() {"1.80V", "1.90V", "2.00V", "2.10V", "2.20V", "2.30V", "2.40V", "2.50V", "2.60V", "2.70V", "2.80V", "2.90V", "3.00V", "3.10V", "3.20V", "3.30V"})
        Me.LDO2_ComboBox.Location = New System.Drawing.Point(550, 129)
        Me.LDO2_ComboBox.Name = "LDO2_ComboBox"
        Me.LDO2_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.LDO2_ComboBox.TabIndex = 16
        '
        'LDO1_ComboBox
        '
        Me.LDO1_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1_ComboBox.FormattingEnabled = True
        Me.LDO1_ComboBox.Items.AddRange(New Object() {"1.80V", "1.90V", "2.00V", "2.10V", "2.20V", "2.30V", "2.40V", "2.50V", "2.60V", "2.70V", "2.80V", "2.90V", "3.00V", "3.10V", "3.20V", "3.30V"})
        Me.LDO1_ComboBox.Location = New System.Drawing.Point(550, 65)
        Me.LDO1_ComboBox.Name = "LDO1_ComboBox"
        Me.LDO1_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.LDO1_ComboBox.TabIndex = 15
        '
        'LDO5_Lbl
        '
        Me.LDO5_Lbl.AutoSize = True
        Me.LDO5_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO5_Lbl.Location = New System.Drawing.Point(415, 325)
        Me.LDO5_Lbl.Name = "LDO5_Lbl"
        Me.LDO5_Lbl.Size = New System.Drawing.Size(112, 16)
        Me.LDO5_Lbl.TabIndex = 14
        Me.LDO5_Lbl.Text = "LDO 5 Voltage:"
        '
        'LDO4_Lbl
        '
        Me.LDO4_Lbl.AutoSize = True
        Me.LDO4_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO4_Lbl.Location = New System.Drawing.Point(415, 261)
        Me.LDO4_Lbl.Name = "LDO4_Lbl"
        Me.LDO4_Lbl.Size = New System.Drawing.Size(112, 16)
        Me.LDO4_Lbl.TabIndex = 13
        Me.LDO4_Lbl.Text = "LDO 4 Voltage:"
        '
        'LDO3_Lbl
        '
        Me.LDO3_Lbl.AutoSize = True
        Me.LDO3_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO3_Lbl.Location = New System.Drawing.Point(415, 196)
        Me.LDO3_Lbl.Name = "LDO3_Lbl"
        Me.LDO3_Lbl.Size = New System.Drawing.Size(112, 16)
        Me.LDO3_Lbl.TabIndex = 12
        Me.LDO3_Lbl.Text = "LDO 3 Voltage:"
        '
        'LDO2_Lbl
        '
        Me.LDO2_Lbl.AutoSize = True
        Me.LDO2_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO2_Lbl.Location = New System.Drawing.Point(415, 131)
        Me.LDO2_Lbl.Name = "LDO2_Lbl"
        Me.LDO2_Lbl.Size = New System.Drawing.Size(112, 16)
        Me.LDO2_Lbl.TabIndex = 11
        Me.LDO2_Lbl.Text = "LDO 2 Voltage:"
        '
        'LDO1_Lbl
        '
        Me.LDO1_Lbl.AutoSize = True
        Me.LDO1_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDO1_Lbl.Location = New System.Drawing.Point(415, 67)
        Me.LDO1_Lbl.Name = "LDO1_Lbl"
        Me.LDO1_Lbl.Size = New System.Drawing.Size(112, 16)
        Me.LDO1_Lbl.TabIndex = 10
        Me.LDO1_Lbl.Text = "LDO 1 Voltage:"
        '
        'DCDC3_BUT
        '
        Me.DCDC3_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC3_BUT.Location = New System.Drawing.Point(255, 194)
        Me.DCDC3_BUT.Name = "DCDC3_BUT"
        Me.DCDC3_BUT.Size = New System.Drawing.Size(115, 24)
        Me.DCDC3_BUT.TabIndex = 9
        Me.DCDC3_BUT.Text = "SET DC/DC 3"
        Me.DCDC3_BUT.UseVisualStyleBackColor = True
        '
        'DCDC2_BUT
        '
        Me.DCDC2_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC2_BUT.Location = New System.Drawing.Point(255, 129)
        Me.DCDC2_BUT.Name = "DCDC2_BUT"
        Me.DCDC2_BUT.Size = New System.Drawing.Size(115, 24)
        Me.DCDC2_BUT.TabIndex = 8
        Me.DCDC2_BUT.Text = "SET DC/DC 2"
        Me.DCDC2_BUT.UseVisualStyleBackColor = True
        '
        'DCDC3_Lbl
        '
        Me.DCDC3_Lbl.AutoSize = True
        Me.DCDC3_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC3_Lbl.Location = New System.Drawing.Point(39, 196)
        Me.DCDC3_Lbl.Name = "DCDC3_Lbl"
        Me.DCDC3_Lbl.Size = New System.Drawing.Size(129, 16)
        Me.DCDC3_Lbl.TabIndex = 7
        Me.DCDC3_Lbl.Text = "DC/DC 3 Voltage:"
        '
        'DCDC3_ComboBox
        '
        Me.DCDC3_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC3_ComboBox.FormattingEnabled = True
        Me.DCDC3_ComboBox.Items.AddRange(New Object() {"0.80V", "0.85V", "0.90V", "0.95V", "1.00V", "1.05V", "1.10V", "1.15V", "1.20V", "1.25V", "1.30V", "1.35V", "1.40V", "1.45V", "1.50V", "1.60V", "1.65V", "1.70V", "1.80V", "1.90V", "2.50V", "2.80V", "3.00V", "3.30V"})
        Me.DCDC3_ComboBox.Location = New System.Drawing.Point(174, 194)
        Me.DCDC3_ComboBox.Name = "DCDC3_ComboBox"
        Me.DCDC3_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.DCDC3_ComboBox.TabIndex = 6
        '
        'DCDC2_Lbl
        '
        Me.DCDC2_Lbl.AutoSize = True
        Me.DCDC2_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC2_Lbl.Location = New System.Drawing.Point(39, 131)
        Me.DCDC2_Lbl.Name = "DCDC2_Lbl"
        Me.DCDC2_Lbl.Size = New System.Drawing.Size(129, 16)
        Me.DCDC2_Lbl.TabIndex = 4
        Me.DCDC2_Lbl.Text = "DC/DC 2 Voltage:"
        '
        'DCDC1_BUT
        '
        Me.DCDC1_BUT.Enabled = False
        Me.DCDC1_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC1_BUT.Location = New System.Drawing.Point(255, 65)
        Me.DCDC1_BUT.Name = "DCDC1_BUT"
        Me.DCDC1_BUT.Size = New System.Drawing.Size(115, 24)
        Me.DCDC1_BUT.TabIndex = 3
        Me.DCDC1_BUT.Text = "SET DC/DC 1"
        Me.DCDC1_BUT.UseVisualStyleBackColor = True
        '
        'DCDC2_ComboBox
        '
        Me.DCDC2_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC2_ComboBox.FormattingEnabled = True
        Me.DCDC2_ComboBox.Items.AddRange(New Object() {"0.80V", "0.85V", "0.90V", "0.95V", "1.00V", "1.05V", "1.10V", "1.15V", "1.20V", "1.25V", "1.30V", "1.35V", "1.40V", "1.45V", "1.50V", "1.60V", "1.65V", "1.70V", "1.80V", "1.90V", "2.50V", "2.80V", "3.00V", "3.30V"})
        Me.DCDC2_ComboBox.Location = New System.Drawing.Point(174, 129)
        Me.DCDC2_ComboBox.Name = "DCDC2_ComboBox"
        Me.DCDC2_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.DCDC2_ComboBox.TabIndex = 2
        '
        'DCDC1_Lbl
        '
        Me.DCDC1_Lbl.AutoSize = True
        Me.DCDC1_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC1_Lbl.Location = New System.Drawing.Point(39, 67)
        Me.DCDC1_Lbl.Name = "DCDC1_Lbl"
        Me.DCDC1_Lbl.Size = New System.Drawing.Size(129, 16)
        Me.DCDC1_Lbl.TabIndex = 1
        Me.DCDC1_Lbl.Text = "DC/DC 1 Voltage:"
        '
        'DCDC1_ComboBox
        '
        Me.DCDC1_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCDC1_ComboBox.FormattingEnabled = True
        Me.DCDC1_ComboBox.Items.AddRange(New Object() {"0.80V", "0.85V", "0.90V", "0.95V", "1.00V", "1.05V", "1.10V", "1.15V", "1.20V", "1.25V", "1.30V", "1.35V", "1.40V", "1.45V", "1.50V", "1.60V", "1.65V", "1.70V", "1.80V", "1.90V", "2.50V", "2.80V", "3.00V", "3.30V"})
        Me.DCDC1_ComboBox.Location = New System.Drawing.Point(174, 65)
        Me.DCDC1_ComboBox.Name = "DCDC1_ComboBox"
        Me.DCDC1_ComboBox.Size = New System.Drawing.Size(64, 24)
        Me.DCDC1_ComboBox.TabIndex = 0
        '
        'TabPage2
        '
        TabPage2.Controls.Add(Me.RichTextBox2)
        TabPage2.Controls.Add(Me.Delay_Scroll_7_HScB)
        TabPage2.Controls.Add(Me.Delay_Scroll_6_HScB)
        TabPage2.Controls.Add(Me.Delay_Scroll_5_HScB)
        TabPage2.Controls.Add(Me.Delay_Scroll_4_HScB)
        TabPage2.Controls.Add(Me.Delay_Scroll_3_HScB)
        TabPage2.Controls.Add(Me.Delay_Scroll_2_HScB)
        TabPage2.Controls.Add(Me.Delay_Value_7_Lbl)
        TabPage2.Controls.Add(Me.Delay_Value_6_Lbl)
        TabPage2.Controls.Add(Me.Delay_Value_5_Lbl)
        TabPage2.Controls.Add(Me.Delay_Value_4_Lbl)
        TabPage2.Controls.Add(Me.Delay_Value_3_Lbl)
        TabPage2.Controls.Add(Me.Delay_Value_2_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name7_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name6_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name5_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name4_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name3_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name2_Lbl)
        TabPage2.Controls.Add(Me.Delay_Name1_Lbl)
        TabPage2.Controls.Add(Me.Delay_Value_1_Lbl)
        TabPage2.Controls.Add(Me.Delay_Scroll_1_HScB)
        TabPage2.Controls.Add(Me.Write_ORDER_FLASH_BUT)
        TabPage2.Controls.Add(Me.EIGHTH_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.Eighth_Order_Lbl)
        TabPage2.Controls.Add(Me.SEVENTH_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.SIXTH_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.FIFTH_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.FORTH_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.THIRD_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.SECOND_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.Seventh_Order_Lbl)
        TabPage2.Controls.Add(Me.Sixth_Order_Lbl)
        TabPage2.Controls.Add(Me.Fifth_Order_Lbl)
        TabPage2.Controls.Add(Me.Forth_Order_Lbl)
        TabPage2.Controls.Add(Me.Third_Order_Lbl)
        TabPage2.Controls.Add(Me.Second_Order_Lbl)
        TabPage2.Controls.Add(Me.FIRST_ORDER_ComboBox)
        TabPage2.Controls.Add(Me.First_Order_Lbl)
        TabPage2.Controls.Add(Me.Power_Start_Order_Lbl)
        TabPage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage2.Location = New System.Drawing.Point(4, 24)
        TabPage2.Name = "SEQUENCING_TAB"
        TabPage2.Size = New System.Drawing.Size(854, 422)
        TabPage2.TabIndex = 3
        TabPage2.Text = "SEQUENCING"
        TabPage2.UseVisualStyleBackColor = True
        '
        'Delay_Scroll_7_HScB
        '
        Me.Delay_Scroll_7_HScB.Location = New System.Drawing.Point(440, 300)
        Me.Delay_Scroll_7_HScB.Maximum = 255
        Me.Delay_Scroll_7_HScB.Name = "Delay_Scroll_7_HScB"
        Me.Delay_Scroll_7_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_7_HScB.TabIndex = 41
        '
        'Delay_Scroll_6_HScB
        '
        Me.Delay_Scroll_6_HScB.Location = New System.Drawing.Point(440, 262)
        Me.Delay_Scroll_6_HScB.Maximum = 255
        Me.Delay_Scroll_6_HScB.Name = "Delay_Scroll_6_HScB"
        Me.Delay_Scroll_6_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_6_HScB.TabIndex = 40
        '
        'Delay_Scroll_5_HScB
        '
        Me.Delay_Scroll_5_HScB.Location = New System.Drawing.Point(440, 224)
        Me.Delay_Scroll_5_HScB.Maximum = 255
        Me.Delay_Scroll_5_HScB.Name = "Delay_Scroll_5_HScB"
        Me.Delay_Scroll_5_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_5_HScB.TabIndex = 39
        '
        'Delay_Scroll_4_HScB
        '
        Me.Delay_Scroll_4_HScB.Location = New System.Drawing.Point(440, 186)
        Me.Delay_Scroll_4_HScB.Maximum = 255
        Me.Delay_Scroll_4_HScB.Name = "Delay_Scroll_4_HScB"
        Me.Delay_Scroll_4_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_4_HScB.TabIndex = 38
        '
        'Delay_Scroll_3_HScB
        '
        Me.Delay_Scroll_3_HScB.Location = New System.Drawing.Point(440, 148)
        Me.Delay_Scroll_3_HScB.Maximum = 255
        Me.Delay_Scroll_3_HScB.Name = "Delay_Scroll_3_HScB"
        Me.Delay_Scroll_3_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_3_HScB.TabIndex = 37
        '
        'Delay_Scroll_2_HScB
        '
        Me.Delay_Scroll_2_HScB.Location = New System.Drawing.Point(440, 110)
        Me.Delay_Scroll_2_HScB.Maximum = 255
        Me.Delay_Scroll_2_HScB.Name = "Delay_Scroll_2_HScB"
        Me.Delay_Scroll_2_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_2_HScB.TabIndex = 36
        '
        'Delay_Value_7_Lbl
        '
        Me.Delay_Value_7_Lbl.AutoSize = True
        Me.Delay_Value_7_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_7_Lbl.Location = New System.Drawing.Point(660, 303)
        Me.Delay_Value_7_Lbl.Name = "Delay_Value_7_Lbl"
        Me.Delay_Value_7_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_7_Lbl.TabIndex = 35
        Me.Delay_Value_7_Lbl.Text = "0.75mSec"
        '
        'Delay_Value_6_Lbl
        '
        Me.Delay_Value_6_Lbl.AutoSize = True
        Me.Delay_Value_6_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_6_Lbl.Location = New System.Drawing.Point(660, 265)
        Me.Delay_Value_6_Lbl.Name = "Delay_Value_6_Lbl"
        Me.Delay_Value_6_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_6_Lbl.TabIndex = 34
        Me.Delay_Value_6_Lbl.Text = "0.75mSec"
        '
        'Delay_Value_5_Lbl
        '
        Me.Delay_Value_5_Lbl.AutoSize = True
        Me.Delay_Value_5_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_5_Lbl.Location = New System.Drawing.Point(660, 227)
        Me.Delay_Value_5_Lbl.Name = "Delay_Value_5_Lbl"
        Me.Delay_Value_5_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_5_Lbl.TabIndex = 33
        Me.Delay_Value_5_Lbl.Text = "0.75mSec"
        '
        'Delay_Value_4_Lbl
        '
        Me.Delay_Value_4_Lbl.AutoSize = True
        Me.Delay_Value_4_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_4_Lbl.Location = New System.Drawing.Point(660, 189)
        Me.Delay_Value_4_Lbl.Name = "Delay_Value_4_Lbl"
        Me.Delay_Value_4_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_4_Lbl.TabIndex = 32
        Me.Delay_Value_4_Lbl.Text = "0.75mSec"
        '
        'Delay_Value_3_Lbl
        '
        Me.Delay_Value_3_Lbl.AutoSize = True
        Me.Delay_Value_3_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_3_Lbl.Location = New System.Drawing.Point(660, 151)
        Me.Delay_Value_3_Lbl.Name = "Delay_Value_3_Lbl"
        Me.Delay_Value_3_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_3_Lbl.TabIndex = 31
        Me.Delay_Value_3_Lbl.Text = "0.75mSec"
        '
        'Delay_Value_2_Lbl
        '
        Me.Delay_Value_2_Lbl.AutoSize = True
        Me.Delay_Value_2_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_2_Lbl.Location = New System.Drawing.Point(660, 113)
        Me.Delay_Value_2_Lbl.Name = "Delay_Value_2_Lbl"
        Me.Delay_Value_2_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_2_Lbl.TabIndex = 30
        Me.Delay_Value_2_Lbl.Text = "0.75mSec"
        '
        'Delay_Name7_Lbl
        '
        Me.Delay_Name7_Lbl.AutoSize = True
        Me.Delay_Name7_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name7_Lbl.Location = New System.Drawing.Point(263, 303)
        Me.Delay_Name7_Lbl.Name = "Delay_Name7_Lbl"
        Me.Delay_Name7_Lbl.Size = New System.Drawing.Size(177, 16)
        Me.Delay_Name7_Lbl.TabIndex = 29
        Me.Delay_Name7_Lbl.Text = "Seventh to Eighth Delay:"
        '
        'Delay_Name6_Lbl
        '
        Me.Delay_Name6_Lbl.AutoSize = True
        Me.Delay_Name6_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name6_Lbl.Location = New System.Drawing.Point(263, 265)
        Me.Delay_Name6_Lbl.Name = "Delay_Name6_Lbl"
        Me.Delay_Name6_Lbl.Size = New System.Drawing.Size(167, 16)
        Me.Delay_Name6_Lbl.TabIndex = 28
        Me.Delay_Name6_Lbl.Text = "Sixth to Seventh Delay:"
        '
        'Delay_Name5_Lbl
        '
        Me.Delay_Name5_Lbl.AutoSize = True
        Me.Delay_Name5_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name5_Lbl.Location = New System.Drawing.Point(263, 227)
        Me.Delay_Name5_Lbl.Name = "Delay_Name5_Lbl"
        Me.Delay_Name5_Lbl.Size = New System.Drawing.Size(140, 16)
        Me.Delay_Name5_Lbl.TabIndex = 27
        Me.Delay_Name5_Lbl.Text = "Fifth to Sixth Delay:"
        '
        'Delay_Name4_Lbl
        '
        Me.Delay_Name4_Lbl.AutoSize = True
        Me.Delay_Name4_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name4_Lbl.Location = New System.Drawing.Point(263, 189)
        Me.Delay_Name4_Lbl.Name = "Delay_Name4_Lbl"
        Me.Delay_Name4_Lbl.Size = New System.Drawing.Size(142, 16)
        Me.Delay_Name4_Lbl.TabIndex = 26
        Me.Delay_Name4_Lbl.Text = "Forth to Fifth Delay:"
        '
        'Delay_Name3_Lbl
        '
        Me.Delay_Name3_Lbl.AutoSize = True
        Me.Delay_Name3_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name3_Lbl.Location = New System.Drawing.Point(263, 151)
        Me.Delay_Name3_Lbl.Name = "Delay_Name3_Lbl"
        Me.Delay_Name3_Lbl.Size = New System.Drawing.Size(157, 16)
        Me.Delay_Name3_Lbl.TabIndex = 25
        Me.Delay_Name3_Lbl.Text = "Third to Fourth Delay:"
        '
        'Delay_Name2_Lbl
        '
        Me.Delay_Name2_Lbl.AutoSize = True
        Me.Delay_Name2_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name2_Lbl.Location = New System.Drawing.Point(263, 113)
        Me.Delay_Name2_Lbl.Name = "Delay_Name2_Lbl"
        Me.Delay_Name2_Lbl.Size = New System.Drawing.Size(167, 16)
        Me.Delay_Name2_Lbl.TabIndex = 24
        Me.Delay_Name2_Lbl.Text = "Second to Third Delay:"
        '
        'Delay_Name1_Lbl
        '
        Me.Delay_Name1_Lbl.AutoSize = True
        Me.Delay_Name1_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Name1_Lbl.Location = New System.Drawing.Point(263, 75)
        Me.Delay_Name1_Lbl.Name = "Delay_Name1_Lbl"
        Me.Delay_Name1_Lbl.Size = New System.Drawing.Size(161, 16)
        Me.Delay_Name1_Lbl.TabIndex = 23
        Me.Delay_Name1_Lbl.Text = "First to Second Delay:"
        '
        'Delay_Value_1_Lbl
        '
        Me.Delay_Value_1_Lbl.AutoSize = True
        Me.Delay_Value_1_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay_Value_1_Lbl.Location = New System.Drawing.Point(660, 75)
        Me.Delay_Value_1_Lbl.Name = "Delay_Value_1_Lbl"
        Me.Delay_Value_1_Lbl.Size = New System.Drawing.Size(75, 16)
        Me.Delay_Value_1_Lbl.TabIndex = 22
        Me.Delay_Value_1_Lbl.Text = "0.75mSec"
        '
        'Delay_Scroll_1_HScB
        '
        Me.Delay_Scroll_1_HScB.Location = New System.Drawing.Point(440, 72)
        Me.Delay_Scroll_1_HScB.Maximum = 255
        Me.Delay_Scroll_1_HScB.Name = "Delay_Scroll_1_HScB"
        Me.Delay_Scroll_1_HScB.Size = New System.Drawing.Size(200, 22)
        Me.Delay_Scroll_1_HScB.TabIndex = 21
        '
        'Write_ORDER_FLASH_BUT
        '
        Me.Write_ORDER_FLASH_BUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Write_ORDER_FLASH_BUT.Location = New System.Drawing.Point(535, 353)
        Me.Write_ORDER_FLASH_BUT.Name = "Write_ORDER_FLASH_BUT"
        Me.Write_ORDER_FLASH_BUT.Size = New System.Drawing.Size(152, 32)
        Me.Write_ORDER_FLASH_BUT.TabIndex = 19
        Me.Write_ORDER_FLASH_BUT.Text = "Write to FLASH"
        Me.Write_ORDER_FLASH_BUT.UseVisualStyleBackColor = True
        '
        'EIGHTH_ORDER_ComboBox
        '
        Me.EIGHTH_ORDER_ComboBox.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.EIGHTH_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EIGHTH_ORDER_ComboBox.FormattingEnabled = True
        Me.EIGHTH_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.EIGHTH_ORDER_ComboBox.Location = New System.Drawing.Point(160, 318)
        Me.EIGHTH_ORDER_ComboBox.Name = "EIGHTH_ORDER_ComboBox"
        Me.EIGHTH_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.EIGHTH_ORDER_ComboBox.TabIndex = 16
        '
        'Eighth_Order_Lbl
        '
        Me.Eighth_Order_Lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Eighth_Order_Lbl.AutoSize = True
        Me.Eighth_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eighth_Order_Lbl.Location = New System.Drawing.Point(40, 320)
        Me.Eighth_Order_Lbl.Name = "Eighth_Order_Lbl"
        Me.Eighth_Order_Lbl.Size = New System.Drawing.Size(91, 16)
        Me.Eighth_Order_Lbl.TabIndex = 15
        Me.Eighth_Order_Lbl.Text = "Start Eighth:"
        Me.Eighth_Order_Lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SEVENTH_ORDER_ComboBox
        '
        Me.SEVENTH_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEVENTH_ORDER_ComboBox.FormattingEnabled = True
        Me.SEVENTH_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.SEVENTH_ORDER_ComboBox.Location = New System.Drawing.Point(160, 280)
        Me.SEVENTH_ORDER_ComboBox.Name = "SEVENTH_ORDER_ComboBox"
        Me.SEVENTH_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.SEVENTH_ORDER_ComboBox.TabIndex = 14
        '
        'SIXTH_ORDER_ComboBox
        '
        Me.SIXTH_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIXTH_ORDER_ComboBox.FormattingEnabled = True
        Me.SIXTH_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.SIXTH_ORDER_ComboBox.Location = New System.Drawing.Point(160, 242)
        Me.SIXTH_ORDER_ComboBox.Name = "SIXTH_ORDER_ComboBox"
        Me.SIXTH_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.SIXTH_ORDER_ComboBox.TabIndex = 13
        '
        'FIFTH_ORDER_ComboBox
        '
        Me.FIFTH_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FIFTH_ORDER_ComboBox.FormattingEnabled = True
        Me.FIFTH_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.FIFTH_ORDER_ComboBox.Location = New System.Drawing.Point(160, 204)
        Me.FIFTH_ORDER_ComboBox.Name = "FIFTH_ORDER_ComboBox"
        Me.FIFTH_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.FIFTH_ORDER_ComboBox.TabIndex = 12
        '
        'FORTH_ORDER_ComboBox
        '
        Me.FORTH_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FORTH_ORDER_ComboBox.FormattingEnabled = True
        Me.FORTH_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.FORTH_ORDER_ComboBox.Location = New System.Drawing.Point(160, 166)
        Me.FORTH_ORDER_ComboBox.Name = "FORTH_ORDER_ComboBox"
        Me.FORTH_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.FORTH_ORDER_ComboBox.TabIndex = 11
        '
        'THIRD_ORDER_ComboBox
        '
        Me.THIRD_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THIRD_ORDER_ComboBox.FormattingEnabled = True
        Me.THIRD_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.THIRD_ORDER_ComboBox.Location = New System.Drawing.Point(160, 128)
        Me.THIRD_ORDER_ComboBox.Name = "THIRD_ORDER_ComboBox"
        Me.THIRD_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.THIRD_ORDER_ComboBox.TabIndex = 10
        '
        'SECOND_ORDER_ComboBox
        '
        Me.SECOND_ORDER_ComboBox.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.SECOND_ORDER_ComboBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SECOND_ORDER_ComboBox.FormattingEnabled = True
        Me.SECOND_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.SECOND_ORDER_ComboBox.Location = New System.Drawing.Point(160, 90)
        Me.SECOND_ORDER_ComboBox.Name = "SECOND_ORDER_ComboBox"
        Me.SECOND_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.SECOND_ORDER_ComboBox.TabIndex = 9
        '
        'Seventh_Order_Lbl
        '
        Me.Seventh_Order_Lbl.AutoSize = True
        Me.Seventh_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seventh_Order_Lbl.Location = New System.Drawing.Point(40, 282)
        Me.Seventh_Order_Lbl.Name = "Seventh_Order_Lbl"
        Me.Seventh_Order_Lbl.Size = New System.Drawing.Size(104, 16)
        Me.Seventh_Order_Lbl.TabIndex = 8
        Me.Seventh_Order_Lbl.Text = "Start Seventh:"
        '
        'Sixth_Order_Lbl
        '
        Me.Sixth_Order_Lbl.AutoSize = True
        Me.Sixth_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sixth_Order_Lbl.Location = New System.Drawing.Point(40, 244)
        Me.Sixth_Order_Lbl.Name = "Sixth_Order_Lbl"
        Me.Sixth_Order_Lbl.Size = New System.Drawing.Size(81, 16)
        Me.Sixth_Order_Lbl.TabIndex = 7
        Me.Sixth_Order_Lbl.Text = "Start Sixth:"
        '
        'Fifth_Order_Lbl
        '
        Me.Fifth_Order_Lbl.AutoSize = True
        Me.Fifth_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifth_Order_Lbl.Location = New System.Drawing.Point(40, 206)
        Me.Fifth_Order_Lbl.Name = "Fifth_Order_Lbl"
        Me.Fifth_Order_Lbl.Size = New System.Drawing.Size(77, 16)
        Me.Fifth_Order_Lbl.TabIndex = 6
        Me.Fifth_Order_Lbl.Text = "Start Fifth:"
        '
        'Forth_Order_Lbl
        '
        Me.Forth_Order_Lbl.AutoSize = True
        Me.Forth_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forth_Order_Lbl.Location = New System.Drawing.Point(40, 168)
        Me.Forth_Order_Lbl.Name = "Forth_Order_Lbl"
        Me.Forth_Order_Lbl.Size = New System.Drawing.Size(91, 16)
        Me.Forth_Order_Lbl.TabIndex = 5
        Me.Forth_Order_Lbl.Text = "Start Fourth:"
        '
        'Third_Order_Lbl
        '
        Me.Third_Order_Lbl.AutoSize = True
        Me.Third_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Third_Order_Lbl.Location = New System.Drawing.Point(40, 130)
        Me.Third_Order_Lbl.Name = "Third_Order_Lbl"
        Me.Third_Order_Lbl.Size = New System.Drawing.Size(84, 16)
        Me.Third_Order_Lbl.TabIndex = 4
        Me.Third_Order_Lbl.Text = "Start Third:"
        '
        'Second_Order_Lbl
        '
        Me.Second_Order_Lbl.AutoSize = True
        Me.Second_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Second_Order_Lbl.Location = New System.Drawing.Point(40, 92)
        Me.Second_Order_Lbl.Name = "Second_Order_Lbl"
        Me.Second_Order_Lbl.Size = New System.Drawing.Size(101, 16)
        Me.Second_Order_Lbl.TabIndex = 3
        Me.Second_Order_Lbl.Text = "Start Second:"
        '
        'FIRST_ORDER_ComboBox
        '
        Me.FIRST_ORDER_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FIRST_ORDER_ComboBox.FormattingEnabled = True
        Me.FIRST_ORDER_ComboBox.Items.AddRange(New Object() {"DC/DC 1", "DC/DC 2", "DC/DC 3", "LDO 1", "LDO 2", "LDO 3", "LDO 4", "LDO 5"})
        Me.FIRST_ORDER_ComboBox.Location = New System.Drawing.Point(160, 52)
        Me.FIRST_ORDER_ComboBox.Name = "FIRST_ORDER_ComboBox"
        Me.FIRST_ORDER_ComboBox.Size = New System.Drawing.Size(78, 23)
        Me.FIRST_ORDER_ComboBox.TabIndex = 2
        '
        'First_Order_Lbl
        '
        Me.First_Order_Lbl.AutoSize = True
        Me.First_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.First_Order_Lbl.Location = New System.Drawing.Point(40, 54)
        Me.First_Order_Lbl.Name = "First_Order_Lbl"
        Me.First_Order_Lbl.Size = New System.Drawing.Size(78, 16)
        Me.First_Order_Lbl.TabIndex = 1
        Me.First_Order_Lbl.Text = "Start First:"
        '
        'Power_Start_Order_Lbl
        '
        Me.Power_Start_Order_Lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Power_Start_Order_Lbl.AutoSize = True
        Me.Power_Start_Order_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Power_Start_Order_Lbl.Location = New System.Drawing.Point(42, 11)
        Me.Power_Start_Order_Lbl.Name = "Power_Start_Order_Lbl"
        Me.Power_Start_Order_Lbl.Size = New System.Drawing.Size(229, 18)
        Me.Power_Start_Order_Lbl.TabIndex = 0
        Me.Power_Start_Order_Lbl.Text = "Power Start Order and  Delay"
        '
        'National_PictureBox
        '
        Me.National_PictureBox.ErrorImage = Nothing
        Me.National_PictureBox.Image = CType(resources.GetObject("National_PictureBox.Image"), System.Drawing.Image)
        Me.National_PictureBox.InitialImage = CType(resources.GetObject("National_PictureBox.InitialImage"), System.Drawing.Image)
        Me.National_PictureBox.Location = New System.Drawing.Point(12, 12)
        Me.National_PictureBox.Name = "National_PictureBox"
        Me.National_PictureBox.Size = New System.Drawing.Size(242, 101)
        Me.National_PictureBox.TabIndex = 1
        Me.National_PictureBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(684, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(178, 83)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'APP_TITLE_1_RTB
        '
        Me.APP_TITLE_1_RTB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.APP_TITLE_1_RTB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.APP_TITLE_1_RTB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APP_TITLE_1_RTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP_TITLE_1_RTB.Location = New System.Drawing.Point(291, 12)
        Me.APP_TITLE_1_RTB.Name = "APP_TITLE_1_RTB"
        Me.APP_TITLE_1_RTB.ReadOnly = True
        Me.APP_TITLE_1_RTB.Size = New System.Drawing.Size(363, 62)
        Me.APP_TITLE_1_RTB.TabIndex = 5
        Me.APP_TITLE_1_RTB.Text = "LP3971 Power Management Unit" & Global.Microsoft.VisualBasic.ChrW(10) & "      for Advanced Application"
        '
        'APP_TITLE_2_TBox
        '
        Me.APP_TITLE_2_TBox.BackColor = System.Drawing.SystemColors.Control
        Me.APP_TITLE_2_TBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APP_TITLE_2_TBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP_TITLE_2_TBox.Location = New System.Drawing.Point(319, 64)
        Me.APP_TITLE_2_TBox.Name = "APP_TITLE_2_TBox"
        Me.APP_TITLE_2_TBox.Size = New System.Drawing.Size(300, 24)
        Me.APP_TITLE_2_TBox.TabIndex = 6
        Me.APP_TITLE_2_TBox.Text = "Evaluation Board"
        Me.APP_TITLE_2_TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(130, 310)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(240, 85)
        Me.RichTextBox1.TabIndex = 34
        Me.RichTextBox1.Text = "Press the 'Write to FLASH' button to store the cerruntly displayed voltage values " & _
            ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(227, 353)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(293, 63)
        Me.RichTextBox2.TabIndex = 42
        Me.RichTextBox2.Text = "Press the 'Write to FLASH' button to store the cerruntly displayed voltage values " & _
            ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 584)
        Me.Controls.Add(Me.APP_TITLE_2_TBox)
        Me.Controls.Add(Me.APP_TITLE_1_RTB)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.National_PictureBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "LP3971 Evaluation Board"
        Me.TabControl1.ResumeLayout(False)
        Me.INFO_TAB.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SETUP_TAB.ResumeLayout(False)
        Me.SETUP_TAB.PerformLayout()
        Me.VOLTAGE_TAB.ResumeLayout(False)
        Me.VOLTAGE_TAB.PerformLayout()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        CType(Me.National_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LP3971_UART_SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents SETUP_TAB As System.Windows.Forms.TabPage
    Friend WithEvents VOLTAGE_TAB As System.Windows.Forms.TabPage
    Friend WithEvents INFO_TAB As System.Windows.Forms.TabPage
    Friend WithEvents serial_port_Lbl As System.Windows.Forms.Label
    Friend WithEvents Open_Port_BT As System.Windows.Forms.Button
    Friend WithEvents DCDC1_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DCDC1_Lbl As System.Windows.Forms.Label
    Friend WithEvents DCDC1_BUT As System.Windows.Forms.Button
    Friend WithEvents DCDC2_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DCDC2_Lbl As System.Windows.Forms.Label
    Friend WithEvents National_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DCDC3_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DCDC3_Lbl As System.Windows.Forms.Label
    Friend WithEvents DCDC3_BUT As System.Windows.Forms.Button
    Friend WithEvents DCDC2_BUT As System.Windows.Forms.Button
    Friend WithEvents LDO5_Lbl As System.Windows.Forms.Label
    Friend WithEvents LDO4_Lbl As System.Windows.Forms.Label
    Friend WithEvents LDO3_Lbl As System.Windows.Forms.Label
    Friend WithEvents LDO2_Lbl As System.Windows.Forms.Label
    Friend WithEvents LDO1_Lbl As System.Windows.Forms.Label
    Friend WithEvents LDO1_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO3_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO2_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO5_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO4_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LDO1_BUT As System.Windows.Forms.Button
    Friend WithEvents LDO2_BUT As System.Windows.Forms.Button
    Friend WithEvents LDO4_BUT As System.Windows.Forms.Button
    Friend WithEvents LDO3_BUT As System.Windows.Forms.Button
    Friend WithEvents LDO5_BUT As System.Windows.Forms.Button
    Friend WithEvents FLASH_V_BUT As System.Windows.Forms.Button
    Friend WithEvents OpenSerialPort_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Set_LDOs_voltages_Lbl As System.Windows.Forms.Label
    Friend WithEvents Set_DCDC_Voltages_Lbl As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents INFO_RichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SETUP_2_Lbl As System.Windows.Forms.Label
    Friend WithEvents SETUP_1_Lbl As System.Windows.Forms.Label
    Friend WithEvents SETUP_4_Lbl As System.Windows.Forms.Label
    Friend WithEvents SETUP_3_Lbl As System.Windows.Forms.Label
    Friend WithEvents SETUP_5_Lbl As System.Windows.Forms.Label
    Friend WithEvents SETUP_6A_Lbl As System.Windows.Forms.Label
    Friend WithEvents SETUP_6_Lbl As System.Windows.Forms.Label
    Friend WithEvents Write_ORDER_FLASH_BUT As System.Windows.Forms.Button
    Friend WithEvents EIGHTH_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Eighth_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents SEVENTH_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SIXTH_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FIFTH_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FORTH_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents THIRD_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SECOND_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Seventh_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Sixth_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Fifth_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Forth_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Third_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Second_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents FIRST_ORDER_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents First_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Power_Start_Order_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Scroll_1_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Name1_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Value_1_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Value_2_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Name7_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Name6_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Name5_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Name4_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Name3_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Name2_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Scroll_7_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Scroll_6_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Scroll_5_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Scroll_4_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Scroll_3_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Scroll_2_HScB As System.Windows.Forms.HScrollBar
    Friend WithEvents Delay_Value_7_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Value_6_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Value_5_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Value_4_Lbl As System.Windows.Forms.Label
    Friend WithEvents Delay_Value_3_Lbl As System.Windows.Forms.Label
    Friend WithEvents APP_TITLE_1_RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents APP_TITLE_2_TBox As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox

End Class
