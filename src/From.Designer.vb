<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class From
    Inherits System.Windows.Forms.Form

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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ddthealbutton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.setup2 = New System.Windows.Forms.RadioButton()
        Me.setup1 = New System.Windows.Forms.RadioButton()
        Me.addampl = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.selkill2 = New System.Windows.Forms.RadioButton()
        Me.selkill1 = New System.Windows.Forms.RadioButton()
        Me.cleardef = New System.Windows.Forms.Button()
        Me.timepassed = New System.Windows.Forms.TextBox()
        Me.addattl = New System.Windows.Forms.Button()
        Me.start = New System.Windows.Forms.Button()
        Me.clearmob = New System.Windows.Forms.Button()
        Me.clearroi = New System.Windows.Forms.Button()
        Me.addgunl = New System.Windows.Forms.Button()
        Me.selgun1 = New System.Windows.Forms.Button()
        Me.gunlist1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lootsavg = New System.Windows.Forms.TextBox()
        Me.lootsnum = New System.Windows.Forms.TextBox()
        Me.missavg = New System.Windows.Forms.TextBox()
        Me.critnum = New System.Windows.Forms.TextBox()
        Me.shotsavg = New System.Windows.Forms.TextBox()
        Me.missnum = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.evadesavg = New System.Windows.Forms.TextBox()
        Me.critavg = New System.Windows.Forms.TextBox()
        Me.damage = New System.Windows.Forms.TextBox()
        Me.damageavg = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.shots = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.evades = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.plavg = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.otherloot = New System.Windows.Forms.NumericUpDown()
        Me.unammomu = New System.Windows.Forms.NumericUpDown()
        Me.sharp = New System.Windows.Forms.NumericUpDown()
        Me.hdecaycost = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.hammocost = New System.Windows.Forms.NumericUpDown()
        Me.costtotal = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lootbox = New System.Windows.Forms.NumericUpDown()
        Me.pl = New System.Windows.Forms.NumericUpDown()
        Me.ammocost = New System.Windows.Forms.NumericUpDown()
        Me.decay = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.mobevaavg = New System.Windows.Forms.NumericUpDown()
        Me.mobmissavg = New System.Windows.Forms.NumericUpDown()
        Me.mobhitavg = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.mobmiss = New System.Windows.Forms.TextBox()
        Me.evade = New System.Windows.Forms.TextBox()
        Me.mobhit = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.k1hits = New System.Windows.Forms.TextBox()
        Me.k1cost = New System.Windows.Forms.TextBox()
        Me.selatt1 = New System.Windows.Forms.Button()
        Me.attlist1 = New System.Windows.Forms.ComboBox()
        Me.selamp1 = New System.Windows.Forms.Button()
        Me.amplist1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.setup1damage = New System.Windows.Forms.RadioButton()
        Me.setup1eco = New System.Windows.Forms.RadioButton()
        Me.setup1ench = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.setup2dam = New System.Windows.Forms.RadioButton()
        Me.selgun2 = New System.Windows.Forms.Button()
        Me.set2eco = New System.Windows.Forms.RadioButton()
        Me.setup2ench = New System.Windows.Forms.NumericUpDown()
        Me.selamp2 = New System.Windows.Forms.Button()
        Me.gunlist2 = New System.Windows.Forms.ComboBox()
        Me.amplist2 = New System.Windows.Forms.ComboBox()
        Me.attlist2 = New System.Windows.Forms.ComboBox()
        Me.selatt2 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.k2hits = New System.Windows.Forms.TextBox()
        Me.k2cost = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.healttool = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.healtool = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.damageavg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.plavg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.otherloot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unammomu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sharp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hdecaycost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hammocost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.costtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lootbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ammocost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.decay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.mobevaavg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mobmissavg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mobhitavg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.setup1ench, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.setup2ench, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ddthealbutton)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.addampl)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.cleardef)
        Me.GroupBox1.Controls.Add(Me.timepassed)
        Me.GroupBox1.Controls.Add(Me.addattl)
        Me.GroupBox1.Controls.Add(Me.start)
        Me.GroupBox1.Controls.Add(Me.clearmob)
        Me.GroupBox1.Controls.Add(Me.clearroi)
        Me.GroupBox1.Controls.Add(Me.addgunl)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 307)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(261, 148)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "controls"
        '
        'ddthealbutton
        '
        Me.ddthealbutton.Location = New System.Drawing.Point(96, 120)
        Me.ddthealbutton.Name = "ddthealbutton"
        Me.ddthealbutton.Size = New System.Drawing.Size(68, 23)
        Me.ddthealbutton.TabIndex = 81
        Me.ddthealbutton.Text = "add t heal"
        Me.ddthealbutton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(96, 94)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 23)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "add heal"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.setup2)
        Me.GroupBox6.Controls.Add(Me.setup1)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 83)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(74, 60)
        Me.GroupBox6.TabIndex = 57
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "setup"
        '
        'setup2
        '
        Me.setup2.AutoSize = True
        Me.setup2.Location = New System.Drawing.Point(7, 36)
        Me.setup2.Name = "setup2"
        Me.setup2.Size = New System.Drawing.Size(42, 17)
        Me.setup2.TabIndex = 1
        Me.setup2.TabStop = True
        Me.setup2.Text = "two"
        Me.setup2.UseVisualStyleBackColor = True
        '
        'setup1
        '
        Me.setup1.AutoSize = True
        Me.setup1.Checked = True
        Me.setup1.Location = New System.Drawing.Point(7, 13)
        Me.setup1.Name = "setup1"
        Me.setup1.Size = New System.Drawing.Size(43, 17)
        Me.setup1.TabIndex = 0
        Me.setup1.TabStop = True
        Me.setup1.Text = "one"
        Me.setup1.UseVisualStyleBackColor = True
        '
        'addampl
        '
        Me.addampl.Location = New System.Drawing.Point(96, 37)
        Me.addampl.Name = "addampl"
        Me.addampl.Size = New System.Drawing.Size(68, 23)
        Me.addampl.TabIndex = 57
        Me.addampl.Text = "add amp"
        Me.addampl.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.selkill2)
        Me.GroupBox5.Controls.Add(Me.selkill1)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(76, 57)
        Me.GroupBox5.TabIndex = 56
        Me.GroupBox5.TabStop = False
        '
        'selkill2
        '
        Me.selkill2.AutoSize = True
        Me.selkill2.Location = New System.Drawing.Point(8, 36)
        Me.selkill2.Name = "selkill2"
        Me.selkill2.Size = New System.Drawing.Size(57, 17)
        Me.selkill2.TabIndex = 1
        Me.selkill2.TabStop = True
        Me.selkill2.Text = "kill two"
        Me.selkill2.UseVisualStyleBackColor = True
        '
        'selkill1
        '
        Me.selkill1.AutoSize = True
        Me.selkill1.Checked = True
        Me.selkill1.Location = New System.Drawing.Point(7, 13)
        Me.selkill1.Name = "selkill1"
        Me.selkill1.Size = New System.Drawing.Size(58, 17)
        Me.selkill1.TabIndex = 0
        Me.selkill1.TabStop = True
        Me.selkill1.Text = "kill one"
        Me.selkill1.UseVisualStyleBackColor = True
        '
        'cleardef
        '
        Me.cleardef.Location = New System.Drawing.Point(174, 37)
        Me.cleardef.Name = "cleardef"
        Me.cleardef.Size = New System.Drawing.Size(75, 23)
        Me.cleardef.TabIndex = 55
        Me.cleardef.Text = "clear def"
        Me.cleardef.UseVisualStyleBackColor = True
        '
        'timepassed
        '
        Me.timepassed.Location = New System.Drawing.Point(181, 113)
        Me.timepassed.Name = "timepassed"
        Me.timepassed.ReadOnly = True
        Me.timepassed.Size = New System.Drawing.Size(68, 20)
        Me.timepassed.TabIndex = 44
        Me.timepassed.TabStop = False
        '
        'addattl
        '
        Me.addattl.Location = New System.Drawing.Point(96, 65)
        Me.addattl.Name = "addattl"
        Me.addattl.Size = New System.Drawing.Size(67, 23)
        Me.addattl.TabIndex = 56
        Me.addattl.Text = "add att"
        Me.addattl.UseVisualStyleBackColor = True
        '
        'start
        '
        Me.start.Location = New System.Drawing.Point(180, 89)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(69, 23)
        Me.start.TabIndex = 50
        Me.start.TabStop = False
        Me.start.Text = "start"
        Me.start.UseVisualStyleBackColor = True
        '
        'clearmob
        '
        Me.clearmob.Location = New System.Drawing.Point(174, 65)
        Me.clearmob.Name = "clearmob"
        Me.clearmob.Size = New System.Drawing.Size(75, 23)
        Me.clearmob.TabIndex = 53
        Me.clearmob.Text = "clear stat"
        Me.clearmob.UseVisualStyleBackColor = True
        '
        'clearroi
        '
        Me.clearroi.Location = New System.Drawing.Point(174, 11)
        Me.clearroi.Name = "clearroi"
        Me.clearroi.Size = New System.Drawing.Size(75, 23)
        Me.clearroi.TabIndex = 54
        Me.clearroi.Text = "clear roi"
        Me.clearroi.UseVisualStyleBackColor = True
        '
        'addgunl
        '
        Me.addgunl.Location = New System.Drawing.Point(96, 11)
        Me.addgunl.Name = "addgunl"
        Me.addgunl.Size = New System.Drawing.Size(68, 23)
        Me.addgunl.TabIndex = 52
        Me.addgunl.Text = "add gun"
        Me.addgunl.UseVisualStyleBackColor = True
        '
        'selgun1
        '
        Me.selgun1.Location = New System.Drawing.Point(13, 19)
        Me.selgun1.Name = "selgun1"
        Me.selgun1.Size = New System.Drawing.Size(75, 23)
        Me.selgun1.TabIndex = 50
        Me.selgun1.Text = "select gun"
        Me.selgun1.UseVisualStyleBackColor = True
        '
        'gunlist1
        '
        Me.gunlist1.FormattingEnabled = True
        Me.gunlist1.Location = New System.Drawing.Point(94, 21)
        Me.gunlist1.Name = "gunlist1"
        Me.gunlist1.Size = New System.Drawing.Size(115, 21)
        Me.gunlist1.TabIndex = 51
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.lootsavg)
        Me.GroupBox2.Controls.Add(Me.lootsnum)
        Me.GroupBox2.Controls.Add(Me.missavg)
        Me.GroupBox2.Controls.Add(Me.critnum)
        Me.GroupBox2.Controls.Add(Me.shotsavg)
        Me.GroupBox2.Controls.Add(Me.missnum)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.evadesavg)
        Me.GroupBox2.Controls.Add(Me.critavg)
        Me.GroupBox2.Controls.Add(Me.damage)
        Me.GroupBox2.Controls.Add(Me.damageavg)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.shots)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.evades)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(451, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(165, 168)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "stats"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 138)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "loots"
        '
        'lootsavg
        '
        Me.lootsavg.Location = New System.Drawing.Point(107, 135)
        Me.lootsavg.Name = "lootsavg"
        Me.lootsavg.ReadOnly = True
        Me.lootsavg.Size = New System.Drawing.Size(51, 20)
        Me.lootsavg.TabIndex = 59
        Me.lootsavg.TabStop = False
        '
        'lootsnum
        '
        Me.lootsnum.Location = New System.Drawing.Point(54, 135)
        Me.lootsnum.Name = "lootsnum"
        Me.lootsnum.ReadOnly = True
        Me.lootsnum.Size = New System.Drawing.Size(47, 20)
        Me.lootsnum.TabIndex = 58
        Me.lootsnum.TabStop = False
        Me.lootsnum.Text = "0"
        '
        'missavg
        '
        Me.missavg.Location = New System.Drawing.Point(107, 88)
        Me.missavg.Name = "missavg"
        Me.missavg.ReadOnly = True
        Me.missavg.Size = New System.Drawing.Size(51, 20)
        Me.missavg.TabIndex = 57
        Me.missavg.TabStop = False
        '
        'critnum
        '
        Me.critnum.Location = New System.Drawing.Point(54, 12)
        Me.critnum.Name = "critnum"
        Me.critnum.ReadOnly = True
        Me.critnum.Size = New System.Drawing.Size(47, 20)
        Me.critnum.TabIndex = 1
        Me.critnum.TabStop = False
        Me.critnum.Text = "0"
        '
        'shotsavg
        '
        Me.shotsavg.Location = New System.Drawing.Point(105, 64)
        Me.shotsavg.Name = "shotsavg"
        Me.shotsavg.ReadOnly = True
        Me.shotsavg.Size = New System.Drawing.Size(51, 20)
        Me.shotsavg.TabIndex = 56
        Me.shotsavg.TabStop = False
        '
        'missnum
        '
        Me.missnum.Location = New System.Drawing.Point(54, 88)
        Me.missnum.Name = "missnum"
        Me.missnum.ReadOnly = True
        Me.missnum.Size = New System.Drawing.Size(48, 20)
        Me.missnum.TabIndex = 55
        Me.missnum.TabStop = False
        Me.missnum.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "misses"
        '
        'evadesavg
        '
        Me.evadesavg.Location = New System.Drawing.Point(105, 38)
        Me.evadesavg.Name = "evadesavg"
        Me.evadesavg.ReadOnly = True
        Me.evadesavg.Size = New System.Drawing.Size(51, 20)
        Me.evadesavg.TabIndex = 53
        Me.evadesavg.TabStop = False
        '
        'critavg
        '
        Me.critavg.Location = New System.Drawing.Point(105, 12)
        Me.critavg.Name = "critavg"
        Me.critavg.ReadOnly = True
        Me.critavg.Size = New System.Drawing.Size(51, 20)
        Me.critavg.TabIndex = 49
        Me.critavg.TabStop = False
        '
        'damage
        '
        Me.damage.Location = New System.Drawing.Point(54, 112)
        Me.damage.Name = "damage"
        Me.damage.ReadOnly = True
        Me.damage.Size = New System.Drawing.Size(48, 20)
        Me.damage.TabIndex = 52
        Me.damage.TabStop = False
        Me.damage.Text = "0"
        '
        'damageavg
        '
        Me.damageavg.DecimalPlaces = 3
        Me.damageavg.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.damageavg.InterceptArrowKeys = False
        Me.damageavg.Location = New System.Drawing.Point(107, 112)
        Me.damageavg.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.damageavg.Name = "damageavg"
        Me.damageavg.ReadOnly = True
        Me.damageavg.Size = New System.Drawing.Size(51, 20)
        Me.damageavg.TabIndex = 49
        Me.damageavg.TabStop = False
        Me.damageavg.ThousandsSeparator = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "damage"
        '
        'shots
        '
        Me.shots.Location = New System.Drawing.Point(54, 64)
        Me.shots.Name = "shots"
        Me.shots.ReadOnly = True
        Me.shots.Size = New System.Drawing.Size(48, 20)
        Me.shots.TabIndex = 5
        Me.shots.TabStop = False
        Me.shots.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "shots"
        '
        'evades
        '
        Me.evades.Location = New System.Drawing.Point(54, 38)
        Me.evades.Name = "evades"
        Me.evades.ReadOnly = True
        Me.evades.Size = New System.Drawing.Size(48, 20)
        Me.evades.TabIndex = 3
        Me.evades.TabStop = False
        Me.evades.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "evades"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "crit num"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(206, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "total costs"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.plavg)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.otherloot)
        Me.GroupBox3.Controls.Add(Me.unammomu)
        Me.GroupBox3.Controls.Add(Me.sharp)
        Me.GroupBox3.Controls.Add(Me.hdecaycost)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.hammocost)
        Me.GroupBox3.Controls.Add(Me.costtotal)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.lootbox)
        Me.GroupBox3.Controls.Add(Me.pl)
        Me.GroupBox3.Controls.Add(Me.ammocost)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.decay)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(406, 159)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "roi information"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(210, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "ammo mu"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(212, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 13)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "other loot"
        '
        'plavg
        '
        Me.plavg.DecimalPlaces = 2
        Me.plavg.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.plavg.Location = New System.Drawing.Point(147, 127)
        Me.plavg.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.plavg.Name = "plavg"
        Me.plavg.ReadOnly = True
        Me.plavg.Size = New System.Drawing.Size(45, 20)
        Me.plavg.TabIndex = 72
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(212, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 69
        Me.Label19.Text = "Shrapnel"
        '
        'otherloot
        '
        Me.otherloot.DecimalPlaces = 4
        Me.otherloot.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.otherloot.Location = New System.Drawing.Point(270, 49)
        Me.otherloot.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.otherloot.Name = "otherloot"
        Me.otherloot.ReadOnly = True
        Me.otherloot.Size = New System.Drawing.Size(120, 20)
        Me.otherloot.TabIndex = 68
        Me.otherloot.TabStop = False
        '
        'unammomu
        '
        Me.unammomu.DecimalPlaces = 4
        Me.unammomu.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.unammomu.Location = New System.Drawing.Point(270, 23)
        Me.unammomu.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.unammomu.Name = "unammomu"
        Me.unammomu.ReadOnly = True
        Me.unammomu.Size = New System.Drawing.Size(120, 20)
        Me.unammomu.TabIndex = 67
        Me.unammomu.TabStop = False
        '
        'sharp
        '
        Me.sharp.DecimalPlaces = 4
        Me.sharp.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.sharp.Location = New System.Drawing.Point(270, 75)
        Me.sharp.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.sharp.Name = "sharp"
        Me.sharp.ReadOnly = True
        Me.sharp.Size = New System.Drawing.Size(120, 20)
        Me.sharp.TabIndex = 66
        Me.sharp.TabStop = False
        '
        'hdecaycost
        '
        Me.hdecaycost.DecimalPlaces = 5
        Me.hdecaycost.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.hdecaycost.Location = New System.Drawing.Point(72, 75)
        Me.hdecaycost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.hdecaycost.Name = "hdecaycost"
        Me.hdecaycost.ReadOnly = True
        Me.hdecaycost.Size = New System.Drawing.Size(120, 20)
        Me.hdecaycost.TabIndex = 65
        Me.hdecaycost.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "heal decay"
        '
        'hammocost
        '
        Me.hammocost.DecimalPlaces = 4
        Me.hammocost.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.hammocost.Location = New System.Drawing.Point(72, 101)
        Me.hammocost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.hammocost.Name = "hammocost"
        Me.hammocost.ReadOnly = True
        Me.hammocost.Size = New System.Drawing.Size(120, 20)
        Me.hammocost.TabIndex = 63
        Me.hammocost.TabStop = False
        '
        'costtotal
        '
        Me.costtotal.DecimalPlaces = 2
        Me.costtotal.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.costtotal.InterceptArrowKeys = False
        Me.costtotal.Location = New System.Drawing.Point(270, 127)
        Me.costtotal.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.costtotal.Name = "costtotal"
        Me.costtotal.ReadOnly = True
        Me.costtotal.Size = New System.Drawing.Size(120, 20)
        Me.costtotal.TabIndex = 57
        Me.costtotal.TabStop = False
        Me.costtotal.ThousandsSeparator = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 103)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 13)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "heal ammo"
        '
        'lootbox
        '
        Me.lootbox.DecimalPlaces = 2
        Me.lootbox.Increment = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.lootbox.Location = New System.Drawing.Point(270, 101)
        Me.lootbox.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.lootbox.Name = "lootbox"
        Me.lootbox.ReadOnly = True
        Me.lootbox.Size = New System.Drawing.Size(120, 20)
        Me.lootbox.TabIndex = 61
        Me.lootbox.TabStop = False
        Me.lootbox.ThousandsSeparator = True
        '
        'pl
        '
        Me.pl.DecimalPlaces = 2
        Me.pl.Increment = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.pl.Location = New System.Drawing.Point(70, 127)
        Me.pl.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.pl.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.pl.Name = "pl"
        Me.pl.ReadOnly = True
        Me.pl.Size = New System.Drawing.Size(69, 20)
        Me.pl.TabIndex = 60
        Me.pl.TabStop = False
        Me.pl.ThousandsSeparator = True
        '
        'ammocost
        '
        Me.ammocost.DecimalPlaces = 2
        Me.ammocost.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.ammocost.Location = New System.Drawing.Point(72, 49)
        Me.ammocost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ammocost.Name = "ammocost"
        Me.ammocost.ReadOnly = True
        Me.ammocost.Size = New System.Drawing.Size(120, 20)
        Me.ammocost.TabIndex = 59
        Me.ammocost.TabStop = False
        Me.ammocost.ThousandsSeparator = True
        '
        'decay
        '
        Me.decay.DecimalPlaces = 2
        Me.decay.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.decay.Location = New System.Drawing.Point(72, 23)
        Me.decay.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.decay.Name = "decay"
        Me.decay.ReadOnly = True
        Me.decay.Size = New System.Drawing.Size(120, 20)
        Me.decay.TabIndex = 58
        Me.decay.TabStop = False
        Me.decay.ThousandsSeparator = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "profit/loss"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "total decay"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "ammo burn"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(215, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "total loot"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.mobevaavg)
        Me.GroupBox4.Controls.Add(Me.mobmissavg)
        Me.GroupBox4.Controls.Add(Me.mobhitavg)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.mobmiss)
        Me.GroupBox4.Controls.Add(Me.evade)
        Me.GroupBox4.Controls.Add(Me.mobhit)
        Me.GroupBox4.Location = New System.Drawing.Point(273, 317)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(175, 102)
        Me.GroupBox4.TabIndex = 50
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "defance stats"
        '
        'mobevaavg
        '
        Me.mobevaavg.DecimalPlaces = 2
        Me.mobevaavg.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mobevaavg.Location = New System.Drawing.Point(109, 72)
        Me.mobevaavg.Name = "mobevaavg"
        Me.mobevaavg.Size = New System.Drawing.Size(64, 20)
        Me.mobevaavg.TabIndex = 56
        '
        'mobmissavg
        '
        Me.mobmissavg.DecimalPlaces = 2
        Me.mobmissavg.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mobmissavg.Location = New System.Drawing.Point(108, 46)
        Me.mobmissavg.Name = "mobmissavg"
        Me.mobmissavg.Size = New System.Drawing.Size(65, 20)
        Me.mobmissavg.TabIndex = 55
        '
        'mobhitavg
        '
        Me.mobhitavg.DecimalPlaces = 2
        Me.mobhitavg.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mobhitavg.Location = New System.Drawing.Point(108, 20)
        Me.mobhitavg.Name = "mobhitavg"
        Me.mobhitavg.Size = New System.Drawing.Size(65, 20)
        Me.mobhitavg.TabIndex = 54
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(-3, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "you evade"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(-3, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "mob miss"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(2, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "mob hits"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "setups", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = My.MySettings.Default.setups
        '
        'mobmiss
        '
        Me.mobmiss.Location = New System.Drawing.Point(54, 45)
        Me.mobmiss.Name = "mobmiss"
        Me.mobmiss.Size = New System.Drawing.Size(48, 20)
        Me.mobmiss.TabIndex = 2
        '
        'evade
        '
        Me.evade.Location = New System.Drawing.Point(54, 71)
        Me.evade.Name = "evade"
        Me.evade.Size = New System.Drawing.Size(48, 20)
        Me.evade.TabIndex = 1
        '
        'mobhit
        '
        Me.mobhit.Location = New System.Drawing.Point(54, 19)
        Me.mobhit.Name = "mobhit"
        Me.mobhit.Size = New System.Drawing.Size(48, 20)
        Me.mobhit.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(617, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(354, 398)
        Me.RichTextBox1.TabIndex = 51
        Me.RichTextBox1.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "hits"
        '
        'k1hits
        '
        Me.k1hits.Location = New System.Drawing.Point(54, 38)
        Me.k1hits.Name = "k1hits"
        Me.k1hits.ReadOnly = True
        Me.k1hits.Size = New System.Drawing.Size(28, 20)
        Me.k1hits.TabIndex = 57
        '
        'k1cost
        '
        Me.k1cost.Location = New System.Drawing.Point(54, 64)
        Me.k1cost.Name = "k1cost"
        Me.k1cost.ReadOnly = True
        Me.k1cost.Size = New System.Drawing.Size(40, 20)
        Me.k1cost.TabIndex = 60
        '
        'selatt1
        '
        Me.selatt1.Location = New System.Drawing.Point(14, 66)
        Me.selatt1.Name = "selatt1"
        Me.selatt1.Size = New System.Drawing.Size(75, 23)
        Me.selatt1.TabIndex = 73
        Me.selatt1.Text = "select att"
        Me.selatt1.UseVisualStyleBackColor = True
        '
        'attlist1
        '
        Me.attlist1.FormattingEnabled = True
        Me.attlist1.Location = New System.Drawing.Point(95, 68)
        Me.attlist1.Name = "attlist1"
        Me.attlist1.Size = New System.Drawing.Size(115, 21)
        Me.attlist1.TabIndex = 74
        '
        'selamp1
        '
        Me.selamp1.Location = New System.Drawing.Point(14, 95)
        Me.selamp1.Name = "selamp1"
        Me.selamp1.Size = New System.Drawing.Size(75, 23)
        Me.selamp1.TabIndex = 75
        Me.selamp1.Text = "select amp"
        Me.selamp1.UseVisualStyleBackColor = True
        '
        'amplist1
        '
        Me.amplist1.FormattingEnabled = True
        Me.amplist1.Location = New System.Drawing.Point(95, 97)
        Me.amplist1.Name = "amplist1"
        Me.amplist1.Size = New System.Drawing.Size(115, 21)
        Me.amplist1.TabIndex = 76
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.setup1damage)
        Me.GroupBox7.Controls.Add(Me.setup1eco)
        Me.GroupBox7.Controls.Add(Me.setup1ench)
        Me.GroupBox7.Controls.Add(Me.selgun1)
        Me.GroupBox7.Controls.Add(Me.selamp1)
        Me.GroupBox7.Controls.Add(Me.gunlist1)
        Me.GroupBox7.Controls.Add(Me.amplist1)
        Me.GroupBox7.Controls.Add(Me.attlist1)
        Me.GroupBox7.Controls.Add(Me.selatt1)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 175)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(218, 127)
        Me.GroupBox7.TabIndex = 77
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "setup one"
        '
        'setup1damage
        '
        Me.setup1damage.AutoSize = True
        Me.setup1damage.Location = New System.Drawing.Point(57, 45)
        Me.setup1damage.Name = "setup1damage"
        Me.setup1damage.Size = New System.Drawing.Size(63, 17)
        Me.setup1damage.TabIndex = 83
        Me.setup1damage.TabStop = True
        Me.setup1damage.Text = "damage"
        Me.setup1damage.UseVisualStyleBackColor = True
        '
        'setup1eco
        '
        Me.setup1eco.AutoSize = True
        Me.setup1eco.Location = New System.Drawing.Point(14, 45)
        Me.setup1eco.Name = "setup1eco"
        Me.setup1eco.Size = New System.Drawing.Size(43, 17)
        Me.setup1eco.TabIndex = 82
        Me.setup1eco.TabStop = True
        Me.setup1eco.Text = "eco"
        Me.setup1eco.UseVisualStyleBackColor = True
        '
        'setup1ench
        '
        Me.setup1ench.Location = New System.Drawing.Point(126, 45)
        Me.setup1ench.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.setup1ench.Name = "setup1ench"
        Me.setup1ench.Size = New System.Drawing.Size(36, 20)
        Me.setup1ench.TabIndex = 80
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.setup2dam)
        Me.GroupBox8.Controls.Add(Me.selgun2)
        Me.GroupBox8.Controls.Add(Me.set2eco)
        Me.GroupBox8.Controls.Add(Me.setup2ench)
        Me.GroupBox8.Controls.Add(Me.selamp2)
        Me.GroupBox8.Controls.Add(Me.gunlist2)
        Me.GroupBox8.Controls.Add(Me.amplist2)
        Me.GroupBox8.Controls.Add(Me.attlist2)
        Me.GroupBox8.Controls.Add(Me.selatt2)
        Me.GroupBox8.Location = New System.Drawing.Point(230, 175)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(218, 127)
        Me.GroupBox8.TabIndex = 78
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "setup two"
        '
        'setup2dam
        '
        Me.setup2dam.AutoSize = True
        Me.setup2dam.Location = New System.Drawing.Point(56, 45)
        Me.setup2dam.Name = "setup2dam"
        Me.setup2dam.Size = New System.Drawing.Size(63, 17)
        Me.setup2dam.TabIndex = 86
        Me.setup2dam.TabStop = True
        Me.setup2dam.Text = "damage"
        Me.setup2dam.UseVisualStyleBackColor = True
        '
        'selgun2
        '
        Me.selgun2.Location = New System.Drawing.Point(13, 19)
        Me.selgun2.Name = "selgun2"
        Me.selgun2.Size = New System.Drawing.Size(75, 23)
        Me.selgun2.TabIndex = 50
        Me.selgun2.Text = "select gun"
        Me.selgun2.UseVisualStyleBackColor = True
        '
        'set2eco
        '
        Me.set2eco.AutoSize = True
        Me.set2eco.Location = New System.Drawing.Point(13, 45)
        Me.set2eco.Name = "set2eco"
        Me.set2eco.Size = New System.Drawing.Size(43, 17)
        Me.set2eco.TabIndex = 85
        Me.set2eco.TabStop = True
        Me.set2eco.Text = "eco"
        Me.set2eco.UseVisualStyleBackColor = True
        '
        'setup2ench
        '
        Me.setup2ench.Location = New System.Drawing.Point(125, 45)
        Me.setup2ench.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.setup2ench.Name = "setup2ench"
        Me.setup2ench.Size = New System.Drawing.Size(36, 20)
        Me.setup2ench.TabIndex = 84
        '
        'selamp2
        '
        Me.selamp2.Location = New System.Drawing.Point(13, 95)
        Me.selamp2.Name = "selamp2"
        Me.selamp2.Size = New System.Drawing.Size(75, 23)
        Me.selamp2.TabIndex = 75
        Me.selamp2.Text = "select amp"
        Me.selamp2.UseVisualStyleBackColor = True
        '
        'gunlist2
        '
        Me.gunlist2.FormattingEnabled = True
        Me.gunlist2.Location = New System.Drawing.Point(94, 21)
        Me.gunlist2.Name = "gunlist2"
        Me.gunlist2.Size = New System.Drawing.Size(115, 21)
        Me.gunlist2.TabIndex = 51
        '
        'amplist2
        '
        Me.amplist2.FormattingEnabled = True
        Me.amplist2.Location = New System.Drawing.Point(94, 97)
        Me.amplist2.Name = "amplist2"
        Me.amplist2.Size = New System.Drawing.Size(115, 21)
        Me.amplist2.TabIndex = 76
        '
        'attlist2
        '
        Me.attlist2.FormattingEnabled = True
        Me.attlist2.Location = New System.Drawing.Point(94, 68)
        Me.attlist2.Name = "attlist2"
        Me.attlist2.Size = New System.Drawing.Size(115, 21)
        Me.attlist2.TabIndex = 74
        '
        'selatt2
        '
        Me.selatt2.Location = New System.Drawing.Point(13, 66)
        Me.selatt2.Name = "selatt2"
        Me.selatt2.Size = New System.Drawing.Size(75, 23)
        Me.selatt2.TabIndex = 73
        Me.selatt2.Text = "select att"
        Me.selatt2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.k2hits)
        Me.GroupBox9.Controls.Add(Me.k2cost)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.k1hits)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.k1cost)
        Me.GroupBox9.Location = New System.Drawing.Point(424, 12)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(169, 93)
        Me.GroupBox9.TabIndex = 79
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 67)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 13)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "cost"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(79, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(39, 13)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "kill two"
        '
        'k2hits
        '
        Me.k2hits.Location = New System.Drawing.Point(100, 38)
        Me.k2hits.Name = "k2hits"
        Me.k2hits.ReadOnly = True
        Me.k2hits.Size = New System.Drawing.Size(28, 20)
        Me.k2hits.TabIndex = 68
        '
        'k2cost
        '
        Me.k2cost.Location = New System.Drawing.Point(100, 64)
        Me.k2cost.Name = "k2cost"
        Me.k2cost.ReadOnly = True
        Me.k2cost.Size = New System.Drawing.Size(43, 20)
        Me.k2cost.TabIndex = 71
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(33, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "kill one"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button4)
        Me.GroupBox10.Controls.Add(Me.healttool)
        Me.GroupBox10.Controls.Add(Me.Button3)
        Me.GroupBox10.Controls.Add(Me.healtool)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Location = New System.Drawing.Point(454, 111)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(156, 87)
        Me.GroupBox10.TabIndex = 80
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "heal tools"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(82, 58)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "select"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'healttool
        '
        Me.healttool.FormattingEnabled = True
        Me.healttool.Location = New System.Drawing.Point(82, 33)
        Me.healttool.Name = "healttool"
        Me.healttool.Size = New System.Drawing.Size(68, 21)
        Me.healttool.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 58)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(58, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "select"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'healtool
        '
        Me.healtool.FormattingEnabled = True
        Me.healtool.Location = New System.Drawing.Point(6, 33)
        Me.healtool.Name = "healtool"
        Me.healtool.Size = New System.Drawing.Size(70, 21)
        Me.healtool.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(79, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "over time"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "heal tool"
        '
        'From
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(983, 459)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "From"
        Me.Text = "loot tracker"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.damageavg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.plavg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.otherloot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unammomu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sharp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hdecaycost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hammocost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.costtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lootbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ammocost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.decay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.mobevaavg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mobmissavg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mobhitavg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.setup1ench, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.setup2ench, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents timepassed As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents critnum As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents evades As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents shots As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents damageavg As NumericUpDown
    Friend WithEvents evadesavg As TextBox
    Friend WithEvents critavg As TextBox
    Friend WithEvents damage As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents shotsavg As TextBox
    Friend WithEvents missnum As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents missavg As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents start As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents lootsavg As TextBox
    Friend WithEvents lootsnum As TextBox
    Friend WithEvents costtotal As NumericUpDown
    Friend WithEvents ammocost As NumericUpDown
    Friend WithEvents decay As NumericUpDown
    Friend WithEvents pl As NumericUpDown
    Friend WithEvents lootbox As NumericUpDown
    Friend WithEvents Label17 As Label
    Friend WithEvents hdecaycost As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents hammocost As NumericUpDown
    Friend WithEvents otherloot As NumericUpDown
    Friend WithEvents unammomu As NumericUpDown
    Friend WithEvents sharp As NumericUpDown
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents addgunl As Button
    Friend WithEvents gunlist1 As ComboBox
    Friend WithEvents selgun1 As Button
    Friend WithEvents clearmob As Button
    Friend WithEvents clearroi As Button
    Friend WithEvents cleardef As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents mobmiss As TextBox
    Friend WithEvents evade As TextBox
    Friend WithEvents mobhit As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents mobevaavg As NumericUpDown
    Friend WithEvents mobmissavg As NumericUpDown
    Friend WithEvents mobhitavg As NumericUpDown
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents k1hits As TextBox
    Friend WithEvents k1cost As TextBox
    Friend WithEvents plavg As NumericUpDown
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents setup2 As RadioButton
    Friend WithEvents setup1 As RadioButton
    Friend WithEvents addampl As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents selkill2 As RadioButton
    Friend WithEvents selkill1 As RadioButton
    Friend WithEvents addattl As Button
    Friend WithEvents selatt1 As Button
    Friend WithEvents attlist1 As ComboBox
    Friend WithEvents selamp1 As Button
    Friend WithEvents amplist1 As ComboBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents selgun2 As Button
    Friend WithEvents selamp2 As Button
    Friend WithEvents gunlist2 As ComboBox
    Friend WithEvents amplist2 As ComboBox
    Friend WithEvents attlist2 As ComboBox
    Friend WithEvents selatt2 As Button
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label28 As Label
    Friend WithEvents k2hits As TextBox
    Friend WithEvents k2cost As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents setup1ench As NumericUpDown
    Friend WithEvents setup1damage As RadioButton
    Friend WithEvents setup1eco As RadioButton
    Friend WithEvents setup2dam As RadioButton
    Friend WithEvents set2eco As RadioButton
    Friend WithEvents setup2ench As NumericUpDown
    Friend WithEvents ddthealbutton As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents healtool As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents healttool As ComboBox
End Class
