<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonAboutRF = New System.Windows.Forms.Button()
        Me.ButtonCloseRF = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonCopyShortRF = New System.Windows.Forms.Button()
        Me.ButtonCopyFullRF = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelRFScale = New System.Windows.Forms.Label()
        Me.CheckBoxRoundRF = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxRFUnits = New System.Windows.Forms.TextBox()
        Me.ComboBoxRFOther = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxRFLatitude = New System.Windows.Forms.ComboBox()
        Me.RadioButtonRFOther = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRFMinutes = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRFDegrees = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRFMiles = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRFKm = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxRFMapMeasurement = New System.Windows.Forms.TextBox()
        Me.RadioButtonMeasuredIn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMeasureCm = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonAbout = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDownLSRound = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LabelLS = New System.Windows.Forms.Label()
        Me.ButtonLSClose = New System.Windows.Forms.Button()
        Me.ButtonhelpLS = New System.Windows.Forms.Button()
        Me.ButtonCopyLS = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLSIn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLSCm = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxLSOther = New System.Windows.Forms.ComboBox()
        Me.RadioButtonLSOther = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLSMiles = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLSKm = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxLSRFscale = New System.Windows.Forms.TextBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDownLSRound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(120, 18)
        Me.TabControl1.Location = New System.Drawing.Point(4, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(562, 318)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.ButtonAboutRF)
        Me.TabPage1.Controls.Add(Me.ButtonCloseRF)
        Me.TabPage1.Controls.Add(Me.ButtonHelp)
        Me.TabPage1.Controls.Add(Me.ButtonCopyShortRF)
        Me.TabPage1.Controls.Add(Me.ButtonCopyFullRF)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.CheckBoxRoundRF)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(554, 292)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Linear scale to RF"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(337, 120)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 82)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'ButtonAboutRF
        '
        Me.ButtonAboutRF.Location = New System.Drawing.Point(446, 230)
        Me.ButtonAboutRF.Name = "ButtonAboutRF"
        Me.ButtonAboutRF.Size = New System.Drawing.Size(98, 23)
        Me.ButtonAboutRF.TabIndex = 8
        Me.ButtonAboutRF.Text = "About SF 7"
        Me.ButtonAboutRF.UseVisualStyleBackColor = True
        '
        'ButtonCloseRF
        '
        Me.ButtonCloseRF.Location = New System.Drawing.Point(446, 266)
        Me.ButtonCloseRF.Name = "ButtonCloseRF"
        Me.ButtonCloseRF.Size = New System.Drawing.Size(98, 23)
        Me.ButtonCloseRF.TabIndex = 7
        Me.ButtonCloseRF.Text = "Close"
        Me.ButtonCloseRF.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(446, 201)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(98, 23)
        Me.ButtonHelp.TabIndex = 6
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonCopyShortRF
        '
        Me.ButtonCopyShortRF.Location = New System.Drawing.Point(446, 143)
        Me.ButtonCopyShortRF.Name = "ButtonCopyShortRF"
        Me.ButtonCopyShortRF.Size = New System.Drawing.Size(98, 23)
        Me.ButtonCopyShortRF.TabIndex = 5
        Me.ButtonCopyShortRF.Text = "Copy short R&F"
        Me.ButtonCopyShortRF.UseVisualStyleBackColor = True
        '
        'ButtonCopyFullRF
        '
        Me.ButtonCopyFullRF.Location = New System.Drawing.Point(446, 172)
        Me.ButtonCopyFullRF.Name = "ButtonCopyFullRF"
        Me.ButtonCopyFullRF.Size = New System.Drawing.Size(98, 23)
        Me.ButtonCopyFullRF.TabIndex = 4
        Me.ButtonCopyFullRF.Text = "Copy f&ull RF"
        Me.ButtonCopyFullRF.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelRFScale)
        Me.GroupBox3.Location = New System.Drawing.Point(21, 212)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(255, 57)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RF scale:"
        '
        'LabelRFScale
        '
        Me.LabelRFScale.AutoSize = True
        Me.LabelRFScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRFScale.Location = New System.Drawing.Point(6, 25)
        Me.LabelRFScale.Name = "LabelRFScale"
        Me.LabelRFScale.Size = New System.Drawing.Size(18, 13)
        Me.LabelRFScale.TabIndex = 0
        Me.LabelRFScale.Text = "1:"
        '
        'CheckBoxRoundRF
        '
        Me.CheckBoxRoundRF.AutoSize = True
        Me.CheckBoxRoundRF.Checked = True
        Me.CheckBoxRoundRF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRoundRF.Location = New System.Drawing.Point(21, 189)
        Me.CheckBoxRoundRF.Name = "CheckBoxRoundRF"
        Me.CheckBoxRoundRF.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxRoundRF.TabIndex = 2
        Me.CheckBoxRoundRF.Text = "Round RF"
        Me.CheckBoxRoundRF.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxRFUnits)
        Me.GroupBox2.Controls.Add(Me.ComboBoxRFOther)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBoxRFLatitude)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRFOther)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRFMinutes)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRFDegrees)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRFMiles)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRFKm)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(325, 157)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Map units:"
        '
        'TextBoxRFUnits
        '
        Me.TextBoxRFUnits.Location = New System.Drawing.Point(17, 64)
        Me.TextBoxRFUnits.Name = "TextBoxRFUnits"
        Me.TextBoxRFUnits.Size = New System.Drawing.Size(34, 20)
        Me.TextBoxRFUnits.TabIndex = 8
        Me.TextBoxRFUnits.Text = "1"
        '
        'ComboBoxRFOther
        '
        Me.ComboBoxRFOther.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRFOther.Enabled = False
        Me.ComboBoxRFOther.FormattingEnabled = True
        Me.ComboBoxRFOther.Items.AddRange(New Object() {"Akt (Roman)", "Alen (Danish)", "Aln (Swedish)", "Archine (Estonian)", "Arpen(t) (French)", "Arshin (Russian)", "Aune (Belgian)", "Aune (French)", "Aune (Jersey)", "Banska Milja (Croatian)", "Bolt (UK)", "Braca (Portuguese)", "Brasse (French)", "Braza (Argentinian)", "Bu (Chinese)", "Cable (Dutch)", "Cable (English)", "Cable (short)", "Cable (Swedish)", "Cable or kabellaengde (Dutch)", "Centimetre", "Chain (Gunter's or surveyor's used in UK)", "Chain (Ramsden's or engineer's used in US)", "Check (Hong Kong)", "Cho (Japanese)", "Coss (Indian)", "Crosa (Indian)", "Decimpeda (Roman)", "Dhanush (Indian)", "El (Dutch)", "Ell (Jersey)", "Ell (Russian)", "Elle (Latvian)", "Elle (Swiss)", "Estadio (old Portuguese)", "Estado (old Castilian)", "Fall (Scottish)", "Famn (Swedish)", "Fathom (English)", "Fathom or favn (Dutch)", "Fjardingsvag (Swedish)", "Fod or foot (Danish)", "Foot (Cape)", "Foot (Clarke's)", "Foot (English)", "Foot (Russian)", "Foot (US Survey)", "Furlong", "Fuss (old German)", "Fuss (Russian)", "Fusz (Austrian)", "Fut (Russian)", "Gavyuti (Indian)", "Ghalva (Arab or Persian)", "Guz (Arabian)", "Guz (Benglai)", "Guz (Bombay)", "Guz (Madrasi)", "Hasta (Indian)", "Hiro (Japanese)", "Inch (English)", "Jo (Japanese)", "Jo (Japanese)", "Ken (Japanese)", "Ken (Thai)", "Kette (German)", "Kilometre", "Klafter (Austrian)", "Klafter (Swiss)", "Kup (Thai)", "Latro (Czech)", "League (Canadian)", "League (Danish)", "League (Devonshire)", "League (English)", "League (Roman)", "League (sea)", "League (US statute)", "Legua (Spanish or Portuguese)", "Li (Chinese)", "Lieu commune (French)", "Lieu de poste (French)", "Lieu de terre  (French)", "Lieu kilometrique (French)", "Lieu marine (French)", "Lieu metric (French)", "Link (Gunter's or surveyor's)", "Link (Ramsden's or surveyor's)", "Loket (Czech)", "Meile (Danish)", "Miglio (Roman)", "Mil (Hebrew)", "Mil (Swedish)", "Mile (Admiralty)", "Mile (Arab)", "Mile (Austrian post)", "Mile (Croatian)", "Mile (Danish)", "Mile (data)", "Mile (English old)", "Mile (geographical old Danish and German)", "Mile (Geographical)", "Mile (Greek old)", "Mile (Hungarian)", "Mile (Irish)", "Mile (Italian)", "Mile (metric)", "Mile (nautical old US)", "Mile (Nautical)", "Mile (Norwegian)", "Mile (Prussian)", "Mile (Roman)", "Mile (Russian)", "Mile (Scottish)", "Mile (statute modern)", "Mile (Swedish)", "Mile (telegraph)", "Milha (Portuguese)", "Milla (Castillian)", "Millarium (Roman)", "Module (French)", "Orgye (or pace Arab)", "Pace (English)", "Pace (Roman)", "Palm (Dutch)", "Palmo (Portuguese)", "Palmo (Spanish)", "Pasa (Spanish or Portuguese)", "Pe (Portuguese)", "Pecheus (Greek)", "Perch (English)", "Perch (Irish)", "Perche (French)", "Persakh (Iranian)", "Pic (Cyprian)", "Pie (Roman)", "Pie (Spanish or Portuguese)", "Pie (Spanish)", "Pied (Canadian)", "Pied (French)", "Pied du Roi (French)", "Pik (Egyptian)", "Pole (English)", "Pu (Chinese)", "Qasab (Arab or Persian)", "Qmiil (Danish)", "Ri (Japanese)", "Rod (English)", "Rode (Danish)", "Roede (Dutch)", "Rood (Cape)", "Rope (English)", "Ruthe (old German)", "Sachin or sagene (Russian)", "Sazhen (Russian Makhovaya)", "Sazhen (Russian)", "Seir (Arab)", "Sen (Thai)", "Shackles (UK)", "Shaku (Japanese)", "Skein (UK)", "Stade (Roman)", "Stadium Attic (old Greek)", "Stadium Olympic (old Greek)", "Stadium Ptolemy (old Greek)", "Stang (old Swedish)", "Steg (Swedish)", "Stenkast (Swedish)", "Stopa (Polish)", "Stunde (Swiss)", "Sun (Chinese)", "Thousand of Origium (old Greek)", "Toise (French)", "Trabucco (old Italian)", "Var (Chilean)", "Vara (Argentinian)", "Vara (Mexican)", "Vara (Portuguese)", "Vara (Texas)", "Verst (Russian mezhevaya)", "Verst (Russian)", "Wa (Thai)", "Yard (English)", "Yin (Chinese)", "Yodjana (Indian)", "Zhang (Chinese)", "Zoll (Russian)"})
        Me.ComboBoxRFOther.Location = New System.Drawing.Point(126, 111)
        Me.ComboBoxRFOther.Name = "ComboBoxRFOther"
        Me.ComboBoxRFOther.Size = New System.Drawing.Size(187, 21)
        Me.ComboBoxRFOther.Sorted = True
        Me.ComboBoxRFOther.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(162, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Degrees latitude:"
        '
        'ComboBoxRFLatitude
        '
        Me.ComboBoxRFLatitude.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRFLatitude.Enabled = False
        Me.ComboBoxRFLatitude.FormattingEnabled = True
        Me.ComboBoxRFLatitude.Items.AddRange(New Object() {"0", "10", "20", "30", "40", "50", "60", "70", "80", "90"})
        Me.ComboBoxRFLatitude.Location = New System.Drawing.Point(255, 79)
        Me.ComboBoxRFLatitude.Name = "ComboBoxRFLatitude"
        Me.ComboBoxRFLatitude.Size = New System.Drawing.Size(58, 21)
        Me.ComboBoxRFLatitude.Sorted = True
        Me.ComboBoxRFLatitude.TabIndex = 5
        '
        'RadioButtonRFOther
        '
        Me.RadioButtonRFOther.AutoSize = True
        Me.RadioButtonRFOther.Location = New System.Drawing.Point(66, 111)
        Me.RadioButtonRFOther.Name = "RadioButtonRFOther"
        Me.RadioButtonRFOther.Size = New System.Drawing.Size(54, 17)
        Me.RadioButtonRFOther.TabIndex = 4
        Me.RadioButtonRFOther.Text = "&Other:"
        Me.RadioButtonRFOther.UseVisualStyleBackColor = True
        '
        'RadioButtonRFMinutes
        '
        Me.RadioButtonRFMinutes.AutoSize = True
        Me.RadioButtonRFMinutes.Location = New System.Drawing.Point(66, 88)
        Me.RadioButtonRFMinutes.Name = "RadioButtonRFMinutes"
        Me.RadioButtonRFMinutes.Size = New System.Drawing.Size(62, 17)
        Me.RadioButtonRFMinutes.TabIndex = 3
        Me.RadioButtonRFMinutes.Text = "&Minutes"
        Me.RadioButtonRFMinutes.UseVisualStyleBackColor = True
        '
        'RadioButtonRFDegrees
        '
        Me.RadioButtonRFDegrees.AutoSize = True
        Me.RadioButtonRFDegrees.Location = New System.Drawing.Point(66, 65)
        Me.RadioButtonRFDegrees.Name = "RadioButtonRFDegrees"
        Me.RadioButtonRFDegrees.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonRFDegrees.TabIndex = 2
        Me.RadioButtonRFDegrees.Text = "&Degrees"
        Me.RadioButtonRFDegrees.UseVisualStyleBackColor = True
        '
        'RadioButtonRFMiles
        '
        Me.RadioButtonRFMiles.AutoSize = True
        Me.RadioButtonRFMiles.Location = New System.Drawing.Point(66, 42)
        Me.RadioButtonRFMiles.Name = "RadioButtonRFMiles"
        Me.RadioButtonRFMiles.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonRFMiles.TabIndex = 1
        Me.RadioButtonRFMiles.Text = "&Miles"
        Me.RadioButtonRFMiles.UseVisualStyleBackColor = True
        '
        'RadioButtonRFKm
        '
        Me.RadioButtonRFKm.AutoSize = True
        Me.RadioButtonRFKm.Checked = True
        Me.RadioButtonRFKm.Location = New System.Drawing.Point(66, 19)
        Me.RadioButtonRFKm.Name = "RadioButtonRFKm"
        Me.RadioButtonRFKm.Size = New System.Drawing.Size(73, 17)
        Me.RadioButtonRFKm.TabIndex = 0
        Me.RadioButtonRFKm.TabStop = True
        Me.RadioButtonRFKm.Text = "&Kilometres"
        Me.RadioButtonRFKm.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxRFMapMeasurement)
        Me.GroupBox1.Controls.Add(Me.RadioButtonMeasuredIn)
        Me.GroupBox1.Controls.Add(Me.RadioButtonMeasureCm)
        Me.GroupBox1.Location = New System.Drawing.Point(355, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(189, 86)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Measurement on map or scalebar: "
        '
        'TextBoxRFMapMeasurement
        '
        Me.TextBoxRFMapMeasurement.Location = New System.Drawing.Point(6, 32)
        Me.TextBoxRFMapMeasurement.Name = "TextBoxRFMapMeasurement"
        Me.TextBoxRFMapMeasurement.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxRFMapMeasurement.TabIndex = 10
        Me.TextBoxRFMapMeasurement.Text = "1"
        '
        'RadioButtonMeasuredIn
        '
        Me.RadioButtonMeasuredIn.AutoSize = True
        Me.RadioButtonMeasuredIn.Location = New System.Drawing.Point(79, 45)
        Me.RadioButtonMeasuredIn.Name = "RadioButtonMeasuredIn"
        Me.RadioButtonMeasuredIn.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonMeasuredIn.TabIndex = 2
        Me.RadioButtonMeasuredIn.Text = "&Inches"
        Me.RadioButtonMeasuredIn.UseVisualStyleBackColor = True
        '
        'RadioButtonMeasureCm
        '
        Me.RadioButtonMeasureCm.AutoSize = True
        Me.RadioButtonMeasureCm.Checked = True
        Me.RadioButtonMeasureCm.Location = New System.Drawing.Point(79, 22)
        Me.RadioButtonMeasureCm.Name = "RadioButtonMeasureCm"
        Me.RadioButtonMeasureCm.Size = New System.Drawing.Size(40, 17)
        Me.RadioButtonMeasureCm.TabIndex = 1
        Me.RadioButtonMeasureCm.TabStop = True
        Me.RadioButtonMeasureCm.Text = "&Cm"
        Me.RadioButtonMeasureCm.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.ButtonAbout)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.ButtonLSClose)
        Me.TabPage2.Controls.Add(Me.ButtonhelpLS)
        Me.TabPage2.Controls.Add(Me.ButtonCopyLS)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(554, 292)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RF to linear scale"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(337, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 82)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(446, 230)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(98, 23)
        Me.ButtonAbout.TabIndex = 8
        Me.ButtonAbout.Text = "About SF 7 "
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownLSRound)
        Me.GroupBox8.Location = New System.Drawing.Point(330, 219)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(87, 57)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Round result: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(57, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "DP"
        '
        'NumericUpDownLSRound
        '
        Me.NumericUpDownLSRound.Location = New System.Drawing.Point(6, 23)
        Me.NumericUpDownLSRound.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownLSRound.Name = "NumericUpDownLSRound"
        Me.NumericUpDownLSRound.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDownLSRound.TabIndex = 0
        Me.NumericUpDownLSRound.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelLS)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 219)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(318, 57)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Linear scale: "
        '
        'LabelLS
        '
        Me.LabelLS.AutoSize = True
        Me.LabelLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLS.Location = New System.Drawing.Point(10, 25)
        Me.LabelLS.Name = "LabelLS"
        Me.LabelLS.Size = New System.Drawing.Size(278, 13)
        Me.LabelLS.TabIndex = 0
        Me.LabelLS.Text = "Enter a representative fraction without the  ""1:"""
        '
        'ButtonLSClose
        '
        Me.ButtonLSClose.Location = New System.Drawing.Point(446, 266)
        Me.ButtonLSClose.Name = "ButtonLSClose"
        Me.ButtonLSClose.Size = New System.Drawing.Size(98, 23)
        Me.ButtonLSClose.TabIndex = 5
        Me.ButtonLSClose.Text = "C&lose"
        Me.ButtonLSClose.UseVisualStyleBackColor = True
        '
        'ButtonhelpLS
        '
        Me.ButtonhelpLS.Location = New System.Drawing.Point(446, 201)
        Me.ButtonhelpLS.Name = "ButtonhelpLS"
        Me.ButtonhelpLS.Size = New System.Drawing.Size(98, 23)
        Me.ButtonhelpLS.TabIndex = 4
        Me.ButtonhelpLS.Text = "&Help"
        Me.ButtonhelpLS.UseVisualStyleBackColor = True
        '
        'ButtonCopyLS
        '
        Me.ButtonCopyLS.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ButtonCopyLS.Location = New System.Drawing.Point(446, 143)
        Me.ButtonCopyLS.Name = "ButtonCopyLS"
        Me.ButtonCopyLS.Size = New System.Drawing.Size(98, 23)
        Me.ButtonCopyLS.TabIndex = 3
        Me.ButtonCopyLS.Text = "C&opy linear scale"
        Me.ButtonCopyLS.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButtonLSIn)
        Me.GroupBox6.Controls.Add(Me.RadioButtonLSCm)
        Me.GroupBox6.Location = New System.Drawing.Point(386, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(158, 75)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Measured distance units:"
        '
        'RadioButtonLSIn
        '
        Me.RadioButtonLSIn.AutoSize = True
        Me.RadioButtonLSIn.Location = New System.Drawing.Point(14, 47)
        Me.RadioButtonLSIn.Name = "RadioButtonLSIn"
        Me.RadioButtonLSIn.Size = New System.Drawing.Size(34, 17)
        Me.RadioButtonLSIn.TabIndex = 1
        Me.RadioButtonLSIn.Text = "I&n"
        Me.RadioButtonLSIn.UseVisualStyleBackColor = True
        '
        'RadioButtonLSCm
        '
        Me.RadioButtonLSCm.AutoSize = True
        Me.RadioButtonLSCm.Checked = True
        Me.RadioButtonLSCm.Location = New System.Drawing.Point(14, 24)
        Me.RadioButtonLSCm.Name = "RadioButtonLSCm"
        Me.RadioButtonLSCm.Size = New System.Drawing.Size(40, 17)
        Me.RadioButtonLSCm.TabIndex = 0
        Me.RadioButtonLSCm.TabStop = True
        Me.RadioButtonLSCm.Text = "&Cm"
        Me.RadioButtonLSCm.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBoxLSOther)
        Me.GroupBox5.Controls.Add(Me.RadioButtonLSOther)
        Me.GroupBox5.Controls.Add(Me.RadioButtonLSMiles)
        Me.GroupBox5.Controls.Add(Me.RadioButtonLSKm)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(318, 104)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Map units: "
        '
        'ComboBoxLSOther
        '
        Me.ComboBoxLSOther.FormattingEnabled = True
        Me.ComboBoxLSOther.Items.AddRange(New Object() {"Akt (Roman)", "Alen (Danish)", "Aln (Swedish)", "Archine (Estonian)", "Arpen(t) (French)", "Arshin (Russian)", "Aune (Belgian)", "Aune (French)", "Aune (Jersey)", "Banska Milja (Croatian)", "Bolt (UK)", "Braca (Portuguese)", "Brasse (French)", "Braza (Argentinian)", "Bu (Chinese)", "Cable (Dutch)", "Cable (English)", "Cable (short)", "Cable (Swedish)", "Cable or kabellaengde (Dutch)", "Centimetre", "Chain (Gunter's or surveyor's used in UK)", "Chain (Ramsden's or engineer's used in US)", "Check (Hong Kong)", "Cho (Japanese)", "Coss (Indian)", "Crosa (Indian)", "Decimpeda (Roman)", "Dhanush (Indian)", "El (Dutch)", "Ell (Jersey)", "Ell (Russian)", "Elle (Latvian)", "Elle (Swiss)", "Estadio (old Portuguese)", "Estado (old Castilian)", "Fall (Scottish)", "Famn (Swedish)", "Fathom (English)", "Fathom or favn (Dutch)", "Fjardingsvag (Swedish)", "Fod or foot (Danish)", "Foot (Cape)", "Foot (Clarke's)", "Foot (English)", "Foot (Russian)", "Foot (US Survey)", "Furlong", "Fuss (old German)", "Fuss (Russian)", "Fusz (Austrian)", "Fut (Russian)", "Gavyuti (Indian)", "Ghalva (Arab or Persian)", "Guz (Arabian)", "Guz (Benglai)", "Guz (Bombay)", "Guz (Madrasi)", "Hasta (Indian)", "Hiro (Japanese)", "Inch (English)", "Jo (Japanese)", "Jo (Japanese)", "Ken (Japanese)", "Ken (Thai)", "Kette (German)", "Kilometre", "Klafter (Austrian)", "Klafter (Swiss)", "Kup (Thai)", "Latro (Czech)", "League (Canadian)", "League (Danish)", "League (Devonshire)", "League (English)", "League (Roman)", "League (sea)", "League (US statute)", "Legua (Spanish or Portuguese)", "Li (Chinese)", "Lieu commune (French)", "Lieu de poste (French)", "Lieu de terre  (French)", "Lieu kilometrique (French)", "Lieu marine (French)", "Lieu metric (French)", "Link (Gunter's or surveyor's)", "Link (Ramsden's or surveyor's)", "Loket (Czech)", "Meile (Danish)", "Miglio (Roman)", "Mil (Hebrew)", "Mil (Swedish)", "Mile (Admiralty)", "Mile (Arab)", "Mile (Austrian post)", "Mile (Croatian)", "Mile (Danish)", "Mile (data)", "Mile (English old)", "Mile (geographical old Danish and German)", "Mile (Geographical)", "Mile (Greek old)", "Mile (Hungarian)", "Mile (Irish)", "Mile (Italian)", "Mile (metric)", "Mile (nautical old US)", "Mile (Nautical)", "Mile (Norwegian)", "Mile (Prussian)", "Mile (Roman)", "Mile (Russian)", "Mile (Scottish)", "Mile (statute modern)", "Mile (Swedish)", "Mile (telegraph)", "Milha (Portuguese)", "Milla (Castillian)", "Millarium (Roman)", "Module (French)", "Orgye (or pace Arab)", "Pace (English)", "Pace (Roman)", "Palm (Dutch)", "Palmo (Portuguese)", "Palmo (Spanish)", "Pasa (Spanish or Portuguese)", "Pe (Portuguese)", "Pecheus (Greek)", "Perch (English)", "Perch (Irish)", "Perche (French)", "Persakh (Iranian)", "Pic (Cyprian)", "Pie (Roman)", "Pie (Spanish or Portuguese)", "Pie (Spanish)", "Pied (Canadian)", "Pied (French)", "Pied du Roi (French)", "Pik (Egyptian)", "Pole (English)", "Pu (Chinese)", "Qasab (Arab or Persian)", "Qmiil (Danish)", "Ri (Japanese)", "Rod (English)", "Rode (Danish)", "Roede (Dutch)", "Rood (Cape)", "Rope (English)", "Ruthe (old German)", "Sachin or sagene (Russian)", "Sazhen (Russian Makhovaya)", "Sazhen (Russian)", "Seir (Arab)", "Sen (Thai)", "Shackles (UK)", "Shaku (Japanese)", "Skein (UK)", "Stade (Roman)", "Stadium Attic (old Greek)", "Stadium Olympic (old Greek)", "Stadium Ptolemy (old Greek)", "Stang (old Swedish)", "Steg (Swedish)", "Stenkast (Swedish)", "Stopa (Polish)", "Stunde (Swiss)", "Sun (Chinese)", "Thousand of Origium (old Greek)", "Toise (French)", "Trabucco (old Italian)", "Var (Chilean)", "Vara (Argentinian)", "Vara (Mexican)", "Vara (Portuguese)", "Vara (Texas)", "Verst (Russian mezhevaya)", "Verst (Russian)", "Wa (Thai)", "Yard (English)", "Yin (Chinese)", "Yodjana (Indian)", "Zhang (Chinese)", "Zoll (Russian)"})
        Me.ComboBoxLSOther.Location = New System.Drawing.Point(69, 67)
        Me.ComboBoxLSOther.Name = "ComboBoxLSOther"
        Me.ComboBoxLSOther.Size = New System.Drawing.Size(228, 21)
        Me.ComboBoxLSOther.Sorted = True
        Me.ComboBoxLSOther.TabIndex = 3
        '
        'RadioButtonLSOther
        '
        Me.RadioButtonLSOther.AutoSize = True
        Me.RadioButtonLSOther.Location = New System.Drawing.Point(9, 67)
        Me.RadioButtonLSOther.Name = "RadioButtonLSOther"
        Me.RadioButtonLSOther.Size = New System.Drawing.Size(54, 17)
        Me.RadioButtonLSOther.TabIndex = 2
        Me.RadioButtonLSOther.Text = "&Other:"
        Me.RadioButtonLSOther.UseVisualStyleBackColor = True
        '
        'RadioButtonLSMiles
        '
        Me.RadioButtonLSMiles.AutoSize = True
        Me.RadioButtonLSMiles.Location = New System.Drawing.Point(9, 44)
        Me.RadioButtonLSMiles.Name = "RadioButtonLSMiles"
        Me.RadioButtonLSMiles.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonLSMiles.TabIndex = 1
        Me.RadioButtonLSMiles.Text = "&Miles"
        Me.RadioButtonLSMiles.UseVisualStyleBackColor = True
        '
        'RadioButtonLSKm
        '
        Me.RadioButtonLSKm.AutoSize = True
        Me.RadioButtonLSKm.Checked = True
        Me.RadioButtonLSKm.Location = New System.Drawing.Point(9, 21)
        Me.RadioButtonLSKm.Name = "RadioButtonLSKm"
        Me.RadioButtonLSKm.Size = New System.Drawing.Size(40, 17)
        Me.RadioButtonLSKm.TabIndex = 0
        Me.RadioButtonLSKm.TabStop = True
        Me.RadioButtonLSKm.Text = "&Km"
        Me.RadioButtonLSKm.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.TextBoxLSRFscale)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(318, 75)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "RF scale: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1:"
        '
        'TextBoxLSRFscale
        '
        Me.TextBoxLSRFscale.Location = New System.Drawing.Point(29, 26)
        Me.TextBoxLSRFscale.Name = "TextBoxLSRFscale"
        Me.TextBoxLSRFscale.Size = New System.Drawing.Size(268, 20)
        Me.TextBoxLSRFscale.TabIndex = 0
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "scalefinder 7.chm"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(564, 319)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ScaleFinder 7.0                 Version 1.0"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDownLSRound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxRFLatitude As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonRFOther As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFDegrees As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFMiles As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFKm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMeasuredIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMeasureCm As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxRFOther As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRFScale As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRoundRF As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCloseRF As System.Windows.Forms.Button
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyShortRF As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyFullRF As System.Windows.Forms.Button
    Friend WithEvents TextBoxRFUnits As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRFMapMeasurement As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLSClose As System.Windows.Forms.Button
    Friend WithEvents ButtonhelpLS As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyLS As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonLSIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSCm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxLSOther As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonLSOther As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSMiles As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSKm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxLSRFscale As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLS As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLSRound As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button
    Friend WithEvents ButtonAboutRF As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
