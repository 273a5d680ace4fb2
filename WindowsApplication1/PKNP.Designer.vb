Partial Class PKNP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TxtPrijmeni1 = New System.Windows.Forms.TextBox
        Me.TxtRC1 = New System.Windows.Forms.TextBox
        Me.TxtUlice2 = New System.Windows.Forms.TextBox
        Me.TxtDalsiPrijmeni2 = New System.Windows.Forms.TextBox
        Me.TxtCP2 = New System.Windows.Forms.TextBox
        Me.TxtPSC2 = New System.Windows.Forms.TextBox
        Me.TxtRodnePrijmeni2 = New System.Windows.Forms.TextBox
        Me.TxtUlice3 = New System.Windows.Forms.TextBox
        Me.TxtCP3 = New System.Windows.Forms.TextBox
        Me.TxtPSC3 = New System.Windows.Forms.TextBox
        Me.TxtUlice4 = New System.Windows.Forms.TextBox
        Me.TxtCp4 = New System.Windows.Forms.TextBox
        Me.TxtPSC4 = New System.Windows.Forms.TextBox
        Me.TxtUvazek4 = New System.Windows.Forms.TextBox
        Me.TxtIC4 = New System.Windows.Forms.TextBox
        Me.TxtVariabilniSymbol4 = New System.Windows.Forms.TextBox
        Me.TxtNazev = New System.Windows.Forms.TextBox
        Me.TxtCp6 = New System.Windows.Forms.TextBox
        Me.TxtPSC5 = New System.Windows.Forms.TextBox
        Me.TxtUlice6 = New System.Windows.Forms.TextBox
        Me.TxtNazev6 = New System.Windows.Forms.TextBox
        Me.TxtCizozemskeCisloPoj6 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.TxtJmeno1 = New System.Windows.Forms.TextBox
        Me.TxtTitul1 = New System.Windows.Forms.TextBox
        Me.CmbPohlavi2 = New System.Windows.Forms.ComboBox
        Me.SexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BradeDex = New WindowsApplication1.BradeDex
        Me.CmbStat4 = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbStat6 = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbStatObcan = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmBRodStav2 = New System.Windows.Forms.ComboBox
        Me.MaritalStatussBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbStat2 = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbStatIC4 = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbDruhDuchodu5 = New System.Windows.Forms.ComboBox
        Me.IncomeTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbStat3 = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtRodStav2 = New System.Windows.Forms.TextBox
        Me.TxtPocetDeti = New System.Windows.Forms.TextBox
        Me.TxtDruhCinnosti4 = New System.Windows.Forms.TextBox
        Me.CmbDCinnosti4 = New System.Windows.Forms.ComboBox
        Me.ActivityTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtPohlavi = New System.Windows.Forms.TextBox
        Me.TxtDruhDuchodu = New System.Windows.Forms.TextBox
        Me.CmbMesto = New System.Windows.Forms.ComboBox
        Me.CitiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtmVstupDoZ = New System.Windows.Forms.DateTimePicker
        Me.DtmUkonceniZ = New System.Windows.Forms.DateTimePicker
        Me.DtpNarozeni = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.CmbMesto2 = New System.Windows.Forms.ComboBox
        Me.CitiesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbMesto3 = New System.Windows.Forms.ComboBox
        Me.CitiesBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbMesto4 = New System.Windows.Forms.ComboBox
        Me.CitiesBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtpDuchod = New System.Windows.Forms.DateTimePicker
        Me.CmbMNarozeni = New System.Windows.Forms.ComboBox
        Me.CitiesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.CmbOssz = New System.Windows.Forms.ComboBox
        Me.OSSZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmbEmploye = New System.Windows.Forms.ComboBox
        Me.EmployesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnAddEmploye = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CitiesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.CitiesTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.BradeDexTableAdapters.TableAdapterManager
        Me.ActivityTypeTableAdapter = New WindowsApplication1.BradeDexTableAdapters.ActivityTypeTableAdapter
        Me.EmployersTableAdapter = New WindowsApplication1.BradeDexTableAdapters.EmployersTableAdapter
        Me.EmployesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.EmployesTableAdapter
        Me.IncomeTypeTableAdapter = New WindowsApplication1.BradeDexTableAdapters.IncomeTypeTableAdapter
        Me.InsuranceCompanyTableAdapter = New WindowsApplication1.BradeDexTableAdapters.InsuranceCompanyTableAdapter
        Me.MaritalStatussTableAdapter = New WindowsApplication1.BradeDexTableAdapters.MaritalStatussTableAdapter
        Me.OSSZTableAdapter = New WindowsApplication1.BradeDexTableAdapters.OSSZTableAdapter
        Me.SexTableAdapter = New WindowsApplication1.BradeDexTableAdapters.SexTableAdapter
        Me.StatesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.StatesTableAdapter
        Me.ChcbPobyt2 = New System.Windows.Forms.CheckBox
        Me.Chcbpojistovna = New System.Windows.Forms.CheckBox
        Me.CmbPojistovna = New System.Windows.Forms.ComboBox
        Me.InsuranceCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnAddEmployer = New System.Windows.Forms.Button
        Me.BtnUpdateEmployer = New System.Windows.Forms.Button
        Me.NudPrijem = New System.Windows.Forms.NumericUpDown
        Me.NudDays = New System.Windows.Forms.NumericUpDown
        Me.NudHours = New System.Windows.Forms.NumericUpDown
        Me.CmbZamestnavatel = New System.Windows.Forms.ComboBox
        Me.EmployersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnOdeslat = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TmrPollInterval = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.InsuranceCompanyTableAdapter1 = New WindowsApplication1.BradeDexTableAdapters.InsuranceCompanyTableAdapter
        Me.Button5 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BradeDex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaritalStatussBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncomeTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivityTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OSSZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsuranceCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudPrijem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.Formular
        Me.PictureBox1.Location = New System.Drawing.Point(1, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(883, 1247)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TxtPrijmeni1
        '
        Me.TxtPrijmeni1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPrijmeni1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtPrijmeni1.Location = New System.Drawing.Point(21, 133)
        Me.TxtPrijmeni1.MaxLength = 35
        Me.TxtPrijmeni1.Name = "TxtPrijmeni1"
        Me.TxtPrijmeni1.Size = New System.Drawing.Size(248, 19)
        Me.TxtPrijmeni1.TabIndex = 4
        '
        'TxtRC1
        '
        Me.TxtRC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRC1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtRC1.Location = New System.Drawing.Point(699, 131)
        Me.TxtRC1.MaxLength = 12
        Me.TxtRC1.Name = "TxtRC1"
        Me.TxtRC1.Size = New System.Drawing.Size(159, 19)
        Me.TxtRC1.TabIndex = 8
        Me.TxtRC1.Text = "XXX XXX XXXX"
        Me.TxtRC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtUlice2
        '
        Me.TxtUlice2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUlice2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtUlice2.Location = New System.Drawing.Point(21, 205)
        Me.TxtUlice2.MaxLength = 48
        Me.TxtUlice2.Name = "TxtUlice2"
        Me.TxtUlice2.Size = New System.Drawing.Size(418, 19)
        Me.TxtUlice2.TabIndex = 9
        '
        'TxtDalsiPrijmeni2
        '
        Me.TxtDalsiPrijmeni2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDalsiPrijmeni2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtDalsiPrijmeni2.Location = New System.Drawing.Point(21, 316)
        Me.TxtDalsiPrijmeni2.MaxLength = 100
        Me.TxtDalsiPrijmeni2.Name = "TxtDalsiPrijmeni2"
        Me.TxtDalsiPrijmeni2.Size = New System.Drawing.Size(837, 19)
        Me.TxtDalsiPrijmeni2.TabIndex = 22
        '
        'TxtCP2
        '
        Me.TxtCP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCP2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtCP2.Location = New System.Drawing.Point(446, 205)
        Me.TxtCP2.MaxLength = 8
        Me.TxtCP2.Name = "TxtCP2"
        Me.TxtCP2.Size = New System.Drawing.Size(96, 19)
        Me.TxtCP2.TabIndex = 10
        Me.TxtCP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPSC2
        '
        Me.TxtPSC2.BackColor = System.Drawing.Color.White
        Me.TxtPSC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPSC2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtPSC2.ForeColor = System.Drawing.Color.Black
        Me.TxtPSC2.Location = New System.Drawing.Point(446, 242)
        Me.TxtPSC2.MaxLength = 11
        Me.TxtPSC2.Name = "TxtPSC2"
        Me.TxtPSC2.ReadOnly = True
        Me.TxtPSC2.Size = New System.Drawing.Size(96, 19)
        Me.TxtPSC2.TabIndex = 15
        Me.TxtPSC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtRodnePrijmeni2
        '
        Me.TxtRodnePrijmeni2.BackColor = System.Drawing.Color.White
        Me.TxtRodnePrijmeni2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRodnePrijmeni2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtRodnePrijmeni2.Location = New System.Drawing.Point(598, 205)
        Me.TxtRodnePrijmeni2.MaxLength = 35
        Me.TxtRodnePrijmeni2.Name = "TxtRodnePrijmeni2"
        Me.TxtRodnePrijmeni2.Size = New System.Drawing.Size(260, 19)
        Me.TxtRodnePrijmeni2.TabIndex = 13
        '
        'TxtUlice3
        '
        Me.TxtUlice3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUlice3.Enabled = False
        Me.TxtUlice3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtUlice3.Location = New System.Drawing.Point(21, 389)
        Me.TxtUlice3.MaxLength = 48
        Me.TxtUlice3.Name = "TxtUlice3"
        Me.TxtUlice3.Size = New System.Drawing.Size(415, 19)
        Me.TxtUlice3.TabIndex = 23
        '
        'TxtCP3
        '
        Me.TxtCP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCP3.Enabled = False
        Me.TxtCP3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtCP3.Location = New System.Drawing.Point(446, 389)
        Me.TxtCP3.MaxLength = 8
        Me.TxtCP3.Name = "TxtCP3"
        Me.TxtCP3.Size = New System.Drawing.Size(94, 19)
        Me.TxtCP3.TabIndex = 24
        Me.TxtCP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPSC3
        '
        Me.TxtPSC3.BackColor = System.Drawing.Color.White
        Me.TxtPSC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPSC3.Enabled = False
        Me.TxtPSC3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtPSC3.ForeColor = System.Drawing.Color.Black
        Me.TxtPSC3.Location = New System.Drawing.Point(446, 426)
        Me.TxtPSC3.MaxLength = 11
        Me.TxtPSC3.Name = "TxtPSC3"
        Me.TxtPSC3.ReadOnly = True
        Me.TxtPSC3.Size = New System.Drawing.Size(94, 19)
        Me.TxtPSC3.TabIndex = 28
        Me.TxtPSC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtUlice4
        '
        Me.TxtUlice4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUlice4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtUlice4.Location = New System.Drawing.Point(21, 537)
        Me.TxtUlice4.MaxLength = 48
        Me.TxtUlice4.Name = "TxtUlice4"
        Me.TxtUlice4.Size = New System.Drawing.Size(416, 19)
        Me.TxtUlice4.TabIndex = 30
        '
        'TxtCp4
        '
        Me.TxtCp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCp4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtCp4.Location = New System.Drawing.Point(447, 537)
        Me.TxtCp4.MaxLength = 8
        Me.TxtCp4.Name = "TxtCp4"
        Me.TxtCp4.Size = New System.Drawing.Size(93, 19)
        Me.TxtCp4.TabIndex = 31
        Me.TxtCp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPSC4
        '
        Me.TxtPSC4.BackColor = System.Drawing.Color.White
        Me.TxtPSC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPSC4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtPSC4.ForeColor = System.Drawing.Color.Black
        Me.TxtPSC4.Location = New System.Drawing.Point(447, 573)
        Me.TxtPSC4.MaxLength = 11
        Me.TxtPSC4.Name = "TxtPSC4"
        Me.TxtPSC4.ReadOnly = True
        Me.TxtPSC4.Size = New System.Drawing.Size(93, 19)
        Me.TxtPSC4.TabIndex = 33
        Me.TxtPSC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtUvazek4
        '
        Me.TxtUvazek4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUvazek4.Enabled = False
        Me.TxtUvazek4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtUvazek4.Location = New System.Drawing.Point(447, 684)
        Me.TxtUvazek4.MaxLength = 10
        Me.TxtUvazek4.Name = "TxtUvazek4"
        Me.TxtUvazek4.Size = New System.Drawing.Size(94, 19)
        Me.TxtUvazek4.TabIndex = 42
        Me.TxtUvazek4.Text = "/"
        Me.TxtUvazek4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIC4
        '
        Me.TxtIC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIC4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtIC4.Location = New System.Drawing.Point(699, 537)
        Me.TxtIC4.MaxLength = 35
        Me.TxtIC4.Name = "TxtIC4"
        Me.TxtIC4.Size = New System.Drawing.Size(159, 19)
        Me.TxtIC4.TabIndex = 36
        Me.TxtIC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtVariabilniSymbol4
        '
        Me.TxtVariabilniSymbol4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtVariabilniSymbol4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtVariabilniSymbol4.Location = New System.Drawing.Point(699, 500)
        Me.TxtVariabilniSymbol4.MaxLength = 10
        Me.TxtVariabilniSymbol4.Name = "TxtVariabilniSymbol4"
        Me.TxtVariabilniSymbol4.Size = New System.Drawing.Size(159, 19)
        Me.TxtVariabilniSymbol4.TabIndex = 35
        Me.TxtVariabilniSymbol4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNazev
        '
        Me.TxtNazev.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNazev.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtNazev.Location = New System.Drawing.Point(20, 500)
        Me.TxtNazev.MaxLength = 100
        Me.TxtNazev.Name = "TxtNazev"
        Me.TxtNazev.Size = New System.Drawing.Size(665, 19)
        Me.TxtNazev.TabIndex = 29
        '
        'TxtCp6
        '
        Me.TxtCp6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCp6.Enabled = False
        Me.TxtCp6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtCp6.Location = New System.Drawing.Point(447, 868)
        Me.TxtCp6.MaxLength = 8
        Me.TxtCp6.Name = "TxtCp6"
        Me.TxtCp6.Size = New System.Drawing.Size(93, 19)
        Me.TxtCp6.TabIndex = 51
        Me.TxtCp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPSC5
        '
        Me.TxtPSC5.BackColor = System.Drawing.Color.White
        Me.TxtPSC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPSC5.Enabled = False
        Me.TxtPSC5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtPSC5.Location = New System.Drawing.Point(447, 905)
        Me.TxtPSC5.MaxLength = 11
        Me.TxtPSC5.Name = "TxtPSC5"
        Me.TxtPSC5.ReadOnly = True
        Me.TxtPSC5.Size = New System.Drawing.Size(93, 19)
        Me.TxtPSC5.TabIndex = 53
        Me.TxtPSC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtUlice6
        '
        Me.TxtUlice6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUlice6.Enabled = False
        Me.TxtUlice6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtUlice6.Location = New System.Drawing.Point(21, 868)
        Me.TxtUlice6.MaxLength = 48
        Me.TxtUlice6.Name = "TxtUlice6"
        Me.TxtUlice6.Size = New System.Drawing.Size(416, 19)
        Me.TxtUlice6.TabIndex = 50
        '
        'TxtNazev6
        '
        Me.TxtNazev6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNazev6.Enabled = False
        Me.TxtNazev6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtNazev6.Location = New System.Drawing.Point(20, 831)
        Me.TxtNazev6.MaxLength = 100
        Me.TxtNazev6.Name = "TxtNazev6"
        Me.TxtNazev6.Size = New System.Drawing.Size(838, 19)
        Me.TxtNazev6.TabIndex = 49
        '
        'TxtCizozemskeCisloPoj6
        '
        Me.TxtCizozemskeCisloPoj6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCizozemskeCisloPoj6.Enabled = False
        Me.TxtCizozemskeCisloPoj6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtCizozemskeCisloPoj6.Location = New System.Drawing.Point(700, 905)
        Me.TxtCizozemskeCisloPoj6.MaxLength = 25
        Me.TxtCizozemskeCisloPoj6.Name = "TxtCizozemskeCisloPoj6"
        Me.TxtCizozemskeCisloPoj6.Size = New System.Drawing.Size(154, 19)
        Me.TxtCizozemskeCisloPoj6.TabIndex = 55
        Me.TxtCizozemskeCisloPoj6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(344, 64)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseCompatibleTextRendering = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(404, 64)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseCompatibleTextRendering = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(465, 64)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseCompatibleTextRendering = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(525, 64)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseCompatibleTextRendering = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'TxtJmeno1
        '
        Me.TxtJmeno1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtJmeno1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtJmeno1.Location = New System.Drawing.Point(279, 133)
        Me.TxtJmeno1.MaxLength = 24
        Me.TxtJmeno1.Name = "TxtJmeno1"
        Me.TxtJmeno1.Size = New System.Drawing.Size(160, 19)
        Me.TxtJmeno1.TabIndex = 5
        '
        'TxtTitul1
        '
        Me.TxtTitul1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTitul1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtTitul1.Location = New System.Drawing.Point(446, 133)
        Me.TxtTitul1.MaxLength = 10
        Me.TxtTitul1.Name = "TxtTitul1"
        Me.TxtTitul1.Size = New System.Drawing.Size(96, 19)
        Me.TxtTitul1.TabIndex = 6
        '
        'CmbPohlavi2
        '
        Me.CmbPohlavi2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbPohlavi2.DataSource = Me.SexBindingSource
        Me.CmbPohlavi2.DisplayMember = "Sex"
        Me.CmbPohlavi2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPohlavi2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbPohlavi2.FormattingEnabled = True
        Me.CmbPohlavi2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmbPohlavi2.Location = New System.Drawing.Point(554, 205)
        Me.CmbPohlavi2.Name = "CmbPohlavi2"
        Me.CmbPohlavi2.Size = New System.Drawing.Size(0, 21)
        Me.CmbPohlavi2.TabIndex = 12
        Me.CmbPohlavi2.ValueMember = "ID_Sex"
        Me.CmbPohlavi2.Visible = False
        '
        'SexBindingSource
        '
        Me.SexBindingSource.DataMember = "Sex"
        Me.SexBindingSource.DataSource = Me.BradeDex
        '
        'BradeDex
        '
        Me.BradeDex.DataSetName = "BradeDex"
        Me.BradeDex.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CmbStat4
        '
        Me.CmbStat4.DataSource = Me.StatesBindingSource2
        Me.CmbStat4.DisplayMember = "State"
        Me.CmbStat4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbStat4.FormattingEnabled = True
        Me.CmbStat4.Location = New System.Drawing.Point(21, 609)
        Me.CmbStat4.Name = "CmbStat4"
        Me.CmbStat4.Size = New System.Drawing.Size(521, 21)
        Me.CmbStat4.TabIndex = 34
        Me.CmbStat4.ValueMember = "ID_State"
        '
        'StatesBindingSource2
        '
        Me.StatesBindingSource2.DataMember = "States"
        Me.StatesBindingSource2.DataSource = Me.BradeDex
        '
        'CmbStat6
        '
        Me.CmbStat6.DataSource = Me.StatesBindingSource5
        Me.CmbStat6.DisplayMember = "State"
        Me.CmbStat6.Enabled = False
        Me.CmbStat6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbStat6.FormattingEnabled = True
        Me.CmbStat6.ItemHeight = 13
        Me.CmbStat6.Location = New System.Drawing.Point(21, 940)
        Me.CmbStat6.Name = "CmbStat6"
        Me.CmbStat6.Size = New System.Drawing.Size(520, 21)
        Me.CmbStat6.TabIndex = 54
        Me.CmbStat6.ValueMember = "ID_State"
        '
        'StatesBindingSource5
        '
        Me.StatesBindingSource5.DataMember = "States"
        Me.StatesBindingSource5.DataSource = Me.BradeDex
        '
        'CmbStatObcan
        '
        Me.CmbStatObcan.DataSource = Me.StatesBindingSource1
        Me.CmbStatObcan.DisplayMember = "State"
        Me.CmbStatObcan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbStatObcan.FormattingEnabled = True
        Me.CmbStatObcan.Location = New System.Drawing.Point(598, 278)
        Me.CmbStatObcan.Name = "CmbStatObcan"
        Me.CmbStatObcan.Size = New System.Drawing.Size(260, 21)
        Me.CmbStatObcan.TabIndex = 21
        Me.CmbStatObcan.ValueMember = "ID_State"
        '
        'StatesBindingSource1
        '
        Me.StatesBindingSource1.DataMember = "States"
        Me.StatesBindingSource1.DataSource = Me.BradeDex
        '
        'CmBRodStav2
        '
        Me.CmBRodStav2.DataSource = Me.MaritalStatussBindingSource
        Me.CmBRodStav2.DisplayMember = "MaritalStatus"
        Me.CmBRodStav2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmBRodStav2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmBRodStav2.FormattingEnabled = True
        Me.CmBRodStav2.Location = New System.Drawing.Point(555, 241)
        Me.CmBRodStav2.Name = "CmBRodStav2"
        Me.CmBRodStav2.Size = New System.Drawing.Size(106, 21)
        Me.CmBRodStav2.TabIndex = 17
        Me.CmBRodStav2.ValueMember = "ID_MaritalStatus"
        Me.CmBRodStav2.Visible = False
        '
        'MaritalStatussBindingSource
        '
        Me.MaritalStatussBindingSource.DataMember = "MaritalStatuss"
        Me.MaritalStatussBindingSource.DataSource = Me.BradeDex
        '
        'CmbStat2
        '
        Me.CmbStat2.DataSource = Me.StatesBindingSource
        Me.CmbStat2.DisplayMember = "State"
        Me.CmbStat2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbStat2.FormattingEnabled = True
        Me.CmbStat2.Location = New System.Drawing.Point(20, 278)
        Me.CmbStat2.Name = "CmbStat2"
        Me.CmbStat2.Size = New System.Drawing.Size(521, 21)
        Me.CmbStat2.TabIndex = 19
        Me.CmbStat2.ValueMember = "ID_State"
        '
        'StatesBindingSource
        '
        Me.StatesBindingSource.DataMember = "States"
        Me.StatesBindingSource.DataSource = Me.BradeDex
        '
        'CmbStatIC4
        '
        Me.CmbStatIC4.DataSource = Me.StatesBindingSource3
        Me.CmbStatIC4.DisplayMember = "State"
        Me.CmbStatIC4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbStatIC4.FormattingEnabled = True
        Me.CmbStatIC4.Location = New System.Drawing.Point(699, 573)
        Me.CmbStatIC4.Name = "CmbStatIC4"
        Me.CmbStatIC4.Size = New System.Drawing.Size(159, 21)
        Me.CmbStatIC4.TabIndex = 37
        Me.CmbStatIC4.ValueMember = "ID_State"
        '
        'StatesBindingSource3
        '
        Me.StatesBindingSource3.DataMember = "States"
        Me.StatesBindingSource3.DataSource = Me.BradeDex
        '
        'CmbDruhDuchodu5
        '
        Me.CmbDruhDuchodu5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbDruhDuchodu5.DataSource = Me.IncomeTypeBindingSource
        Me.CmbDruhDuchodu5.DisplayMember = "IncomeType"
        Me.CmbDruhDuchodu5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDruhDuchodu5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbDruhDuchodu5.FormattingEnabled = True
        Me.CmbDruhDuchodu5.Location = New System.Drawing.Point(138, 756)
        Me.CmbDruhDuchodu5.MinimumSize = New System.Drawing.Size(135, 0)
        Me.CmbDruhDuchodu5.Name = "CmbDruhDuchodu5"
        Me.CmbDruhDuchodu5.Size = New System.Drawing.Size(135, 21)
        Me.CmbDruhDuchodu5.TabIndex = 47
        Me.CmbDruhDuchodu5.ValueMember = "ID_IncomeType"
        Me.CmbDruhDuchodu5.Visible = False
        '
        'IncomeTypeBindingSource
        '
        Me.IncomeTypeBindingSource.DataMember = "IncomeType"
        Me.IncomeTypeBindingSource.DataSource = Me.BradeDex
        '
        'CmbStat3
        '
        Me.CmbStat3.DataSource = Me.StatesBindingSource4
        Me.CmbStat3.DisplayMember = "State"
        Me.CmbStat3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbStat3.FormattingEnabled = True
        Me.CmbStat3.Location = New System.Drawing.Point(85, 683)
        Me.CmbStat3.Name = "CmbStat3"
        Me.CmbStat3.Size = New System.Drawing.Size(157, 21)
        Me.CmbStat3.TabIndex = 40
        Me.CmbStat3.ValueMember = "ID_State"
        '
        'StatesBindingSource4
        '
        Me.StatesBindingSource4.DataMember = "States"
        Me.StatesBindingSource4.DataSource = Me.BradeDex
        '
        'TxtRodStav2
        '
        Me.TxtRodStav2.BackColor = System.Drawing.Color.White
        Me.TxtRodStav2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRodStav2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtRodStav2.Location = New System.Drawing.Point(555, 243)
        Me.TxtRodStav2.MaxLength = 1
        Me.TxtRodStav2.Name = "TxtRodStav2"
        Me.TxtRodStav2.ReadOnly = True
        Me.TxtRodStav2.Size = New System.Drawing.Size(24, 19)
        Me.TxtRodStav2.TabIndex = 16
        Me.TxtRodStav2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPocetDeti
        '
        Me.TxtPocetDeti.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPocetDeti.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtPocetDeti.Location = New System.Drawing.Point(555, 279)
        Me.TxtPocetDeti.MaxLength = 2
        Me.TxtPocetDeti.Name = "TxtPocetDeti"
        Me.TxtPocetDeti.Size = New System.Drawing.Size(24, 19)
        Me.TxtPocetDeti.TabIndex = 20
        Me.TxtPocetDeti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDruhCinnosti4
        '
        Me.TxtDruhCinnosti4.BackColor = System.Drawing.Color.White
        Me.TxtDruhCinnosti4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDruhCinnosti4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.TxtDruhCinnosti4.Location = New System.Drawing.Point(29, 684)
        Me.TxtDruhCinnosti4.MaxLength = 1
        Me.TxtDruhCinnosti4.Name = "TxtDruhCinnosti4"
        Me.TxtDruhCinnosti4.ReadOnly = True
        Me.TxtDruhCinnosti4.Size = New System.Drawing.Size(32, 19)
        Me.TxtDruhCinnosti4.TabIndex = 38
        Me.TxtDruhCinnosti4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmbDCinnosti4
        '
        Me.CmbDCinnosti4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbDCinnosti4.DataSource = Me.ActivityTypeBindingSource
        Me.CmbDCinnosti4.DisplayMember = "ActivityType"
        Me.CmbDCinnosti4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDCinnosti4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbDCinnosti4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmbDCinnosti4.IntegralHeight = False
        Me.CmbDCinnosti4.Location = New System.Drawing.Point(29, 683)
        Me.CmbDCinnosti4.Name = "CmbDCinnosti4"
        Me.CmbDCinnosti4.Size = New System.Drawing.Size(0, 21)
        Me.CmbDCinnosti4.TabIndex = 39
        Me.CmbDCinnosti4.ValueMember = "ID_ActivityType"
        Me.CmbDCinnosti4.Visible = False
        '
        'ActivityTypeBindingSource
        '
        Me.ActivityTypeBindingSource.DataMember = "ActivityType"
        Me.ActivityTypeBindingSource.DataSource = Me.BradeDex
        '
        'TxtPohlavi
        '
        Me.TxtPohlavi.BackColor = System.Drawing.Color.White
        Me.TxtPohlavi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPohlavi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtPohlavi.Location = New System.Drawing.Point(554, 205)
        Me.TxtPohlavi.MaxLength = 1
        Me.TxtPohlavi.Name = "TxtPohlavi"
        Me.TxtPohlavi.ReadOnly = True
        Me.TxtPohlavi.Size = New System.Drawing.Size(24, 19)
        Me.TxtPohlavi.TabIndex = 11
        Me.TxtPohlavi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDruhDuchodu
        '
        Me.TxtDruhDuchodu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDruhDuchodu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtDruhDuchodu.Location = New System.Drawing.Point(136, 757)
        Me.TxtDruhDuchodu.Name = "TxtDruhDuchodu"
        Me.TxtDruhDuchodu.Size = New System.Drawing.Size(38, 19)
        Me.TxtDruhDuchodu.TabIndex = 46
        Me.TxtDruhDuchodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmbMesto
        '
        Me.CmbMesto.DataSource = Me.CitiesBindingSource
        Me.CmbMesto.DisplayMember = "City"
        Me.CmbMesto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbMesto.FormattingEnabled = True
        Me.CmbMesto.Location = New System.Drawing.Point(22, 241)
        Me.CmbMesto.Name = "CmbMesto"
        Me.CmbMesto.Size = New System.Drawing.Size(415, 21)
        Me.CmbMesto.TabIndex = 14
        Me.CmbMesto.ValueMember = "UID"
        '
        'CitiesBindingSource
        '
        Me.CitiesBindingSource.DataMember = "Cities"
        Me.CitiesBindingSource.DataSource = Me.BradeDex
        '
        'DtmVstupDoZ
        '
        Me.DtmVstupDoZ.CalendarFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DtmVstupDoZ.CustomFormat = "dd.MM.yyyy"
        Me.DtmVstupDoZ.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DtmVstupDoZ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtmVstupDoZ.Location = New System.Drawing.Point(566, 683)
        Me.DtmVstupDoZ.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DtmVstupDoZ.Name = "DtmVstupDoZ"
        Me.DtmVstupDoZ.Size = New System.Drawing.Size(129, 20)
        Me.DtmVstupDoZ.TabIndex = 43
        '
        'DtmUkonceniZ
        '
        Me.DtmUkonceniZ.CustomFormat = "dd.MM.yyyy"
        Me.DtmUkonceniZ.Enabled = False
        Me.DtmUkonceniZ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtmUkonceniZ.Location = New System.Drawing.Point(722, 683)
        Me.DtmUkonceniZ.Name = "DtmUkonceniZ"
        Me.DtmUkonceniZ.Size = New System.Drawing.Size(129, 20)
        Me.DtmUkonceniZ.TabIndex = 44
        '
        'DtpNarozeni
        '
        Me.DtpNarozeni.CustomFormat = "dd.MM.yyyy"
        Me.DtpNarozeni.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpNarozeni.Location = New System.Drawing.Point(554, 131)
        Me.DtpNarozeni.Name = "DtpNarozeni"
        Me.DtpNarozeni.ShowUpDown = True
        Me.DtpNarozeni.Size = New System.Drawing.Size(128, 20)
        Me.DtpNarozeni.TabIndex = 7
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(96, 1088)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(129, 20)
        Me.DateTimePicker2.TabIndex = 58
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(21, 1088)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown1.TabIndex = 59
        '
        'CmbMesto2
        '
        Me.CmbMesto2.DataSource = Me.CitiesBindingSource2
        Me.CmbMesto2.DisplayMember = "City"
        Me.CmbMesto2.Enabled = False
        Me.CmbMesto2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbMesto2.FormattingEnabled = True
        Me.CmbMesto2.Location = New System.Drawing.Point(21, 425)
        Me.CmbMesto2.Name = "CmbMesto2"
        Me.CmbMesto2.Size = New System.Drawing.Size(415, 21)
        Me.CmbMesto2.TabIndex = 27
        Me.CmbMesto2.ValueMember = "UID"
        '
        'CitiesBindingSource2
        '
        Me.CitiesBindingSource2.DataMember = "Cities"
        Me.CitiesBindingSource2.DataSource = Me.BradeDex
        '
        'CmbMesto3
        '
        Me.CmbMesto3.DataSource = Me.CitiesBindingSource3
        Me.CmbMesto3.DisplayMember = "City"
        Me.CmbMesto3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbMesto3.FormattingEnabled = True
        Me.CmbMesto3.Location = New System.Drawing.Point(21, 573)
        Me.CmbMesto3.Name = "CmbMesto3"
        Me.CmbMesto3.Size = New System.Drawing.Size(415, 21)
        Me.CmbMesto3.TabIndex = 32
        Me.CmbMesto3.ValueMember = "UID"
        '
        'CitiesBindingSource3
        '
        Me.CitiesBindingSource3.DataMember = "Cities"
        Me.CitiesBindingSource3.DataSource = Me.BradeDex
        '
        'CmbMesto4
        '
        Me.CmbMesto4.DataSource = Me.CitiesBindingSource4
        Me.CmbMesto4.DisplayMember = "City"
        Me.CmbMesto4.Enabled = False
        Me.CmbMesto4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbMesto4.FormattingEnabled = True
        Me.CmbMesto4.Location = New System.Drawing.Point(21, 903)
        Me.CmbMesto4.Name = "CmbMesto4"
        Me.CmbMesto4.Size = New System.Drawing.Size(416, 21)
        Me.CmbMesto4.TabIndex = 52
        Me.CmbMesto4.ValueMember = "UID"
        '
        'CitiesBindingSource4
        '
        Me.CitiesBindingSource4.DataMember = "Cities"
        Me.CitiesBindingSource4.DataSource = Me.BradeDex
        '
        'DtpDuchod
        '
        Me.DtpDuchod.CustomFormat = "dd.MM.yyyy"
        Me.DtpDuchod.Enabled = False
        Me.DtpDuchod.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDuchod.Location = New System.Drawing.Point(279, 758)
        Me.DtpDuchod.Name = "DtpDuchod"
        Me.DtpDuchod.ShowUpDown = True
        Me.DtpDuchod.Size = New System.Drawing.Size(128, 20)
        Me.DtpDuchod.TabIndex = 48
        '
        'CmbMNarozeni
        '
        Me.CmbMNarozeni.DataSource = Me.CitiesBindingSource1
        Me.CmbMNarozeni.DisplayMember = "City"
        Me.CmbMNarozeni.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbMNarozeni.FormattingEnabled = True
        Me.CmbMNarozeni.Location = New System.Drawing.Point(599, 241)
        Me.CmbMNarozeni.Name = "CmbMNarozeni"
        Me.CmbMNarozeni.Size = New System.Drawing.Size(260, 21)
        Me.CmbMNarozeni.TabIndex = 18
        Me.CmbMNarozeni.ValueMember = "UID"
        '
        'CitiesBindingSource1
        '
        Me.CitiesBindingSource1.DataMember = "Cities"
        Me.CitiesBindingSource1.DataSource = Me.BradeDex
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "dd.MM.yyyy"
        Me.DateTimePicker3.Enabled = False
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(630, 57)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.ShowUpDown = True
        Me.DateTimePicker3.Size = New System.Drawing.Size(127, 20)
        Me.DateTimePicker3.TabIndex = 3
        '
        'CmbOssz
        '
        Me.CmbOssz.DataSource = Me.OSSZBindingSource
        Me.CmbOssz.DisplayMember = "Name"
        Me.CmbOssz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbOssz.FormattingEnabled = True
        Me.CmbOssz.Location = New System.Drawing.Point(21, 1015)
        Me.CmbOssz.Name = "CmbOssz"
        Me.CmbOssz.Size = New System.Drawing.Size(837, 21)
        Me.CmbOssz.TabIndex = 60
        Me.CmbOssz.ValueMember = "ID_OSSZ"
        '
        'OSSZBindingSource
        '
        Me.OSSZBindingSource.DataMember = "OSSZ"
        Me.OSSZBindingSource.DataSource = Me.BradeDex
        '
        'CmbEmploye
        '
        Me.CmbEmploye.DataSource = Me.EmployesBindingSource
        Me.CmbEmploye.DisplayMember = "LastName"
        Me.CmbEmploye.FormattingEnabled = True
        Me.CmbEmploye.Location = New System.Drawing.Point(251, 94)
        Me.CmbEmploye.Name = "CmbEmploye"
        Me.CmbEmploye.Size = New System.Drawing.Size(188, 21)
        Me.CmbEmploye.TabIndex = 61
        Me.CmbEmploye.ValueMember = "ID_Employe"
        '
        'EmployesBindingSource
        '
        Me.EmployesBindingSource.DataMember = "Employes"
        Me.EmployesBindingSource.DataSource = Me.BradeDex
        '
        'BtnAddEmploye
        '
        Me.BtnAddEmploye.Location = New System.Drawing.Point(566, 424)
        Me.BtnAddEmploye.Name = "BtnAddEmploye"
        Me.BtnAddEmploye.Size = New System.Drawing.Size(75, 23)
        Me.BtnAddEmploye.TabIndex = 62
        Me.BtnAddEmploye.Text = "Přidat"
        Me.BtnAddEmploye.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(647, 424)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 63
        Me.Button2.Text = "Upravit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CitiesTableAdapter
        '
        Me.CitiesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ActivityTypeTableAdapter = Me.ActivityTypeTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CitiesTableAdapter = Me.CitiesTableAdapter
        Me.TableAdapterManager.EmployersTableAdapter = Me.EmployersTableAdapter
        Me.TableAdapterManager.EmployesTableAdapter = Me.EmployesTableAdapter
        Me.TableAdapterManager.IncomeTypeTableAdapter = Me.IncomeTypeTableAdapter
        Me.TableAdapterManager.InsuranceCompanyTableAdapter = Me.InsuranceCompanyTableAdapter
        Me.TableAdapterManager.MaritalStatussTableAdapter = Me.MaritalStatussTableAdapter
        Me.TableAdapterManager.OSSZTableAdapter = Me.OSSZTableAdapter
        Me.TableAdapterManager.PKNPTableAdapter = Nothing
        Me.TableAdapterManager.PKNPTypeTableAdapter = Nothing
        Me.TableAdapterManager.SexTableAdapter = Me.SexTableAdapter
        Me.TableAdapterManager.StatesTableAdapter = Me.StatesTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.BradeDexTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZippCodesTableAdapter = Nothing
        '
        'ActivityTypeTableAdapter
        '
        Me.ActivityTypeTableAdapter.ClearBeforeFill = True
        '
        'EmployersTableAdapter
        '
        Me.EmployersTableAdapter.ClearBeforeFill = True
        '
        'EmployesTableAdapter
        '
        Me.EmployesTableAdapter.ClearBeforeFill = True
        '
        'IncomeTypeTableAdapter
        '
        Me.IncomeTypeTableAdapter.ClearBeforeFill = True
        '
        'InsuranceCompanyTableAdapter
        '
        Me.InsuranceCompanyTableAdapter.ClearBeforeFill = True
        '
        'MaritalStatussTableAdapter
        '
        Me.MaritalStatussTableAdapter.ClearBeforeFill = True
        '
        'OSSZTableAdapter
        '
        Me.OSSZTableAdapter.ClearBeforeFill = True
        '
        'SexTableAdapter
        '
        Me.SexTableAdapter.ClearBeforeFill = True
        '
        'StatesTableAdapter
        '
        Me.StatesTableAdapter.ClearBeforeFill = True
        '
        'ChcbPobyt2
        '
        Me.ChcbPobyt2.AutoSize = True
        Me.ChcbPobyt2.BackColor = System.Drawing.Color.Transparent
        Me.ChcbPobyt2.Location = New System.Drawing.Point(350, 354)
        Me.ChcbPobyt2.Name = "ChcbPobyt2"
        Me.ChcbPobyt2.Size = New System.Drawing.Size(15, 14)
        Me.ChcbPobyt2.TabIndex = 64
        Me.ChcbPobyt2.UseVisualStyleBackColor = False
        '
        'Chcbpojistovna
        '
        Me.Chcbpojistovna.AutoSize = True
        Me.Chcbpojistovna.Location = New System.Drawing.Point(409, 791)
        Me.Chcbpojistovna.Name = "Chcbpojistovna"
        Me.Chcbpojistovna.Size = New System.Drawing.Size(15, 14)
        Me.Chcbpojistovna.TabIndex = 65
        Me.Chcbpojistovna.UseVisualStyleBackColor = True
        '
        'CmbPojistovna
        '
        Me.CmbPojistovna.DataSource = Me.InsuranceCompanyBindingSource
        Me.CmbPojistovna.DisplayMember = "Name"
        Me.CmbPojistovna.Enabled = False
        Me.CmbPojistovna.FormattingEnabled = True
        Me.CmbPojistovna.Location = New System.Drawing.Point(430, 788)
        Me.CmbPojistovna.Name = "CmbPojistovna"
        Me.CmbPojistovna.Size = New System.Drawing.Size(245, 21)
        Me.CmbPojistovna.TabIndex = 66
        Me.CmbPojistovna.ValueMember = "ID_InsuranceCompany"
        '
        'InsuranceCompanyBindingSource
        '
        Me.InsuranceCompanyBindingSource.DataMember = "InsuranceCompany"
        Me.InsuranceCompanyBindingSource.DataSource = Me.BradeDex
        '
        'BtnAddEmployer
        '
        Me.BtnAddEmployer.Location = New System.Drawing.Point(566, 609)
        Me.BtnAddEmployer.Name = "BtnAddEmployer"
        Me.BtnAddEmployer.Size = New System.Drawing.Size(75, 23)
        Me.BtnAddEmployer.TabIndex = 67
        Me.BtnAddEmployer.Text = "Přidat"
        Me.BtnAddEmployer.UseVisualStyleBackColor = True
        '
        'BtnUpdateEmployer
        '
        Me.BtnUpdateEmployer.Location = New System.Drawing.Point(647, 609)
        Me.BtnUpdateEmployer.Name = "BtnUpdateEmployer"
        Me.BtnUpdateEmployer.Size = New System.Drawing.Size(75, 23)
        Me.BtnUpdateEmployer.TabIndex = 68
        Me.BtnUpdateEmployer.Text = "Upravit"
        Me.BtnUpdateEmployer.UseVisualStyleBackColor = True
        '
        'NudPrijem
        '
        Me.NudPrijem.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NudPrijem.Location = New System.Drawing.Point(263, 684)
        Me.NudPrijem.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NudPrijem.Name = "NudPrijem"
        Me.NudPrijem.Size = New System.Drawing.Size(159, 20)
        Me.NudPrijem.TabIndex = 41
        Me.NudPrijem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudPrijem.ThousandsSeparator = True
        '
        'NudDays
        '
        Me.NudDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudDays.Location = New System.Drawing.Point(447, 683)
        Me.NudDays.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NudDays.Name = "NudDays"
        Me.NudDays.Size = New System.Drawing.Size(41, 20)
        Me.NudDays.TabIndex = 42
        Me.NudDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NudHours
        '
        Me.NudHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudHours.Location = New System.Drawing.Point(499, 683)
        Me.NudHours.Maximum = New Decimal(New Integer() {168, 0, 0, 0})
        Me.NudHours.Name = "NudHours"
        Me.NudHours.Size = New System.Drawing.Size(41, 20)
        Me.NudHours.TabIndex = 42
        Me.NudHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmbZamestnavatel
        '
        Me.CmbZamestnavatel.DataSource = Me.EmployersBindingSource
        Me.CmbZamestnavatel.DisplayMember = "Name"
        Me.CmbZamestnavatel.FormattingEnabled = True
        Me.CmbZamestnavatel.Location = New System.Drawing.Point(499, 462)
        Me.CmbZamestnavatel.Name = "CmbZamestnavatel"
        Me.CmbZamestnavatel.Size = New System.Drawing.Size(196, 21)
        Me.CmbZamestnavatel.TabIndex = 69
        Me.CmbZamestnavatel.ValueMember = "ID_Employer"
        '
        'EmployersBindingSource
        '
        Me.EmployersBindingSource.DataMember = "Employers"
        Me.EmployersBindingSource.DataSource = Me.BradeDex
        '
        'BtnOdeslat
        '
        Me.BtnOdeslat.Location = New System.Drawing.Point(723, 1162)
        Me.BtnOdeslat.Name = "BtnOdeslat"
        Me.BtnOdeslat.Size = New System.Drawing.Size(75, 23)
        Me.BtnOdeslat.TabIndex = 70
        Me.BtnOdeslat.Text = "Zpráva"
        Me.BtnOdeslat.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(723, 1119)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 71
        Me.Button1.Text = "Podepsat"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(723, 1177)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 72
        Me.Button3.Text = "Odeslat"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(783, 1117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'TmrPollInterval
        '
        Me.TmrPollInterval.Interval = 1000
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(723, 1140)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 74
        Me.Button4.Text = "Zašifrovat"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(783, 1146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'InsuranceCompanyTableAdapter1
        '
        Me.InsuranceCompanyTableAdapter1.ClearBeforeFill = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(723, 1117)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 90)
        Me.Button5.TabIndex = 76
        Me.Button5.Text = "Odeslat"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PKNP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(684, 484)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtnOdeslat)
        Me.Controls.Add(Me.CmbZamestnavatel)
        Me.Controls.Add(Me.CmbDCinnosti4)
        Me.Controls.Add(Me.NudHours)
        Me.Controls.Add(Me.NudDays)
        Me.Controls.Add(Me.NudPrijem)
        Me.Controls.Add(Me.BtnUpdateEmployer)
        Me.Controls.Add(Me.BtnAddEmployer)
        Me.Controls.Add(Me.CmbPojistovna)
        Me.Controls.Add(Me.Chcbpojistovna)
        Me.Controls.Add(Me.ChcbPobyt2)
        Me.Controls.Add(Me.CmbDruhDuchodu5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.BtnAddEmploye)
        Me.Controls.Add(Me.CmbEmploye)
        Me.Controls.Add(Me.CmbOssz)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.CmBRodStav2)
        Me.Controls.Add(Me.CmbMNarozeni)
        Me.Controls.Add(Me.DtpDuchod)
        Me.Controls.Add(Me.CmbMesto4)
        Me.Controls.Add(Me.CmbMesto3)
        Me.Controls.Add(Me.CmbMesto2)
        Me.Controls.Add(Me.CmbMesto)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DtpNarozeni)
        Me.Controls.Add(Me.DtmUkonceniZ)
        Me.Controls.Add(Me.DtmVstupDoZ)
        Me.Controls.Add(Me.CmbStat3)
        Me.Controls.Add(Me.CmbPohlavi2)
        Me.Controls.Add(Me.CmbStat6)
        Me.Controls.Add(Me.CmbStat2)
        Me.Controls.Add(Me.CmbStat4)
        Me.Controls.Add(Me.CmbStatIC4)
        Me.Controls.Add(Me.CmbStatObcan)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TxtDalsiPrijmeni2)
        Me.Controls.Add(Me.TxtNazev6)
        Me.Controls.Add(Me.TxtDruhCinnosti4)
        Me.Controls.Add(Me.TxtUlice6)
        Me.Controls.Add(Me.TxtNazev)
        Me.Controls.Add(Me.TxtUlice4)
        Me.Controls.Add(Me.TxtUlice3)
        Me.Controls.Add(Me.TxtPSC5)
        Me.Controls.Add(Me.TxtRodStav2)
        Me.Controls.Add(Me.TxtPocetDeti)
        Me.Controls.Add(Me.TxtPSC4)
        Me.Controls.Add(Me.TxtVariabilniSymbol4)
        Me.Controls.Add(Me.TxtIC4)
        Me.Controls.Add(Me.TxtCizozemskeCisloPoj6)
        Me.Controls.Add(Me.TxtCp6)
        Me.Controls.Add(Me.TxtUvazek4)
        Me.Controls.Add(Me.TxtCp4)
        Me.Controls.Add(Me.TxtPSC3)
        Me.Controls.Add(Me.TxtCP3)
        Me.Controls.Add(Me.TxtPSC2)
        Me.Controls.Add(Me.TxtRodnePrijmeni2)
        Me.Controls.Add(Me.TxtCP2)
        Me.Controls.Add(Me.TxtUlice2)
        Me.Controls.Add(Me.TxtRC1)
        Me.Controls.Add(Me.TxtTitul1)
        Me.Controls.Add(Me.TxtJmeno1)
        Me.Controls.Add(Me.TxtPrijmeni1)
        Me.Controls.Add(Me.TxtPohlavi)
        Me.Controls.Add(Me.TxtDruhDuchodu)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PKNP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Přihláška k nemocenskému pojištění - odhláška"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BradeDex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaritalStatussBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncomeTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivityTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OSSZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsuranceCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudPrijem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatesBindingSource2.Sort = "State"
        Me.StatesBindingSource5.Sort = "State"
        Me.StatesBindingSource1.Sort = "State"
        Me.StatesBindingSource.Sort = "State"
        Me.StatesBindingSource3.Sort = "State"
        Me.StatesBindingSource4.Sort = "State"
        Me.CitiesBindingSource.Sort = "City"
        Me.CitiesBindingSource2.Sort = "City"
        Me.CitiesBindingSource3.Sort = "City"
        Me.CitiesBindingSource4.Sort = "City"
        Me.CitiesBindingSource1.Sort = "City"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
