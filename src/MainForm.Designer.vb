Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.BohrButton = New System.Windows.Forms.Button
        Me.GravitationButton = New System.Windows.Forms.Button
        Me.Mu0Button = New System.Windows.Forms.Button
        Me.AtomicMassButton = New System.Windows.Forms.Button
        Me.AvogadroButton = New System.Windows.Forms.Button
        Me.Epsilon0Button = New System.Windows.Forms.Button
        Me.ElectronChargeButton = New System.Windows.Forms.Button
        Me.HBarButton = New System.Windows.Forms.Button
        Me.BoltzmannButton = New System.Windows.Forms.Button
        Me.LightSpeedButton = New System.Windows.Forms.Button
        Me.FineStructureButton = New System.Windows.Forms.Button
        Me.RydbergButton = New System.Windows.Forms.Button
        Me.NaturalLogButton = New System.Windows.Forms.Button
        Me.PowerTenButton = New System.Windows.Forms.Button
        Me.PowerButton = New System.Windows.Forms.Button
        Me.InverseButton = New System.Windows.Forms.Button
        Me.TanhButton = New System.Windows.Forms.Button
        Me.CoshButton = New System.Windows.Forms.Button
        Me.SinhButton = New System.Windows.Forms.Button
        Me.ReciprocalButton = New System.Windows.Forms.Button
        Me.BackspaceButton = New System.Windows.Forms.Button
        Me.PreviousAnswerButton = New System.Windows.Forms.Button
        Me.Memory2RecallButton = New System.Windows.Forms.Button
        Me.Memory1RecallButton = New System.Windows.Forms.Button
        Me.Memory2InButton = New System.Windows.Forms.Button
        Me.Memory1InButton = New System.Windows.Forms.Button
        Me.TanButton = New System.Windows.Forms.Button
        Me.CosButton = New System.Windows.Forms.Button
        Me.SinButton = New System.Windows.Forms.Button
        Me.CubeRootButton = New System.Windows.Forms.Button
        Me.CubedButton = New System.Windows.Forms.Button
        Me.SquareRootButton = New System.Windows.Forms.Button
        Me.AllClearButton = New System.Windows.Forms.Button
        Me.PlusMinusButton = New System.Windows.Forms.Button
        Me.ClearButton = New System.Windows.Forms.Button
        Me.Digit9Button = New System.Windows.Forms.Button
        Me.Digit8Button = New System.Windows.Forms.Button
        Me.Digit7Button = New System.Windows.Forms.Button
        Me.Digit6Button = New System.Windows.Forms.Button
        Me.Digit5Button = New System.Windows.Forms.Button
        Me.Digit4Button = New System.Windows.Forms.Button
        Me.Digit3Button = New System.Windows.Forms.Button
        Me.Digit2Button = New System.Windows.Forms.Button
        Me.Digit1Button = New System.Windows.Forms.Button
        Me.Digit0Button = New System.Windows.Forms.Button
        Me.PiButton = New System.Windows.Forms.Button
        Me.ExponentButton = New System.Windows.Forms.Button
        Me.SquaredButton = New System.Windows.Forms.Button
        Me.EqualsButton = New System.Windows.Forms.Button
        Me.PointButton = New System.Windows.Forms.Button
        Me.DivideButton = New System.Windows.Forms.Button
        Me.MultiplyButton = New System.Windows.Forms.Button
        Me.SubtractButton = New System.Windows.Forms.Button
        Me.Mem2Display = New System.Windows.Forms.Label
        Me.Mem1Display = New System.Windows.Forms.Label
        Me.DisplayLabel = New System.Windows.Forms.Label
        Me.CalcMainMenu = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuFileMenu = New System.Windows.Forms.MenuItem
        Me.MenuFileQuit = New System.Windows.Forms.MenuItem
        Me.MenuApplication = New System.Windows.Forms.MenuItem
        Me.MenuApplicationConversions = New System.Windows.Forms.MenuItem
        Me.MenuApplicationLinear = New System.Windows.Forms.MenuItem
        Me.MenuApplicationQuadratic = New System.Windows.Forms.MenuItem
        Me.MenuMode = New System.Windows.Forms.MenuItem
        Me.StandardModeMenuItem = New System.Windows.Forms.MenuItem
        Me.FullModeMenuItem = New System.Windows.Forms.MenuItem
        Me.ScientificModeMenuItem = New System.Windows.Forms.MenuItem
        Me.FunctionMiniModeMenuItem = New System.Windows.Forms.MenuItem
        Me.MenuOptions = New System.Windows.Forms.MenuItem
        Me.MenuOption1 = New System.Windows.Forms.MenuItem
        Me.MenuOption2 = New System.Windows.Forms.MenuItem
        Me.ClearHistoryMenuItem = New System.Windows.Forms.MenuItem
        Me.MenuHelp = New System.Windows.Forms.MenuItem
        Me.MenuHelpAbout = New System.Windows.Forms.MenuItem
        Me.HelpContentsMenuItem = New System.Windows.Forms.MenuItem
        Me.HelpIndexMenuItem = New System.Windows.Forms.MenuItem
        Me.HelpVersionMenuItem = New System.Windows.Forms.MenuItem
        Me._MenuItem = New System.Windows.Forms.MenuItem
        Me.HistoryBox = New System.Windows.Forms.RichTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.AddButton = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.Banner = New System.Windows.Forms.PictureBox
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScientificPanel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        'BohrButton
        Me.BohrButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BohrButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BohrButton.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BohrButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BohrButton.Image = CType(resources.GetObject("BohrBtn.Image"), System.Drawing.Image)
        Me.BohrButton.Location = New System.Drawing.Point(460, 124)
        Me.BohrButton.Name = "BohrBtn"
        Me.BohrButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BohrButton.Size = New System.Drawing.Size(26, 26)
        Me.BohrButton.TabIndex = 40
        Me.BohrButton.TabStop = False
        Me.BohrButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BohrButton, "Bohr Magneton")
        'GravitationButton
        Me.GravitationButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GravitationButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.GravitationButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GravitationButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GravitationButton.Image = CType(resources.GetObject("GravitationBtn.Image"), System.Drawing.Image)
        Me.GravitationButton.Location = New System.Drawing.Point(492, 204)
        Me.GravitationButton.Name = "GravitationBtn"
        Me.GravitationButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GravitationButton.Size = New System.Drawing.Size(26, 26)
        Me.GravitationButton.TabIndex = 43
        Me.GravitationButton.TabStop = False
        Me.GravitationButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.GravitationButton, "Gravitational Constant")
        'Mu0Button
        Me.Mu0Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Mu0Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Mu0Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mu0Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mu0Button.Image = CType(resources.GetObject("Mu0Btn.Image"), System.Drawing.Image)
        Me.Mu0Button.Location = New System.Drawing.Point(524, 124)
        Me.Mu0Button.Name = "Mu0Btn"
        Me.Mu0Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mu0Button.Size = New System.Drawing.Size(26, 26)
        Me.Mu0Button.TabIndex = 45
        Me.Mu0Button.TabStop = False
        Me.Mu0Button.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Mu0Button, "Permeability of Free Space")
        'AtomicMassButton
        Me.AtomicMassButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AtomicMassButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AtomicMassButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtomicMassButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AtomicMassButton.Image = CType(resources.GetObject("AtomicMassBtn.Image"), System.Drawing.Image)
        Me.AtomicMassButton.Location = New System.Drawing.Point(460, 164)
        Me.AtomicMassButton.Name = "AtomicMassBtn"
        Me.AtomicMassButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AtomicMassButton.Size = New System.Drawing.Size(26, 26)
        Me.AtomicMassButton.TabIndex = 39
        Me.AtomicMassButton.TabStop = False
        Me.AtomicMassButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AtomicMassButton, "Unified Mass Unit")
        'AvogadroButton
        Me.AvogadroButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AvogadroButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AvogadroButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvogadroButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AvogadroButton.Image = CType(resources.GetObject("AvogadroBtn.Image"), System.Drawing.Image)
        Me.AvogadroButton.Location = New System.Drawing.Point(460, 244)
        Me.AvogadroButton.Name = "AvogadroBtn"
        Me.AvogadroButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AvogadroButton.Size = New System.Drawing.Size(26, 26)
        Me.AvogadroButton.TabIndex = 42
        Me.AvogadroButton.TabStop = False
        Me.AvogadroButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AvogadroButton, "Avogadro Constant (/m)")
        'Epsilon0Button
        Me.Epsilon0Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Epsilon0Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Epsilon0Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Epsilon0Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Epsilon0Button.Image = CType(resources.GetObject("Epsilon0Btn.Image"), System.Drawing.Image)
        Me.Epsilon0Button.Location = New System.Drawing.Point(492, 124)
        Me.Epsilon0Button.Name = "Epsilon0Btn"
        Me.Epsilon0Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Epsilon0Button.Size = New System.Drawing.Size(26, 26)
        Me.Epsilon0Button.TabIndex = 46
        Me.Epsilon0Button.TabStop = False
        Me.Epsilon0Button.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Epsilon0Button, "Permittivity of Free Space")
        'ElectronChargeButton
        Me.ElectronChargeButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ElectronChargeButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ElectronChargeButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElectronChargeButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ElectronChargeButton.Image = CType(resources.GetObject("ElectronChargeBtn.Image"), System.Drawing.Image)
        Me.ElectronChargeButton.Location = New System.Drawing.Point(460, 204)
        Me.ElectronChargeButton.Name = "ElectronChargeBtn"
        Me.ElectronChargeButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElectronChargeButton.Size = New System.Drawing.Size(26, 26)
        Me.ElectronChargeButton.TabIndex = 41
        Me.ElectronChargeButton.TabStop = False
        Me.ElectronChargeButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ElectronChargeButton, "Electron Charge (C)")
        'HBarButton
        Me.HBarButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.HBarButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.HBarButton.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HBarButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HBarButton.Image = CType(resources.GetObject("HBarBtn.Image"), System.Drawing.Image)
        Me.HBarButton.Location = New System.Drawing.Point(524, 204)
        Me.HBarButton.Name = "HBarBtn"
        Me.HBarButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HBarButton.Size = New System.Drawing.Size(26, 26)
        Me.HBarButton.TabIndex = 38
        Me.HBarButton.TabStop = False
        Me.HBarButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.HBarButton, "h bar")
        'BoltzmannButton
        Me.BoltzmannButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BoltzmannButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BoltzmannButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoltzmannButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BoltzmannButton.Image = CType(resources.GetObject("BoltzmannBtn.Image"), System.Drawing.Image)
        Me.BoltzmannButton.Location = New System.Drawing.Point(492, 244)
        Me.BoltzmannButton.Name = "BoltzmannBtn"
        Me.BoltzmannButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BoltzmannButton.Size = New System.Drawing.Size(26, 26)
        Me.BoltzmannButton.TabIndex = 44
        Me.BoltzmannButton.TabStop = False
        Me.BoltzmannButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BoltzmannButton, "Boltzmann Constant")
        'LightSpeedButton
        Me.LightSpeedButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LightSpeedButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.LightSpeedButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LightSpeedButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LightSpeedButton.Image = CType(resources.GetObject("LightSpeedBtn.Image"), System.Drawing.Image)
        Me.LightSpeedButton.Location = New System.Drawing.Point(492, 164)
        Me.LightSpeedButton.Name = "LightSpeedBtn"
        Me.LightSpeedButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LightSpeedButton.Size = New System.Drawing.Size(26, 26)
        Me.LightSpeedButton.TabIndex = 35
        Me.LightSpeedButton.TabStop = False
        Me.LightSpeedButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LightSpeedButton, "Speed Of Light (m/s)")
        'FineStructureButton
        Me.FineStructureButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FineStructureButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FineStructureButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FineStructureButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FineStructureButton.Image = CType(resources.GetObject("FineStructureBtn.Image"), System.Drawing.Image)
        Me.FineStructureButton.Location = New System.Drawing.Point(524, 164)
        Me.FineStructureButton.Name = "FineStructureBtn"
        Me.FineStructureButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FineStructureButton.Size = New System.Drawing.Size(26, 26)
        Me.FineStructureButton.TabIndex = 36
        Me.FineStructureButton.TabStop = False
        Me.FineStructureButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.FineStructureButton, "Fine Structure Constant")
        'RydbergButton
        Me.RydbergButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RydbergButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.RydbergButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RydbergButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RydbergButton.Image = CType(resources.GetObject("RydbergBtn.Image"), System.Drawing.Image)
        Me.RydbergButton.Location = New System.Drawing.Point(524, 244)
        Me.RydbergButton.Name = "RydbergBtn"
        Me.RydbergButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RydbergButton.Size = New System.Drawing.Size(26, 26)
        Me.RydbergButton.TabIndex = 37
        Me.RydbergButton.TabStop = False
        Me.RydbergButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.RydbergButton, "Rydberg Constant")
        'NaturalLogButton
        Me.NaturalLogButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NaturalLogButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NaturalLogButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NaturalLogButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NaturalLogButton.Location = New System.Drawing.Point(272, 240)
        Me.NaturalLogButton.Name = "LnBtn"
        Me.NaturalLogButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NaturalLogButton.Size = New System.Drawing.Size(33, 33)
        Me.NaturalLogButton.TabIndex = 26
        Me.NaturalLogButton.Text = "ln"
        'PowerTenButton
        Me.PowerTenButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PowerTenButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PowerTenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerTenButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PowerTenButton.Location = New System.Drawing.Point(272, 120)
        Me.PowerTenButton.Name = "PowerTenBtn"
        Me.PowerTenButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PowerTenButton.Size = New System.Drawing.Size(33, 33)
        Me.PowerTenButton.TabIndex = 20
        Me.PowerTenButton.Text = "10x"
        Me.ToolTip1.SetToolTip(Me.PowerTenButton, "Ten to Power")
        'PowerButton
        Me.PowerButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PowerButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PowerButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PowerButton.Location = New System.Drawing.Point(312, 120)
        Me.PowerButton.Name = "PowerBtn"
        Me.PowerButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PowerButton.Size = New System.Drawing.Size(32, 32)
        Me.PowerButton.TabIndex = 21
        Me.PowerButton.Text = "^"
        Me.ToolTip1.SetToolTip(Me.PowerButton, "To Power")
        'InverseButton
        Me.InverseButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.InverseButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.InverseButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InverseButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InverseButton.Location = New System.Drawing.Point(360, 120)
        Me.InverseButton.Name = "InverseBtn"
        Me.InverseButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InverseButton.Size = New System.Drawing.Size(88, 32)
        Me.InverseButton.TabIndex = 28
        'TanhBtn
        Me.TanhButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TanhButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.TanhButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TanhButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TanhButton.Location = New System.Drawing.Point(408, 240)
        Me.TanhButton.Name = "TanhBtn"
        Me.TanhButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TanhButton.Size = New System.Drawing.Size(40, 33)
        Me.TanhButton.TabIndex = 34
        Me.TanhButton.Text = "tanh"
        'CoshBtn
        Me.CoshButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CoshButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoshButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoshButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoshButton.Location = New System.Drawing.Point(408, 200)
        Me.CoshButton.Name = "CoshBtn"
        Me.CoshButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoshButton.Size = New System.Drawing.Size(40, 33)
        Me.CoshButton.TabIndex = 32
        Me.CoshButton.Text = "cosh"
        'SinhBtn
        Me.SinhButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SinhButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SinhButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SinhButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SinhButton.Location = New System.Drawing.Point(408, 160)
        Me.SinhButton.Name = "SinhBtn"
        Me.SinhButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SinhButton.Size = New System.Drawing.Size(40, 33)
        Me.SinhButton.TabIndex = 30
        Me.SinhButton.Text = "sinh"
        'ReciprocalButton
        Me.ReciprocalButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ReciprocalButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReciprocalButton.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReciprocalButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReciprocalButton.Image = CType(resources.GetObject("ReciprocalBtn.Image"), System.Drawing.Image)
        Me.ReciprocalButton.Location = New System.Drawing.Point(136, 160)
        Me.ReciprocalButton.Name = "ReciprocalBtn"
        Me.ReciprocalButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReciprocalButton.Size = New System.Drawing.Size(33, 33)
        Me.ReciprocalButton.TabIndex = 14
        'BackspaceButton
        Me.BackspaceButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackspaceButton.BackgroundImage = CType(resources.GetObject("BackspaceBtn.BackgroundImage"), System.Drawing.Image)
        Me.BackspaceButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackspaceButton.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BackspaceButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackspaceButton.Location = New System.Drawing.Point(232, 82)
        Me.BackspaceButton.Name = "BackspaceBtn"
        Me.BackspaceButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackspaceButton.Size = New System.Drawing.Size(24, 25)
        Me.BackspaceButton.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.BackspaceButton, "Backspace")
        'PreviousAnswerButton
        Me.PreviousAnswerButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PreviousAnswerButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PreviousAnswerButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousAnswerButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PreviousAnswerButton.Image = CType(resources.GetObject("PrevAnsBtn.Image"), System.Drawing.Image)
        Me.PreviousAnswerButton.Location = New System.Drawing.Point(136, 200)
        Me.PreviousAnswerButton.Name = "PrevAnsBtn"
        Me.PreviousAnswerButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviousAnswerButton.Size = New System.Drawing.Size(73, 33)
        Me.PreviousAnswerButton.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.PreviousAnswerButton, "Use Answer")
        'Memory2RecallButton
        Me.Memory2RecallButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Memory2RecallButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.Memory2RecallButton.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memory2RecallButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Memory2RecallButton.Image = CType(resources.GetObject("Mem2RecallBtn.Image"), System.Drawing.Image)
        Me.Memory2RecallButton.Location = New System.Drawing.Point(488, 90)
        Me.Memory2RecallButton.Name = "Mem2RecallBtn"
        Me.Memory2RecallButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Memory2RecallButton.Size = New System.Drawing.Size(64, 17)
        Me.Memory2RecallButton.TabIndex = 50
        'Memory1RecallButton
        Me.Memory1RecallButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Memory1RecallButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.Memory1RecallButton.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memory1RecallButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Memory1RecallButton.Image = CType(resources.GetObject("Mem1RecallBtn.Image"), System.Drawing.Image)
        Me.Memory1RecallButton.Location = New System.Drawing.Point(336, 90)
        Me.Memory1RecallButton.Name = "Mem1RecallBtn"
        Me.Memory1RecallButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Memory1RecallButton.Size = New System.Drawing.Size(64, 17)
        Me.Memory1RecallButton.TabIndex = 48
        'Memory2InButton
        Me.Memory2InButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Memory2InButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.Memory2InButton.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memory2InButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Memory2InButton.Image = CType(resources.GetObject("Mem2InBtn.Image"), System.Drawing.Image)
        Me.Memory2InButton.Location = New System.Drawing.Point(416, 90)
        Me.Memory2InButton.Name = "Mem2InBtn"
        Me.Memory2InButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Memory2InButton.Size = New System.Drawing.Size(64, 17)
        Me.Memory2InButton.TabIndex = 49
        'Memory1InButton
        Me.Memory1InButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Memory1InButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.Memory1InButton.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memory1InButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Memory1InButton.Image = CType(resources.GetObject("Mem1InBtn.Image"), System.Drawing.Image)
        Me.Memory1InButton.Location = New System.Drawing.Point(264, 90)
        Me.Memory1InButton.Name = "Mem1InBtn"
        Me.Memory1InButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Memory1InButton.Size = New System.Drawing.Size(64, 17)
        Me.Memory1InButton.TabIndex = 47
        'TanBtn
        Me.TanButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TanButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.TanButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TanButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TanButton.Location = New System.Drawing.Point(360, 240)
        Me.TanButton.Name = "TanBtn"
        Me.TanButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TanButton.Size = New System.Drawing.Size(40, 33)
        Me.TanButton.TabIndex = 33
        Me.TanButton.Text = "tan"
        'CosBtn
        Me.CosButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CosButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CosButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CosButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CosButton.Location = New System.Drawing.Point(360, 200)
        Me.CosButton.Name = "CosBtn"
        Me.CosButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CosButton.Size = New System.Drawing.Size(40, 33)
        Me.CosButton.TabIndex = 31
        Me.CosButton.Text = "cos"
        'SinButton
        Me.SinButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SinButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SinButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SinButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SinButton.Location = New System.Drawing.Point(360, 160)
        Me.SinButton.Name = "SinBtn"
        Me.SinButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SinButton.Size = New System.Drawing.Size(40, 33)
        Me.SinButton.TabIndex = 29
        Me.SinButton.Text = "sin"
        'CubeRootButton
        Me.CubeRootButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CubeRootButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CubeRootButton.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.CubeRootButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CubeRootButton.Image = CType(resources.GetObject("CubeRootBtn.Image"), System.Drawing.Image)
        Me.CubeRootButton.Location = New System.Drawing.Point(312, 200)
        Me.CubeRootButton.Name = "CubeRootBtn"
        Me.CubeRootButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CubeRootButton.Size = New System.Drawing.Size(33, 33)
        Me.CubeRootButton.TabIndex = 25
        'CubedButton
        Me.CubedButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CubedButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CubedButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CubedButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CubedButton.Image = CType(resources.GetObject("CubedBtn.Image"), System.Drawing.Image)
        Me.CubedButton.Location = New System.Drawing.Point(312, 160)
        Me.CubedButton.Name = "CubedBtn"
        Me.CubedButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CubedButton.Size = New System.Drawing.Size(33, 33)
        Me.CubedButton.TabIndex = 23
        'SquareRootButton
        Me.SquareRootButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SquareRootButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SquareRootButton.Font = New System.Drawing.Font("Symbol", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.SquareRootButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SquareRootButton.Image = CType(resources.GetObject("SqrtBtn.Image"), System.Drawing.Image)
        Me.SquareRootButton.Location = New System.Drawing.Point(272, 200)
        Me.SquareRootButton.Name = "SqrtBtn"
        Me.SquareRootButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SquareRootButton.Size = New System.Drawing.Size(33, 33)
        Me.SquareRootButton.TabIndex = 24
        'AllClearButton
        Me.AllClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AllClearButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AllClearButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllClearButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AllClearButton.Image = CType(resources.GetObject("ACBtn.Image"), System.Drawing.Image)
        Me.AllClearButton.Location = New System.Drawing.Point(136, 120)
        Me.AllClearButton.Name = "ACBtn"
        Me.AllClearButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AllClearButton.Size = New System.Drawing.Size(33, 33)
        Me.AllClearButton.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.AllClearButton, "All Clear")
        'PlusMinusButton
        Me.PlusMinusButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PlusMinusButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PlusMinusButton.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlusMinusButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PlusMinusButton.Image = CType(resources.GetObject("PlusMinusBtn.Image"), System.Drawing.Image)
        Me.PlusMinusButton.Location = New System.Drawing.Point(176, 160)
        Me.PlusMinusButton.Name = "PlusMinusBtn"
        Me.PlusMinusButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlusMinusButton.Size = New System.Drawing.Size(33, 33)
        Me.PlusMinusButton.TabIndex = 14
        'ClearButton
        Me.ClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClearButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearButton.Location = New System.Drawing.Point(176, 120)
        Me.ClearButton.Name = "ClearBtn"
        Me.ClearButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearButton.Size = New System.Drawing.Size(33, 33)
        Me.ClearButton.TabIndex = 13
        Me.ClearButton.Text = "C"
        Me.ToolTip1.SetToolTip(Me.ClearButton, "Clear")
        'Digit9
        Me.Digit9Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit9Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit9Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit9Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit9Button.Location = New System.Drawing.Point(88, 120)
        Me.Digit9Button.Name = "Digit9"
        Me.Digit9Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit9Button.Size = New System.Drawing.Size(32, 32)
        Me.Digit9Button.TabIndex = 12
        Me.Digit9Button.Text = "9"
        'Digit8
        Me.Digit8Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit8Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit8Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit8Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit8Button.Location = New System.Drawing.Point(48, 120)
        Me.Digit8Button.Name = "Digit8"
        Me.Digit8Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit8Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit8Button.TabIndex = 11
        Me.Digit8Button.Text = "8"
        'Digit7
        Me.Digit7Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit7Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit7Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit7Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit7Button.Location = New System.Drawing.Point(8, 120)
        Me.Digit7Button.Name = "Digit7"
        Me.Digit7Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit7Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit7Button.TabIndex = 10
        Me.Digit7Button.Text = "7"
        'Digit6
        Me.Digit6Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit6Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit6Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit6Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit6Button.Location = New System.Drawing.Point(88, 160)
        Me.Digit6Button.Name = "Digit6"
        Me.Digit6Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit6Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit6Button.TabIndex = 9
        Me.Digit6Button.Text = "6"
        'Digit5
        Me.Digit5Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit5Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit5Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit5Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit5Button.Location = New System.Drawing.Point(48, 160)
        Me.Digit5Button.Name = "Digit5"
        Me.Digit5Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit5Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit5Button.TabIndex = 8
        Me.Digit5Button.Text = "5"
        'Digit4
        Me.Digit4Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit4Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit4Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit4Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit4Button.Location = New System.Drawing.Point(8, 160)
        Me.Digit4Button.Name = "Digit4"
        Me.Digit4Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit4Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit4Button.TabIndex = 7
        Me.Digit4Button.Text = "4"
        'Digit3
        Me.Digit3Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit3Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit3Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit3Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit3Button.Location = New System.Drawing.Point(88, 200)
        Me.Digit3Button.Name = "Digit3"
        Me.Digit3Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit3Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit3Button.TabIndex = 6
        Me.Digit3Button.Text = "3"
        'Digit2
        Me.Digit2Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit2Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit2Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit2Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit2Button.Location = New System.Drawing.Point(48, 200)
        Me.Digit2Button.Name = "Digit2"
        Me.Digit2Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit2Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit2Button.TabIndex = 5
        Me.Digit2Button.Text = "2"
        'Digit1
        Me.Digit1Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit1Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit1Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit1Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit1Button.Location = New System.Drawing.Point(8, 200)
        Me.Digit1Button.Name = "Digit1"
        Me.Digit1Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit1Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit1Button.TabIndex = 4
        Me.Digit1Button.Text = "1"
        'Digit0
        Me.Digit0Button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Digit0Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digit0Button.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit0Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Digit0Button.Location = New System.Drawing.Point(8, 240)
        Me.Digit0Button.Name = "Digit0"
        Me.Digit0Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Digit0Button.Size = New System.Drawing.Size(33, 33)
        Me.Digit0Button.TabIndex = 1
        Me.Digit0Button.Text = "0"
        'PiButton
        Me.PiButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PiButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PiButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PiButton.Location = New System.Drawing.Point(88, 240)
        Me.PiButton.Name = "PiBtn"
        Me.PiButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PiButton.Size = New System.Drawing.Size(33, 33)
        Me.PiButton.TabIndex = 3
        Me.PiButton.Text = "pi"
        'ExponentButton
        Me.ExponentButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ExponentButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExponentButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExponentButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExponentButton.Location = New System.Drawing.Point(312, 240)
        Me.ExponentButton.Name = "ExpBtn"
        Me.ExponentButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExponentButton.Size = New System.Drawing.Size(33, 33)
        Me.ExponentButton.TabIndex = 27
        Me.ExponentButton.Text = "exp"
        'SquaredButton
        Me.SquaredButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SquaredButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SquaredButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SquaredButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SquaredButton.Image = CType(resources.GetObject("SquaredBtn.Image"), System.Drawing.Image)
        Me.SquaredButton.Location = New System.Drawing.Point(272, 160)
        Me.SquaredButton.Name = "SquaredBtn"
        Me.SquaredButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SquaredButton.Size = New System.Drawing.Size(33, 33)
        Me.SquaredButton.TabIndex = 22
        'EqualsButton
        Me.EqualsButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EqualsButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqualsButton.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqualsButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqualsButton.Image = CType(resources.GetObject("EqualsBtn.Image"), System.Drawing.Image)
        Me.EqualsButton.Location = New System.Drawing.Point(136, 240)
        Me.EqualsButton.Name = "EqualsBtn"
        Me.EqualsButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqualsButton.Size = New System.Drawing.Size(73, 33)
        Me.EqualsButton.TabIndex = 15
        'PointButton
        Me.PointButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PointButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PointButton.Font = New System.Drawing.Font("Book Antiqua", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PointButton.Location = New System.Drawing.Point(48, 240)
        Me.PointButton.Name = "PointBtn"
        Me.PointButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PointButton.Size = New System.Drawing.Size(33, 33)
        Me.PointButton.TabIndex = 2
        Me.PointButton.Text = "."
        'DivideButton
        Me.DivideButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DivideButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.DivideButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivideButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DivideButton.Location = New System.Drawing.Point(224, 240)
        Me.DivideButton.Name = "DivideBtn"
        Me.DivideButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DivideButton.Size = New System.Drawing.Size(33, 33)
        Me.DivideButton.TabIndex = 19
        Me.DivideButton.Text = "/"
        'MultiplyButton
        Me.MultiplyButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MultiplyButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.MultiplyButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplyButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MultiplyButton.Location = New System.Drawing.Point(224, 200)
        Me.MultiplyButton.Name = "MultiplyBtn"
        Me.MultiplyButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MultiplyButton.Size = New System.Drawing.Size(33, 33)
        Me.MultiplyButton.TabIndex = 18
        Me.MultiplyButton.Text = "*"
        'SubtractButton
        Me.SubtractButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SubtractButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SubtractButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtractButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubtractButton.Location = New System.Drawing.Point(224, 160)
        Me.SubtractButton.Name = "SubtractBtn"
        Me.SubtractButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SubtractButton.Size = New System.Drawing.Size(33, 33)
        Me.SubtractButton.TabIndex = 17
        Me.SubtractButton.Text = "-"
        'Mem2Display
        Me.Mem2Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mem2Display.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mem2Display.Cursor = System.Windows.Forms.Cursors.Default
        Me.Mem2Display.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mem2Display.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mem2Display.Location = New System.Drawing.Point(416, 68)
        Me.Mem2Display.Name = "Mem2Display"
        Me.Mem2Display.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mem2Display.Size = New System.Drawing.Size(136, 17)
        Me.Mem2Display.TabIndex = 33
        'Mem1Display
        Me.Mem1Display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mem1Display.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mem1Display.Cursor = System.Windows.Forms.Cursors.Default
        Me.Mem1Display.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mem1Display.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mem1Display.Location = New System.Drawing.Point(264, 68)
        Me.Mem1Display.Name = "Mem1Display"
        Me.Mem1Display.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mem1Display.Size = New System.Drawing.Size(136, 17)
        Me.Mem1Display.TabIndex = 32
        'Display
        Me.DisplayLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.DisplayLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DisplayLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DisplayLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisplayLabel.Location = New System.Drawing.Point(8, 82)
        Me.DisplayLabel.Name = "Display"
        Me.DisplayLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisplayLabel.Size = New System.Drawing.Size(216, 25)
        Me.DisplayLabel.TabIndex = 0
        'CalcMainMenu
        Me.CalcMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuApplication, Me.MenuMode, Me.MenuOptions, Me.MenuHelp, Me._MenuItem})
        'MenuFile
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFileMenu, Me.MenuFileQuit})
        Me.MenuFile.Text = " File"
        'MenuFileMenu
        Me.MenuFileMenu.Index = 0
        Me.MenuFileMenu.Text = "Menu"
        'MenuFileQuit
        Me.MenuFileQuit.Index = 1
        Me.MenuFileQuit.Text = "Exit"
        'MenuApplication
        Me.MenuApplication.Index = 1
        Me.MenuApplication.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuApplicationConversions, Me.MenuApplicationLinear, Me.MenuApplicationQuadratic})
        Me.MenuApplication.Text = "Application"
        'MenuApplicationConversions
        Me.MenuApplicationConversions.Index = 0
        Me.MenuApplicationConversions.Text = "Conversion"
        'MenuApplicationLinear
        Me.MenuApplicationLinear.Index = 1
        Me.MenuApplicationLinear.Text = "Linear"
        'MenuApplicationQuadratic
        Me.MenuApplicationQuadratic.Index = 2
        Me.MenuApplicationQuadratic.Text = "Quadratic"
        'MenuMode
        Me.MenuMode.Index = 2
        Me.MenuMode.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.StandardModeMenuItem, Me.FullModeMenuItem, Me.ScientificModeMenuItem, Me.FunctionMiniModeMenuItem})
        Me.MenuMode.Text = "Mode"
        'MenuModeBasic
        Me.StandardModeMenuItem.Index = 0
        Me.StandardModeMenuItem.Text = "Basic"
        'MenuModeAdvanced
        Me.FullModeMenuItem.Index = 1
        Me.FullModeMenuItem.Text = "Advanced"
        Me.FullModeMenuItem.Visible = False
        'MenuModeScientific
        Me.ScientificModeMenuItem.Index = 2
        Me.ScientificModeMenuItem.Text = "Scientific"
        'FunctionMiniModeMenuItem
        Me.FunctionMiniModeMenuItem.Index = 3
        Me.FunctionMiniModeMenuItem.Text = "Mini Mode"
        'MenuOptions
        Me.MenuOptions.Index = 3
        Me.MenuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuOption1, Me.MenuOption2, Me.ClearHistoryMenuItem})
        Me.MenuOptions.Text = "Options"
        'MenuOption1
        Me.MenuOption1.Index = 0
        Me.MenuOption1.Text = "Degrees"
        'MenuOption2
        Me.MenuOption2.Checked = True
        Me.MenuOption2.Index = 1
        Me.MenuOption2.Text = "Radians"
        'ClearHistoryMenuItem
        Me.ClearHistoryMenuItem.Index = 2
        Me.ClearHistoryMenuItem.Text = "Clear History"
        'MenuHelp
        Me.MenuHelp.Index = 4
        Me.MenuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuHelpAbout, Me.HelpContentsMenuItem, Me.HelpIndexMenuItem, Me.HelpVersionMenuItem})
        Me.MenuHelp.Text = "Help"
        'MenuHelpAbout
        Me.MenuHelpAbout.Index = 0
        Me.MenuHelpAbout.Text = "About"
        'HelpContentsMenuItem
        Me.HelpContentsMenuItem.Index = 1
        Me.HelpContentsMenuItem.Text = "Contents"
        'HelpIndexMenuItem
        Me.HelpIndexMenuItem.Index = 2
        Me.HelpIndexMenuItem.Text = "Index"
        'HelpVersionMenuItem
        Me.HelpVersionMenuItem.Index = 3
        Me.HelpVersionMenuItem.Text = "Version"
        '_MenuItem
        Me._MenuItem.Index = 5
        Me._MenuItem.Text = ""
        'HistoryBox
        Me.HistoryBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.HistoryBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.HistoryBox.Location = New System.Drawing.Point(8, 8)
        Me.HistoryBox.Name = "HistoryBox"
        Me.HistoryBox.ReadOnly = True
        Me.HistoryBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.HistoryBox.Size = New System.Drawing.Size(248, 65)
        Me.HistoryBox.TabIndex = 0
        Me.HistoryBox.TabStop = False
        Me.HistoryBox.Text = ""
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(312, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "M1"
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(480, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "M2"
        'AddBtn
        Me.AddButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AddButton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(224, 120)
        Me.AddButton.Name = "AddBtn"
        Me.AddButton.Size = New System.Drawing.Size(33, 33)
        Me.AddButton.TabIndex = 16
        Me.AddButton.Text = "+"
        'HelpProvider
        Me.HelpProvider.HelpNamespace = "/Calculator.chm"
        'Banner
        Me.Banner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Banner.Location = New System.Drawing.Point(264, 8)
        Me.Banner.Name = "Banner"
        Me.Banner.Size = New System.Drawing.Size(288, 53)
        Me.Banner.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Banner.TabIndex = 63
        Me.Banner.TabStop = False
        'RefreshTimer
        Me.RefreshTimer.Interval = 10000
        'ScientificPanel
        Me.ScientificPanel.Location = New System.Drawing.Point(0, 0)
        Me.ScientificPanel.Name = "ScientificPanel"
        Me.ScientificPanel.Size = New System.Drawing.Size(562, 281)
        'MainForm
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(562, 281)
        Me.Controls.Add(Me.Banner)
        Me.Controls.Add(Me.AddButton)
        Me.ScientificPanel.Controls.Add(Me.Label2)
        Me.ScientificPanel.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HistoryBox)
        Me.ScientificPanel.Controls.Add(Me.LightSpeedButton)
        Me.ScientificPanel.Controls.Add(Me.FineStructureButton)
        Me.ScientificPanel.Controls.Add(Me.RydbergButton)
        Me.ScientificPanel.Controls.Add(Me.BohrButton)
        Me.ScientificPanel.Controls.Add(Me.GravitationButton)
        Me.Controls.Add(Me.NaturalLogButton)
        Me.Controls.Add(Me.PowerTenButton)
        Me.ScientificPanel.Controls.Add(Me.Mu0Button)
        Me.ScientificPanel.Controls.Add(Me.AtomicMassButton)
        Me.ScientificPanel.Controls.Add(Me.AvogadroButton)
        Me.ScientificPanel.Controls.Add(Me.Epsilon0Button)
        Me.ScientificPanel.Controls.Add(Me.ElectronChargeButton)
        Me.ScientificPanel.Controls.Add(Me.HBarButton)
        Me.ScientificPanel.Controls.Add(Me.BoltzmannButton)
        Me.Controls.Add(Me.PowerButton)
        Me.ScientificPanel.Controls.Add(Me.InverseButton)
        Me.ScientificPanel.Controls.Add(Me.TanhButton)
        Me.ScientificPanel.Controls.Add(Me.CoshButton)
        Me.ScientificPanel.Controls.Add(Me.SinhButton)
        Me.Controls.Add(Me.ReciprocalButton)
        Me.Controls.Add(Me.BackspaceButton)
        Me.Controls.Add(Me.PreviousAnswerButton)
        Me.ScientificPanel.Controls.Add(Me.Memory2RecallButton)
        Me.ScientificPanel.Controls.Add(Me.Memory1RecallButton)
        Me.ScientificPanel.Controls.Add(Me.Memory2InButton)
        Me.Controls.Add(Me.Memory1InButton)
        Me.ScientificPanel.Controls.Add(Me.TanButton)
        Me.ScientificPanel.Controls.Add(Me.CosButton)
        Me.ScientificPanel.Controls.Add(Me.SinButton)
        Me.ScientificPanel.Controls.Add(Me.CubeRootButton)
        Me.ScientificPanel.Controls.Add(Me.CubedButton)
        Me.ScientificPanel.Controls.Add(Me.SquareRootButton)
        Me.Controls.Add(Me.AllClearButton)
        Me.Controls.Add(Me.PlusMinusButton)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Digit9Button)
        Me.Controls.Add(Me.Digit8Button)
        Me.Controls.Add(Me.Digit7Button)
        Me.Controls.Add(Me.Digit6Button)
        Me.Controls.Add(Me.Digit5Button)
        Me.Controls.Add(Me.Digit4Button)
        Me.Controls.Add(Me.Digit3Button)
        Me.Controls.Add(Me.Digit2Button)
        Me.Controls.Add(Me.Digit1Button)
        Me.Controls.Add(Me.Digit0Button)
        Me.Controls.Add(Me.PiButton)
        Me.Controls.Add(Me.ExponentButton)
        Me.Controls.Add(Me.SquaredButton)
        Me.Controls.Add(Me.EqualsButton)
        Me.Controls.Add(Me.PointButton)
        Me.Controls.Add(Me.DivideButton)
        Me.Controls.Add(Me.MultiplyButton)
        Me.Controls.Add(Me.SubtractButton)
        Me.ScientificPanel.Controls.Add(Me.Mem2Display)
        Me.ScientificPanel.Controls.Add(Me.Mem1Display)
        Me.Controls.Add(Me.DisplayLabel)
        Me.Controls.Add(Me.ScientificPanel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.Menu = Me.CalcMainMenu
        Me.Name = "CalcMainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Calculator"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
