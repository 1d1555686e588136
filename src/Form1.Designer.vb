Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents btnSaveNewSetup As System.Windows.Forms.Button
	Friend WithEvents CheckBoxMapNav As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBoxUsingGPS As System.Windows.Forms.CheckBox
	Friend WithEvents btnOpenDataFile As System.Windows.Forms.Button
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents ComboBoxStationDir As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBoxLineDir As System.Windows.Forms.ComboBox
	Friend WithEvents CheckBoxAutoStationInc As System.Windows.Forms.CheckBox
	Friend WithEvents btnStationDWN As System.Windows.Forms.Button
	Friend WithEvents btnStationUP As System.Windows.Forms.Button
	Friend WithEvents btnLineDWN As System.Windows.Forms.Button
	Friend WithEvents btnLineUP As System.Windows.Forms.Button
	Friend WithEvents tboxLine As System.Windows.Forms.TextBox
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents tboxLineInc As System.Windows.Forms.TextBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents tboxStation As System.Windows.Forms.TextBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents tboxStationInc As System.Windows.Forms.TextBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents txtAltitude As System.Windows.Forms.TextBox
	Friend WithEvents txtLongitude As System.Windows.Forms.TextBox
	Friend WithEvents txtSurvayName As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents txtOperatorName As System.Windows.Forms.TextBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents txtLatitude As System.Windows.Forms.TextBox
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents ComboBoxSensorSep As System.Windows.Forms.ComboBox
	Friend WithEvents txtPitch As System.Windows.Forms.TextBox
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents tboxBaseField As System.Windows.Forms.TextBox
	Friend WithEvents ComboBoxHipChainDiv As System.Windows.Forms.ComboBox
	Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxReadTime As System.Windows.Forms.ComboBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxMode As System.Windows.Forms.ComboBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents tboxCycleTime As System.Windows.Forms.TextBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents tboxField As System.Windows.Forms.TextBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxBW As System.Windows.Forms.ComboBox
	Friend WithEvents btnOpenMapInfo As System.Windows.Forms.Button
	Friend WithEvents btnOpenMapFile As System.Windows.Forms.Button
	Friend WithEvents btnOpenWpFile As System.Windows.Forms.Button
	Friend WithEvents SaveWPFileName As System.Windows.Forms.TextBox
	Friend WithEvents SaveMapInfoFileName As System.Windows.Forms.TextBox
	Friend WithEvents MapFile As System.Windows.Forms.TextBox
	Friend WithEvents Panel4 As System.Windows.Forms.Panel
	Friend WithEvents Label52 As System.Windows.Forms.Label
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxExtBaud As System.Windows.Forms.ComboBox
	Friend WithEvents CheckBoxExtGPS As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBoxWAAS As System.Windows.Forms.CheckBox
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxGPSCOO As System.Windows.Forms.ComboBox
	Friend WithEvents PanelScopeSetup As System.Windows.Forms.Panel
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxScaleGraphic As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBoxGraphData As System.Windows.Forms.ComboBox
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents txtboxdX As System.Windows.Forms.TextBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents txtboxdY As System.Windows.Forms.TextBox
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents txtboxdZ As System.Windows.Forms.TextBox
	Friend WithEvents Panel5 As System.Windows.Forms.Panel
	Friend WithEvents CheckBoxOffCourse As System.Windows.Forms.CheckBox
	Friend WithEvents txtNavThreshold As System.Windows.Forms.TextBox
	Friend WithEvents ComboBoxColor As System.Windows.Forms.ComboBox
	Friend WithEvents CheckBoxNavONLY As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBoxTrace As System.Windows.Forms.CheckBox
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents txtGPSOffset As System.Windows.Forms.TextBox
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxEllipsoid As System.Windows.Forms.ComboBox
    Friend WithEvents CBAutoDataBackup As System.Windows.Forms.CheckBox

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.CheckBoxOffCourse = New System.Windows.Forms.CheckBox
        Me.txtNavThreshold = New System.Windows.Forms.TextBox
        Me.ComboBoxColor = New System.Windows.Forms.ComboBox
        Me.CheckBoxNavONLY = New System.Windows.Forms.CheckBox
        Me.CheckBoxTrace = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtGPSOffset = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelScopeSetup = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBoxScaleGraphic = New System.Windows.Forms.ComboBox
        Me.ComboBoxGraphData = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ComboBoxEllipsoid = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtboxdZ = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtboxdY = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtboxdX = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.ComboBoxExtBaud = New System.Windows.Forms.ComboBox
        Me.CheckBoxExtGPS = New System.Windows.Forms.CheckBox
        Me.CheckBoxWAAS = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBoxGPSCOO = New System.Windows.Forms.ComboBox
        Me.MapFile = New System.Windows.Forms.TextBox
        Me.SaveMapInfoFileName = New System.Windows.Forms.TextBox
        Me.SaveWPFileName = New System.Windows.Forms.TextBox
        Me.CBAutoDataBackup = New System.Windows.Forms.CheckBox
        Me.btnSaveNewSetup = New System.Windows.Forms.Button
        Me.CheckBoxMapNav = New System.Windows.Forms.CheckBox
        Me.CheckBoxUsingGPS = New System.Windows.Forms.CheckBox
        Me.btnOpenDataFile = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ComboBoxStationDir = New System.Windows.Forms.ComboBox
        Me.ComboBoxLineDir = New System.Windows.Forms.ComboBox
        Me.CheckBoxAutoStationInc = New System.Windows.Forms.CheckBox
        Me.btnStationDWN = New System.Windows.Forms.Button
        Me.btnStationUP = New System.Windows.Forms.Button
        Me.btnLineDWN = New System.Windows.Forms.Button
        Me.btnLineUP = New System.Windows.Forms.Button
        Me.tboxLine = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.tboxLineInc = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.tboxStation = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.tboxStationInc = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAltitude = New System.Windows.Forms.TextBox
        Me.txtLongitude = New System.Windows.Forms.TextBox
        Me.txtSurvayName = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtOperatorName = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtLatitude = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBoxSensorSep = New System.Windows.Forms.ComboBox
        Me.txtPitch = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.tboxBaseField = New System.Windows.Forms.TextBox
        Me.ComboBoxHipChainDiv = New System.Windows.Forms.ComboBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label56 = New System.Windows.Forms.Label
        Me.ComboBoxReadTime = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBoxMode = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tboxCycleTime = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tboxField = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBoxBW = New System.Windows.Forms.ComboBox
        Me.btnOpenMapInfo = New System.Windows.Forms.Button
        Me.btnOpenMapFile = New System.Windows.Forms.Button
        Me.btnOpenWpFile = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelScopeSetup.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(896, 560)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.txtGPSOffset)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.PanelScopeSetup)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.MapFile)
        Me.TabPage2.Controls.Add(Me.SaveMapInfoFileName)
        Me.TabPage2.Controls.Add(Me.SaveWPFileName)
        Me.TabPage2.Controls.Add(Me.CBAutoDataBackup)
        Me.TabPage2.Controls.Add(Me.btnSaveNewSetup)
        Me.TabPage2.Controls.Add(Me.CheckBoxMapNav)
        Me.TabPage2.Controls.Add(Me.CheckBoxUsingGPS)
        Me.TabPage2.Controls.Add(Me.btnOpenDataFile)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.btnOpenMapInfo)
        Me.TabPage2.Controls.Add(Me.btnOpenMapFile)
        Me.TabPage2.Controls.Add(Me.btnOpenWpFile)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(888, 534)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Setup"
        Me.TabPage2.Visible = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label31.Location = New System.Drawing.Point(624, 288)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 24)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Navigation Options" & "                             " & _
            "           "
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label30.Location = New System.Drawing.Point(320, 336)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 24)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "Graph Options" & "                             " & _
            "           "
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Controls.Add(Me.CheckBoxOffCourse)
        Me.Panel5.Controls.Add(Me.txtNavThreshold)
        Me.Panel5.Controls.Add(Me.ComboBoxColor)
        Me.Panel5.Controls.Add(Me.CheckBoxNavONLY)
        Me.Panel5.Controls.Add(Me.CheckBoxTrace)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Location = New System.Drawing.Point(624, 312)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(256, 136)
        Me.Panel5.TabIndex = 24
        '
        'CheckBoxOffCourse
        '
        Me.CheckBoxOffCourse.Checked = True
        Me.CheckBoxOffCourse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOffCourse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxOffCourse.Location = New System.Drawing.Point(16, 64)
        Me.CheckBoxOffCourse.Name = "CheckBoxOffCourse"
        Me.CheckBoxOffCourse.Size = New System.Drawing.Size(136, 16)
        Me.CheckBoxOffCourse.TabIndex = 16
        Me.CheckBoxOffCourse.Text = "  Off Course View"
        '
        'txtNavThreshold
        '
        Me.txtNavThreshold.Location = New System.Drawing.Point(176, 16)
        Me.txtNavThreshold.Name = "txtNavThreshold"
        Me.txtNavThreshold.Size = New System.Drawing.Size(64, 20)
        Me.txtNavThreshold.TabIndex = 17
        Me.txtNavThreshold.Text = ""
        '
        'ComboBoxColor
        '
        Me.ComboBoxColor.Items.AddRange(New Object() {"Cyan", "Black", "Red", "Yellow", "Green", "Blue"})
        Me.ComboBoxColor.Location = New System.Drawing.Point(176, 40)
        Me.ComboBoxColor.Name = "ComboBoxColor"
        Me.ComboBoxColor.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxColor.TabIndex = 18
        '
        'CheckBoxNavONLY
        '
        Me.CheckBoxNavONLY.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxNavONLY.Location = New System.Drawing.Point(16, 80)
        Me.CheckBoxNavONLY.Name = "CheckBoxNavONLY"
        Me.CheckBoxNavONLY.Size = New System.Drawing.Size(224, 24)
        Me.CheckBoxNavONLY.TabIndex = 19
        Me.CheckBoxNavONLY.Text = "  Nav. ONLY (no-measurement)"
        '
        'CheckBoxTrace
        '
        Me.CheckBoxTrace.Checked = True
        Me.CheckBoxTrace.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTrace.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxTrace.Location = New System.Drawing.Point(16, 104)
        Me.CheckBoxTrace.Name = "CheckBoxTrace"
        Me.CheckBoxTrace.Size = New System.Drawing.Size(96, 16)
        Me.CheckBoxTrace.TabIndex = 20
        Me.CheckBoxTrace.Text = "  H1 trace"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(16, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 16)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "Path Color:"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(16, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(144, 16)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Off Course Threshold:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label23.Location = New System.Drawing.Point(632, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 24)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "GPS Options"
        '
        'txtGPSOffset
        '
        Me.txtGPSOffset.Location = New System.Drawing.Point(392, 464)
        Me.txtGPSOffset.MaxLength = 3
        Me.txtGPSOffset.Name = "txtGPSOffset"
        Me.txtGPSOffset.Size = New System.Drawing.Size(56, 20)
        Me.txtGPSOffset.TabIndex = 22
        Me.txtGPSOffset.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(312, 464)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "GPS Offset:"
        '
        'PanelScopeSetup
        '
        Me.PanelScopeSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelScopeSetup.Controls.Add(Me.Label27)
        Me.PanelScopeSetup.Controls.Add(Me.ComboBoxScaleGraphic)
        Me.PanelScopeSetup.Controls.Add(Me.ComboBoxGraphData)
        Me.PanelScopeSetup.Controls.Add(Me.Label25)
        Me.PanelScopeSetup.Location = New System.Drawing.Point(320, 360)
        Me.PanelScopeSetup.Name = "PanelScopeSetup"
        Me.PanelScopeSetup.Size = New System.Drawing.Size(280, 72)
        Me.PanelScopeSetup.TabIndex = 20
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(16, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 16)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Scale:"
        '
        'ComboBoxScaleGraphic
        '
        Me.ComboBoxScaleGraphic.Items.AddRange(New Object() {"0.1", "1", "10", "100", "1000", "10000"})
        Me.ComboBoxScaleGraphic.Location = New System.Drawing.Point(208, 40)
        Me.ComboBoxScaleGraphic.Name = "ComboBoxScaleGraphic"
        Me.ComboBoxScaleGraphic.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxScaleGraphic.TabIndex = 1
        '
        'ComboBoxGraphData
        '
        Me.ComboBoxGraphData.Items.AddRange(New Object() {"h1", "h2", "h1,h2", "h1-h2"})
        Me.ComboBoxGraphData.Location = New System.Drawing.Point(168, 16)
        Me.ComboBoxGraphData.Name = "ComboBoxGraphData"
        Me.ComboBoxGraphData.Size = New System.Drawing.Size(104, 21)
        Me.ComboBoxGraphData.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(16, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 16)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Graph:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.ComboBoxEllipsoid)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.txtboxdZ)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.txtboxdY)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.txtboxdX)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label52)
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Controls.Add(Me.ComboBoxExtBaud)
        Me.Panel4.Controls.Add(Me.CheckBoxExtGPS)
        Me.Panel4.Controls.Add(Me.CheckBoxWAAS)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.ComboBoxGPSCOO)
        Me.Panel4.Location = New System.Drawing.Point(624, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(256, 248)
        Me.Panel4.TabIndex = 19
        '
        'ComboBoxEllipsoid
        '
        Me.ComboBoxEllipsoid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEllipsoid.Items.AddRange(New Object() {"Airy 1830", "Modified Airy", "Australian Nationa", "Bessel 1841", "Bessel 1841 (Nambia)", "Clarke 1866", "Clarke 1880", "Everest(India 1830)", "Everest(Sabah Sarawak)", "Everest(India 1956)", "Everest(Malaysia 1969", "Modified Everest", "Everest(Pakistan)", "Modified Fischer 1960", "Helmert 1906", "Hough 1960", "Indonesian 1974", "International 1924", "Krassovsky 1940", "GRS 80", "South American 1969", "NAD27", "NAD83", "WGS-72", "WGS-84"})
        Me.ComboBoxEllipsoid.Location = New System.Drawing.Point(144, 32)
        Me.ComboBoxEllipsoid.Name = "ComboBoxEllipsoid"
        Me.ComboBoxEllipsoid.Size = New System.Drawing.Size(104, 21)
        Me.ComboBoxEllipsoid.TabIndex = 15
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(8, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 16)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Ellipsoid:"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(40, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 16)
        Me.Label32.TabIndex = 13
        Me.Label32.Text = "Local to  WGS84 Parameters"
        '
        'txtboxdZ
        '
        Me.txtboxdZ.Location = New System.Drawing.Point(192, 120)
        Me.txtboxdZ.MaxLength = 5
        Me.txtboxdZ.Name = "txtboxdZ"
        Me.txtboxdZ.Size = New System.Drawing.Size(48, 20)
        Me.txtboxdZ.TabIndex = 12
        Me.txtboxdZ.Text = ""
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(8, 120)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 16)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "dZ:"
        '
        'txtboxdY
        '
        Me.txtboxdY.Location = New System.Drawing.Point(192, 96)
        Me.txtboxdY.MaxLength = 5
        Me.txtboxdY.Name = "txtboxdY"
        Me.txtboxdY.Size = New System.Drawing.Size(48, 20)
        Me.txtboxdY.TabIndex = 10
        Me.txtboxdY.Text = ""
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(8, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "dY:"
        '
        'txtboxdX
        '
        Me.txtboxdX.Location = New System.Drawing.Point(192, 72)
        Me.txtboxdX.MaxLength = 5
        Me.txtboxdX.Name = "txtboxdX"
        Me.txtboxdX.Size = New System.Drawing.Size(48, 20)
        Me.txtboxdX.TabIndex = 8
        Me.txtboxdX.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "dX:"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(16, 224)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(200, 16)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "GPS Sentence  ""GPGGA + GPZDA"""
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(8, 160)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 16)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "Ext. Baud:"
        '
        'ComboBoxExtBaud
        '
        Me.ComboBoxExtBaud.Enabled = False
        Me.ComboBoxExtBaud.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxExtBaud.Items.AddRange(New Object() {"38400", "57600"})
        Me.ComboBoxExtBaud.Location = New System.Drawing.Point(144, 152)
        Me.ComboBoxExtBaud.Name = "ComboBoxExtBaud"
        Me.ComboBoxExtBaud.Size = New System.Drawing.Size(104, 21)
        Me.ComboBoxExtBaud.TabIndex = 2
        '
        'CheckBoxExtGPS
        '
        Me.CheckBoxExtGPS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxExtGPS.Location = New System.Drawing.Point(16, 184)
        Me.CheckBoxExtGPS.Name = "CheckBoxExtGPS"
        Me.CheckBoxExtGPS.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxExtGPS.TabIndex = 3
        Me.CheckBoxExtGPS.Text = "Ext. GPS"
        '
        'CheckBoxWAAS
        '
        Me.CheckBoxWAAS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxWAAS.Location = New System.Drawing.Point(16, 200)
        Me.CheckBoxWAAS.Name = "CheckBoxWAAS"
        Me.CheckBoxWAAS.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxWAAS.TabIndex = 4
        Me.CheckBoxWAAS.Text = "WAAS"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(8, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(56, 16)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "LOG:"
        '
        'ComboBoxGPSCOO
        '
        Me.ComboBoxGPSCOO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGPSCOO.Items.AddRange(New Object() {"LAT/LON", "UTM", "NONE"})
        Me.ComboBoxGPSCOO.Location = New System.Drawing.Point(144, 8)
        Me.ComboBoxGPSCOO.Name = "ComboBoxGPSCOO"
        Me.ComboBoxGPSCOO.Size = New System.Drawing.Size(104, 21)
        Me.ComboBoxGPSCOO.TabIndex = 6
        '
        'MapFile
        '
        Me.MapFile.Location = New System.Drawing.Point(616, 504)
        Me.MapFile.Name = "MapFile"
        Me.MapFile.Size = New System.Drawing.Size(264, 20)
        Me.MapFile.TabIndex = 18
        Me.MapFile.Text = ""
        '
        'SaveMapInfoFileName
        '
        Me.SaveMapInfoFileName.Location = New System.Drawing.Point(616, 480)
        Me.SaveMapInfoFileName.Name = "SaveMapInfoFileName"
        Me.SaveMapInfoFileName.Size = New System.Drawing.Size(264, 20)
        Me.SaveMapInfoFileName.TabIndex = 17
        Me.SaveMapInfoFileName.Text = ""
        '
        'SaveWPFileName
        '
        Me.SaveWPFileName.Location = New System.Drawing.Point(616, 456)
        Me.SaveWPFileName.Name = "SaveWPFileName"
        Me.SaveWPFileName.Size = New System.Drawing.Size(264, 20)
        Me.SaveWPFileName.TabIndex = 16
        Me.SaveWPFileName.Text = ""
        '
        'CBAutoDataBackup
        '
        Me.CBAutoDataBackup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CBAutoDataBackup.Location = New System.Drawing.Point(312, 512)
        Me.CBAutoDataBackup.Name = "CBAutoDataBackup"
        Me.CBAutoDataBackup.Size = New System.Drawing.Size(136, 16)
        Me.CBAutoDataBackup.TabIndex = 0
        Me.CBAutoDataBackup.Text = "Auto Data Backup"
        '
        'btnSaveNewSetup
        '
        Me.btnSaveNewSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSaveNewSetup.Location = New System.Drawing.Point(80, 408)
        Me.btnSaveNewSetup.Name = "btnSaveNewSetup"
        Me.btnSaveNewSetup.Size = New System.Drawing.Size(136, 24)
        Me.btnSaveNewSetup.TabIndex = 5
        Me.btnSaveNewSetup.Text = "Save New Setup"
        '
        'CheckBoxMapNav
        '
        Me.CheckBoxMapNav.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxMapNav.Location = New System.Drawing.Point(312, 488)
        Me.CheckBoxMapNav.Name = "CheckBoxMapNav"
        Me.CheckBoxMapNav.Size = New System.Drawing.Size(112, 16)
        Me.CheckBoxMapNav.TabIndex = 6
        Me.CheckBoxMapNav.Text = "Map Navigate"
        '
        'CheckBoxUsingGPS
        '
        Me.CheckBoxUsingGPS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxUsingGPS.Location = New System.Drawing.Point(312, 440)
        Me.CheckBoxUsingGPS.Name = "CheckBoxUsingGPS"
        Me.CheckBoxUsingGPS.Size = New System.Drawing.Size(56, 16)
        Me.CheckBoxUsingGPS.TabIndex = 7
        Me.CheckBoxUsingGPS.Text = "GPS"
        '
        'btnOpenDataFile
        '
        Me.btnOpenDataFile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpenDataFile.Location = New System.Drawing.Point(8, 464)
        Me.btnOpenDataFile.Name = "btnOpenDataFile"
        Me.btnOpenDataFile.Size = New System.Drawing.Size(136, 24)
        Me.btnOpenDataFile.TabIndex = 9
        Me.btnOpenDataFile.Text = "Open Data File"
        Me.btnOpenDataFile.Visible = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label21.Location = New System.Drawing.Point(8, 200)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(272, 24)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Station Designation Options" & "                             " & _
            "           "
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.Controls.Add(Me.ComboBoxStationDir)
        Me.Panel3.Controls.Add(Me.ComboBoxLineDir)
        Me.Panel3.Controls.Add(Me.CheckBoxAutoStationInc)
        Me.Panel3.Controls.Add(Me.btnStationDWN)
        Me.Panel3.Controls.Add(Me.btnStationUP)
        Me.Panel3.Controls.Add(Me.btnLineDWN)
        Me.Panel3.Controls.Add(Me.btnLineUP)
        Me.Panel3.Controls.Add(Me.tboxLine)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.tboxLineInc)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.tboxStation)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.tboxStationInc)
        Me.Panel3.Location = New System.Drawing.Point(8, 224)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 112)
        Me.Panel3.TabIndex = 11
        '
        'ComboBoxStationDir
        '
        Me.ComboBoxStationDir.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxStationDir.Items.AddRange(New Object() {"E", "W", "N", "S", "+", "-"})
        Me.ComboBoxStationDir.Location = New System.Drawing.Point(232, 32)
        Me.ComboBoxStationDir.Name = "ComboBoxStationDir"
        Me.ComboBoxStationDir.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxStationDir.TabIndex = 0
        '
        'ComboBoxLineDir
        '
        Me.ComboBoxLineDir.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxLineDir.Items.AddRange(New Object() {"E", "W", "N", "S", "+", "-"})
        Me.ComboBoxLineDir.Location = New System.Drawing.Point(232, 8)
        Me.ComboBoxLineDir.Name = "ComboBoxLineDir"
        Me.ComboBoxLineDir.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxLineDir.TabIndex = 1
        '
        'CheckBoxAutoStationInc
        '
        Me.CheckBoxAutoStationInc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxAutoStationInc.Location = New System.Drawing.Point(96, 64)
        Me.CheckBoxAutoStationInc.Name = "CheckBoxAutoStationInc"
        Me.CheckBoxAutoStationInc.Size = New System.Drawing.Size(56, 16)
        Me.CheckBoxAutoStationInc.TabIndex = 2
        Me.CheckBoxAutoStationInc.Text = "Auto "
        '
        'btnStationDWN
        '
        Me.btnStationDWN.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnStationDWN.Location = New System.Drawing.Point(96, 32)
        Me.btnStationDWN.Name = "btnStationDWN"
        Me.btnStationDWN.Size = New System.Drawing.Size(24, 24)
        Me.btnStationDWN.TabIndex = 3
        Me.btnStationDWN.Text = "-"
        '
        'btnStationUP
        '
        Me.btnStationUP.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnStationUP.Location = New System.Drawing.Point(120, 32)
        Me.btnStationUP.Name = "btnStationUP"
        Me.btnStationUP.Size = New System.Drawing.Size(24, 24)
        Me.btnStationUP.TabIndex = 4
        Me.btnStationUP.Text = "+"
        '
        'btnLineDWN
        '
        Me.btnLineDWN.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnLineDWN.Location = New System.Drawing.Point(96, 8)
        Me.btnLineDWN.Name = "btnLineDWN"
        Me.btnLineDWN.Size = New System.Drawing.Size(24, 24)
        Me.btnLineDWN.TabIndex = 5
        Me.btnLineDWN.Text = "-"
        '
        'btnLineUP
        '
        Me.btnLineUP.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnLineUP.Location = New System.Drawing.Point(120, 8)
        Me.btnLineUP.Name = "btnLineUP"
        Me.btnLineUP.Size = New System.Drawing.Size(24, 24)
        Me.btnLineUP.TabIndex = 6
        Me.btnLineUP.Text = "+"
        '
        'tboxLine
        '
        Me.tboxLine.Location = New System.Drawing.Point(152, 8)
        Me.tboxLine.MaxLength = 9
        Me.tboxLine.Name = "tboxLine"
        Me.tboxLine.Size = New System.Drawing.Size(80, 20)
        Me.tboxLine.TabIndex = 7
        Me.tboxLine.Text = ""
        Me.tboxLine.WordWrap = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(8, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Line Increment:"
        '
        'tboxLineInc
        '
        Me.tboxLineInc.Location = New System.Drawing.Point(160, 80)
        Me.tboxLineInc.MaxLength = 9
        Me.tboxLineInc.Name = "tboxLineInc"
        Me.tboxLineInc.Size = New System.Drawing.Size(72, 20)
        Me.tboxLineInc.TabIndex = 9
        Me.tboxLineInc.Text = ""
        Me.tboxLineInc.WordWrap = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Line/X:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(8, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Station/Y:"
        '
        'tboxStation
        '
        Me.tboxStation.Location = New System.Drawing.Point(152, 32)
        Me.tboxStation.MaxLength = 9
        Me.tboxStation.Name = "tboxStation"
        Me.tboxStation.Size = New System.Drawing.Size(80, 20)
        Me.tboxStation.TabIndex = 12
        Me.tboxStation.Text = ""
        Me.tboxStation.WordWrap = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(8, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Station Inc.:"
        '
        'tboxStationInc
        '
        Me.tboxStationInc.Location = New System.Drawing.Point(160, 56)
        Me.tboxStationInc.MaxLength = 9
        Me.tboxStationInc.Name = "tboxStationInc"
        Me.tboxStationInc.Size = New System.Drawing.Size(72, 20)
        Me.tboxStationInc.TabIndex = 14
        Me.tboxStationInc.Text = ""
        Me.tboxStationInc.WordWrap = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 24)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Survay Options" & "                             " & _
            "           "
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.txtAltitude)
        Me.Panel2.Controls.Add(Me.txtLongitude)
        Me.Panel2.Controls.Add(Me.txtSurvayName)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtOperatorName)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txtLatitude)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(280, 160)
        Me.Panel2.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(8, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Altitude:"
        '
        'txtAltitude
        '
        Me.txtAltitude.AcceptsTab = True
        Me.txtAltitude.Location = New System.Drawing.Point(200, 128)
        Me.txtAltitude.MaxLength = 9
        Me.txtAltitude.Name = "txtAltitude"
        Me.txtAltitude.Size = New System.Drawing.Size(72, 20)
        Me.txtAltitude.TabIndex = 1
        Me.txtAltitude.Text = ""
        '
        'txtLongitude
        '
        Me.txtLongitude.Location = New System.Drawing.Point(160, 104)
        Me.txtLongitude.MaxLength = 10
        Me.txtLongitude.Name = "txtLongitude"
        Me.txtLongitude.Size = New System.Drawing.Size(112, 20)
        Me.txtLongitude.TabIndex = 2
        Me.txtLongitude.Text = ""
        '
        'txtSurvayName
        '
        Me.txtSurvayName.AcceptsTab = True
        Me.txtSurvayName.Location = New System.Drawing.Point(120, 8)
        Me.txtSurvayName.MaxLength = 20
        Me.txtSurvayName.Name = "txtSurvayName"
        Me.txtSurvayName.Size = New System.Drawing.Size(152, 20)
        Me.txtSurvayName.TabIndex = 3
        Me.txtSurvayName.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Survey Name:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(8, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Operator Name:"
        '
        'txtOperatorName
        '
        Me.txtOperatorName.AcceptsReturn = True
        Me.txtOperatorName.Location = New System.Drawing.Point(120, 32)
        Me.txtOperatorName.MaxLength = 20
        Me.txtOperatorName.Name = "txtOperatorName"
        Me.txtOperatorName.Size = New System.Drawing.Size(152, 20)
        Me.txtOperatorName.TabIndex = 6
        Me.txtOperatorName.Text = ""
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(8, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Latitude:"
        '
        'txtLatitude
        '
        Me.txtLatitude.AcceptsTab = True
        Me.txtLatitude.Location = New System.Drawing.Point(160, 80)
        Me.txtLatitude.MaxLength = 10
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.Size = New System.Drawing.Size(112, 20)
        Me.txtLatitude.TabIndex = 8
        Me.txtLatitude.Text = ""
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(8, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 16)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Longitude:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
        Me.Label11.Location = New System.Drawing.Point(8, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 24)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Grid Coordinates"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label3.Location = New System.Drawing.Point(320, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 24)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Parameter Options" & "                             " & _
            "           "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ComboBoxSensorSep)
        Me.Panel1.Controls.Add(Me.txtPitch)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.tboxBaseField)
        Me.Panel1.Controls.Add(Me.ComboBoxHipChainDiv)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.ComboBoxReadTime)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.ComboBoxMode)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.tboxCycleTime)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.tboxField)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ComboBoxBW)
        Me.Panel1.Location = New System.Drawing.Point(320, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 256)
        Me.Panel1.TabIndex = 15
        '
        'ComboBoxSensorSep
        '
        Me.ComboBoxSensorSep.Items.AddRange(New Object() {"0.5", "1.0", "1.5", "2", "3", "4", "5", "10", "20", "30", "40", "50", "100"})
        Me.ComboBoxSensorSep.Location = New System.Drawing.Point(216, 200)
        Me.ComboBoxSensorSep.Name = "ComboBoxSensorSep"
        Me.ComboBoxSensorSep.Size = New System.Drawing.Size(56, 21)
        Me.ComboBoxSensorSep.TabIndex = 0
        '
        'txtPitch
        '
        Me.txtPitch.Location = New System.Drawing.Point(240, 152)
        Me.txtPitch.MaxLength = 3
        Me.txtPitch.Name = "txtPitch"
        Me.txtPitch.Size = New System.Drawing.Size(32, 20)
        Me.txtPitch.TabIndex = 1
        Me.txtPitch.Text = ""
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.Location = New System.Drawing.Point(8, 208)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(112, 16)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "Sensor Sep. (m):"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.Location = New System.Drawing.Point(8, 160)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(48, 16)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "Pitch:"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(8, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 16)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Hip Chain (div/by) :"
        Me.Label17.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(8, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 16)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Base Field (nTesla):"
        '
        'tboxBaseField
        '
        Me.tboxBaseField.Location = New System.Drawing.Point(200, 104)
        Me.tboxBaseField.MaxLength = 9
        Me.tboxBaseField.Name = "tboxBaseField"
        Me.tboxBaseField.Size = New System.Drawing.Size(72, 20)
        Me.tboxBaseField.TabIndex = 6
        Me.tboxBaseField.Text = ""
        '
        'ComboBoxHipChainDiv
        '
        Me.ComboBoxHipChainDiv.Items.AddRange(New Object() {"1", "2", "5", "10", "20", "50"})
        Me.ComboBoxHipChainDiv.Location = New System.Drawing.Point(224, 176)
        Me.ComboBoxHipChainDiv.Name = "ComboBoxHipChainDiv"
        Me.ComboBoxHipChainDiv.Size = New System.Drawing.Size(48, 21)
        Me.ComboBoxHipChainDiv.TabIndex = 7
        Me.ComboBoxHipChainDiv.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(240, 232)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(32, 20)
        Me.RadioButton4.TabIndex = 8
        Me.RadioButton4.Text = "4"
        '
        'RadioButton3
        '
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(200, 232)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(32, 20)
        Me.RadioButton3.TabIndex = 9
        Me.RadioButton3.Text = "3"
        '
        'RadioButton2
        '
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(160, 232)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(32, 20)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(120, 232)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(32, 20)
        Me.RadioButton1.TabIndex = 11
        Me.RadioButton1.Text = "1"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.Location = New System.Drawing.Point(16, 232)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(96, 16)
        Me.Label56.TabIndex = 12
        Me.Label56.Text = "# Of Sensors:"
        '
        'ComboBoxReadTime
        '
        Me.ComboBoxReadTime.Items.AddRange(New Object() {"1", "2", "5", "10"})
        Me.ComboBoxReadTime.Location = New System.Drawing.Point(216, 32)
        Me.ComboBoxReadTime.Name = "ComboBoxReadTime"
        Me.ComboBoxReadTime.Size = New System.Drawing.Size(56, 21)
        Me.ComboBoxReadTime.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Mode Of Operation:"
        '
        'ComboBoxMode
        '
        Me.ComboBoxMode.Items.AddRange(New Object() {"Stop and Go", "Search", "Base Station"})
        Me.ComboBoxMode.Location = New System.Drawing.Point(160, 8)
        Me.ComboBoxMode.Name = "ComboBoxMode"
        Me.ComboBoxMode.Size = New System.Drawing.Size(112, 21)
        Me.ComboBoxMode.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Rate (#/sec):"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Cycle Time (sec):"
        '
        'tboxCycleTime
        '
        Me.tboxCycleTime.Location = New System.Drawing.Point(232, 56)
        Me.tboxCycleTime.MaxLength = 5
        Me.tboxCycleTime.Name = "tboxCycleTime"
        Me.tboxCycleTime.Size = New System.Drawing.Size(40, 20)
        Me.tboxCycleTime.TabIndex = 18
        Me.tboxCycleTime.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(8, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Field (nTesla):"
        '
        'tboxField
        '
        Me.tboxField.Location = New System.Drawing.Point(200, 80)
        Me.tboxField.MaxLength = 9
        Me.tboxField.Name = "tboxField"
        Me.tboxField.Size = New System.Drawing.Size(72, 20)
        Me.tboxField.TabIndex = 20
        Me.tboxField.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 16)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "BandWidth (Hz):"
        '
        'ComboBoxBW
        '
        Me.ComboBoxBW.Items.AddRange(New Object() {"0.5", "1", "2", "4", "8"})
        Me.ComboBoxBW.Location = New System.Drawing.Point(232, 128)
        Me.ComboBoxBW.Name = "ComboBoxBW"
        Me.ComboBoxBW.Size = New System.Drawing.Size(40, 21)
        Me.ComboBoxBW.TabIndex = 22
        '
        'btnOpenMapInfo
        '
        Me.btnOpenMapInfo.Enabled = False
        Me.btnOpenMapInfo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpenMapInfo.Location = New System.Drawing.Point(472, 480)
        Me.btnOpenMapInfo.Name = "btnOpenMapInfo"
        Me.btnOpenMapInfo.Size = New System.Drawing.Size(128, 24)
        Me.btnOpenMapInfo.TabIndex = 2
        Me.btnOpenMapInfo.Text = " Map Info File --->"
        '
        'btnOpenMapFile
        '
        Me.btnOpenMapFile.Enabled = False
        Me.btnOpenMapFile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpenMapFile.Location = New System.Drawing.Point(472, 504)
        Me.btnOpenMapFile.Name = "btnOpenMapFile"
        Me.btnOpenMapFile.Size = New System.Drawing.Size(128, 24)
        Me.btnOpenMapFile.TabIndex = 3
        Me.btnOpenMapFile.Text = "Map  File --->"
        '
        'btnOpenWpFile
        '
        Me.btnOpenWpFile.Enabled = False
        Me.btnOpenWpFile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpenWpFile.Location = New System.Drawing.Point(472, 456)
        Me.btnOpenWpFile.Name = "btnOpenWpFile"
        Me.btnOpenWpFile.Size = New System.Drawing.Size(128, 24)
        Me.btnOpenWpFile.TabIndex = 4
        Me.btnOpenWpFile.Text = " Wp's File --->"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(912, 574)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = " NAVMAG PC SETUP UTILITY (ver 1.4)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.PanelScopeSetup.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
