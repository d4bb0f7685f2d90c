<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Calculate = New System.Windows.Forms.Button
        Me.TUnitKnight = New System.Windows.Forms.TextBox
        Me.TUnitSnob = New System.Windows.Forms.TextBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSnob = New System.Windows.Forms.PictureBox
        Me.TUnitCatapult = New System.Windows.Forms.TextBox
        Me.TUnitRam = New System.Windows.Forms.TextBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.TUnitHeavy = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TUnitMarcher = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.TUnitLight = New System.Windows.Forms.TextBox
        Me.TUnitSpy = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.TUnitArcher = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TUnitAxe = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TUnitSword = New System.Windows.Forms.TextBox
        Me.TUnitSpear = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TCostIron = New System.Windows.Forms.TextBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.TCostStone = New System.Windows.Forms.TextBox
        Me.TCostPeople = New System.Windows.Forms.TextBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.TCostWood = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TCDef = New System.Windows.Forms.TextBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.TADef = New System.Windows.Forms.TextBox
        Me.TAtt = New System.Windows.Forms.TextBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.TDef = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.TCarry = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TBuildTime1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TBuildTime2 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TBuildTime3 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TRating = New System.Windows.Forms.TextBox
        Me.CreditsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSnob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreditsToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Calculate)
        Me.GroupBox1.Controls.Add(Me.TUnitKnight)
        Me.GroupBox1.Controls.Add(Me.TUnitSnob)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.PictureBoxSnob)
        Me.GroupBox1.Controls.Add(Me.TUnitCatapult)
        Me.GroupBox1.Controls.Add(Me.TUnitRam)
        Me.GroupBox1.Controls.Add(Me.PictureBox9)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.TUnitHeavy)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.TUnitMarcher)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.TUnitLight)
        Me.GroupBox1.Controls.Add(Me.TUnitSpy)
        Me.GroupBox1.Controls.Add(Me.PictureBox7)
        Me.GroupBox1.Controls.Add(Me.PictureBox8)
        Me.GroupBox1.Controls.Add(Me.TUnitArcher)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.TUnitAxe)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.TUnitSword)
        Me.GroupBox1.Controls.Add(Me.TUnitSpear)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(426, 140)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Einheiten"
        '
        'Calculate
        '
        Me.Calculate.Location = New System.Drawing.Point(223, 75)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(186, 48)
        Me.Calculate.TabIndex = 24
        Me.Calculate.Text = "Rechne"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'TUnitKnight
        '
        Me.TUnitKnight.Location = New System.Drawing.Point(366, 49)
        Me.TUnitKnight.Name = "TUnitKnight"
        Me.TUnitKnight.Size = New System.Drawing.Size(43, 20)
        Me.TUnitKnight.TabIndex = 23
        Me.TUnitKnight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TUnitSnob
        '
        Me.TUnitSnob.Location = New System.Drawing.Point(366, 20)
        Me.TUnitSnob.Name = "TUnitSnob"
        Me.TUnitSnob.Size = New System.Drawing.Size(43, 20)
        Me.TUnitSnob.TabIndex = 22
        Me.TUnitSnob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(334, 48)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox11.TabIndex = 21
        Me.PictureBox11.TabStop = False
        '
        'PictureBoxSnob
        '
        Me.PictureBoxSnob.Image = CType(resources.GetObject("PictureBoxSnob.Image"), System.Drawing.Image)
        Me.PictureBoxSnob.Location = New System.Drawing.Point(334, 19)
        Me.PictureBoxSnob.Name = "PictureBoxSnob"
        Me.PictureBoxSnob.Size = New System.Drawing.Size(24, 21)
        Me.PictureBoxSnob.TabIndex = 20
        Me.PictureBoxSnob.TabStop = False
        '
        'TUnitCatapult
        '
        Me.TUnitCatapult.Location = New System.Drawing.Point(255, 49)
        Me.TUnitCatapult.Name = "TUnitCatapult"
        Me.TUnitCatapult.Size = New System.Drawing.Size(43, 20)
        Me.TUnitCatapult.TabIndex = 19
        Me.TUnitCatapult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TUnitRam
        '
        Me.TUnitRam.Location = New System.Drawing.Point(255, 20)
        Me.TUnitRam.Name = "TUnitRam"
        Me.TUnitRam.Size = New System.Drawing.Size(43, 20)
        Me.TUnitRam.TabIndex = 18
        Me.TUnitRam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(223, 48)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox9.TabIndex = 17
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(223, 19)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox10.TabIndex = 16
        Me.PictureBox10.TabStop = False
        '
        'TUnitHeavy
        '
        Me.TUnitHeavy.Location = New System.Drawing.Point(146, 103)
        Me.TUnitHeavy.Name = "TUnitHeavy"
        Me.TUnitHeavy.Size = New System.Drawing.Size(43, 20)
        Me.TUnitHeavy.TabIndex = 15
        Me.TUnitHeavy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(114, 102)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        '
        'TUnitMarcher
        '
        Me.TUnitMarcher.Location = New System.Drawing.Point(146, 75)
        Me.TUnitMarcher.Name = "TUnitMarcher"
        Me.TUnitMarcher.Size = New System.Drawing.Size(43, 20)
        Me.TUnitMarcher.TabIndex = 13
        Me.TUnitMarcher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(114, 75)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox6.TabIndex = 12
        Me.PictureBox6.TabStop = False
        '
        'TUnitLight
        '
        Me.TUnitLight.Location = New System.Drawing.Point(146, 49)
        Me.TUnitLight.Name = "TUnitLight"
        Me.TUnitLight.Size = New System.Drawing.Size(43, 20)
        Me.TUnitLight.TabIndex = 11
        Me.TUnitLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TUnitSpy
        '
        Me.TUnitSpy.Location = New System.Drawing.Point(146, 20)
        Me.TUnitSpy.Name = "TUnitSpy"
        Me.TUnitSpy.Size = New System.Drawing.Size(43, 20)
        Me.TUnitSpy.TabIndex = 10
        Me.TUnitSpy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(114, 48)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox7.TabIndex = 9
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(114, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox8.TabIndex = 8
        Me.PictureBox8.TabStop = False
        '
        'TUnitArcher
        '
        Me.TUnitArcher.Location = New System.Drawing.Point(38, 103)
        Me.TUnitArcher.Name = "TUnitArcher"
        Me.TUnitArcher.Size = New System.Drawing.Size(43, 20)
        Me.TUnitArcher.TabIndex = 7
        Me.TUnitArcher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(6, 102)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'TUnitAxe
        '
        Me.TUnitAxe.Location = New System.Drawing.Point(38, 75)
        Me.TUnitAxe.Name = "TUnitAxe"
        Me.TUnitAxe.Size = New System.Drawing.Size(43, 20)
        Me.TUnitAxe.TabIndex = 5
        Me.TUnitAxe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 75)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'TUnitSword
        '
        Me.TUnitSword.Location = New System.Drawing.Point(38, 49)
        Me.TUnitSword.Name = "TUnitSword"
        Me.TUnitSword.Size = New System.Drawing.Size(43, 20)
        Me.TUnitSword.TabIndex = 3
        Me.TUnitSword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TUnitSpear
        '
        Me.TUnitSpear.Location = New System.Drawing.Point(38, 20)
        Me.TUnitSpear.Name = "TUnitSpear"
        Me.TUnitSpear.Size = New System.Drawing.Size(43, 20)
        Me.TUnitSpear.TabIndex = 2
        Me.TUnitSpear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TCostIron)
        Me.GroupBox2.Controls.Add(Me.PictureBox15)
        Me.GroupBox2.Controls.Add(Me.PictureBox12)
        Me.GroupBox2.Controls.Add(Me.PictureBox14)
        Me.GroupBox2.Controls.Add(Me.TCostStone)
        Me.GroupBox2.Controls.Add(Me.TCostPeople)
        Me.GroupBox2.Controls.Add(Me.PictureBox13)
        Me.GroupBox2.Controls.Add(Me.TCostWood)
        Me.GroupBox2.Location = New System.Drawing.Point(461, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(159, 140)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kosten"
        '
        'TCostIron
        '
        Me.TCostIron.Location = New System.Drawing.Point(38, 103)
        Me.TCostIron.Name = "TCostIron"
        Me.TCostIron.ReadOnly = True
        Me.TCostIron.Size = New System.Drawing.Size(115, 20)
        Me.TCostIron.TabIndex = 32
        Me.TCostIron.Text = "0"
        Me.TCostIron.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox15.TabIndex = 25
        Me.PictureBox15.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(6, 102)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox12.TabIndex = 31
        Me.PictureBox12.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox14.TabIndex = 26
        Me.PictureBox14.TabStop = False
        '
        'TCostStone
        '
        Me.TCostStone.Location = New System.Drawing.Point(38, 75)
        Me.TCostStone.Name = "TCostStone"
        Me.TCostStone.ReadOnly = True
        Me.TCostStone.Size = New System.Drawing.Size(115, 20)
        Me.TCostStone.TabIndex = 30
        Me.TCostStone.Text = "0"
        Me.TCostStone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TCostPeople
        '
        Me.TCostPeople.Location = New System.Drawing.Point(38, 20)
        Me.TCostPeople.Name = "TCostPeople"
        Me.TCostPeople.ReadOnly = True
        Me.TCostPeople.Size = New System.Drawing.Size(115, 20)
        Me.TCostPeople.TabIndex = 27
        Me.TCostPeople.Text = "0"
        Me.TCostPeople.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(6, 75)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox13.TabIndex = 29
        Me.PictureBox13.TabStop = False
        '
        'TCostWood
        '
        Me.TCostWood.Location = New System.Drawing.Point(38, 49)
        Me.TCostWood.Name = "TCostWood"
        Me.TCostWood.ReadOnly = True
        Me.TCostWood.Size = New System.Drawing.Size(115, 20)
        Me.TCostWood.TabIndex = 28
        Me.TCostWood.Text = "0"
        Me.TCostWood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TCDef)
        Me.GroupBox3.Controls.Add(Me.PictureBox16)
        Me.GroupBox3.Controls.Add(Me.PictureBox17)
        Me.GroupBox3.Controls.Add(Me.PictureBox18)
        Me.GroupBox3.Controls.Add(Me.TADef)
        Me.GroupBox3.Controls.Add(Me.TAtt)
        Me.GroupBox3.Controls.Add(Me.PictureBox19)
        Me.GroupBox3.Controls.Add(Me.TDef)
        Me.GroupBox3.Location = New System.Drawing.Point(626, 27)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(159, 140)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kampfwerte"
        '
        'TCDef
        '
        Me.TCDef.Location = New System.Drawing.Point(38, 103)
        Me.TCDef.Name = "TCDef"
        Me.TCDef.ReadOnly = True
        Me.TCDef.Size = New System.Drawing.Size(115, 20)
        Me.TCDef.TabIndex = 32
        Me.TCDef.Text = "0"
        Me.TCDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox16.TabIndex = 25
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(6, 102)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox17.TabIndex = 31
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox18.TabIndex = 26
        Me.PictureBox18.TabStop = False
        '
        'TADef
        '
        Me.TADef.Location = New System.Drawing.Point(38, 75)
        Me.TADef.Name = "TADef"
        Me.TADef.ReadOnly = True
        Me.TADef.Size = New System.Drawing.Size(115, 20)
        Me.TADef.TabIndex = 30
        Me.TADef.Text = "0"
        Me.TADef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TAtt
        '
        Me.TAtt.Location = New System.Drawing.Point(38, 20)
        Me.TAtt.Name = "TAtt"
        Me.TAtt.ReadOnly = True
        Me.TAtt.Size = New System.Drawing.Size(115, 20)
        Me.TAtt.TabIndex = 27
        Me.TAtt.Text = "0"
        Me.TAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(6, 75)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox19.TabIndex = 29
        Me.PictureBox19.TabStop = False
        '
        'TDef
        '
        Me.TDef.Location = New System.Drawing.Point(38, 49)
        Me.TDef.Name = "TDef"
        Me.TDef.ReadOnly = True
        Me.TDef.Size = New System.Drawing.Size(115, 20)
        Me.TDef.TabIndex = 28
        Me.TDef.Text = "0"
        Me.TDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.PictureBox20)
        Me.GroupBox4.Controls.Add(Me.TCarry)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 184)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(231, 100)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sonstiges"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "(Ressourcen Tragen)"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox20.TabIndex = 28
        Me.PictureBox20.TabStop = False
        '
        'TCarry
        '
        Me.TCarry.Location = New System.Drawing.Point(38, 20)
        Me.TCarry.Name = "TCarry"
        Me.TCarry.ReadOnly = True
        Me.TCarry.Size = New System.Drawing.Size(115, 20)
        Me.TCarry.TabIndex = 29
        Me.TCarry.Text = "0"
        Me.TCarry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TBuildTime1)
        Me.GroupBox5.Location = New System.Drawing.Point(267, 184)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(518, 100)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Bauzeit Kaserne (Stufe 25)"
        '
        'TBuildTime1
        '
        Me.TBuildTime1.AutoSize = True
        Me.TBuildTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBuildTime1.Location = New System.Drawing.Point(169, 39)
        Me.TBuildTime1.Name = "TBuildTime1"
        Me.TBuildTime1.Size = New System.Drawing.Size(204, 24)
        Me.TBuildTime1.TabIndex = 33
        Me.TBuildTime1.Text = "noch nicht errechnet"
        Me.TBuildTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 538)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "(c) 2009 by Alexander Quanoza"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 556)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(254, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "All grafics are from the browsergame die-staemme.de"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(647, 538)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(141, 13)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "visit us @ dstools.zallerio.net"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TBuildTime2)
        Me.GroupBox6.Location = New System.Drawing.Point(267, 305)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(518, 100)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Bauzeit Stall (Stufe 20)"
        '
        'TBuildTime2
        '
        Me.TBuildTime2.AutoSize = True
        Me.TBuildTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBuildTime2.Location = New System.Drawing.Point(169, 39)
        Me.TBuildTime2.Name = "TBuildTime2"
        Me.TBuildTime2.Size = New System.Drawing.Size(204, 24)
        Me.TBuildTime2.TabIndex = 33
        Me.TBuildTime2.Text = "noch nicht errechnet"
        Me.TBuildTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TBuildTime3)
        Me.GroupBox7.Location = New System.Drawing.Point(267, 420)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(518, 100)
        Me.GroupBox7.TabIndex = 34
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Bauzeit Werkstatt (Stufe 15)"
        '
        'TBuildTime3
        '
        Me.TBuildTime3.AutoSize = True
        Me.TBuildTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBuildTime3.Location = New System.Drawing.Point(169, 39)
        Me.TBuildTime3.Name = "TBuildTime3"
        Me.TBuildTime3.Size = New System.Drawing.Size(204, 24)
        Me.TBuildTime3.TabIndex = 33
        Me.TBuildTime3.Text = "noch nicht errechnet"
        Me.TBuildTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TRating)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 290)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(231, 230)
        Me.GroupBox8.TabIndex = 35
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Bewertung"
        '
        'TRating
        '
        Me.TRating.Location = New System.Drawing.Point(6, 19)
        Me.TRating.Multiline = True
        Me.TRating.Name = "TRating"
        Me.TRating.ReadOnly = True
        Me.TRating.Size = New System.Drawing.Size(219, 205)
        Me.TRating.TabIndex = 0
        '
        'CreditsToolStripMenuItem
        '
        Me.CreditsToolStripMenuItem.Name = "CreditsToolStripMenuItem"
        Me.CreditsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CreditsToolStripMenuItem.Text = "Credits"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 584)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "dstools.zallerio.net - UnitCalc V2"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSnob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitAxe As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitSword As System.Windows.Forms.TextBox
    Friend WithEvents TUnitSpear As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitHeavy As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitMarcher As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitLight As System.Windows.Forms.TextBox
    Friend WithEvents TUnitSpy As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitArcher As System.Windows.Forms.TextBox
    Friend WithEvents TUnitKnight As System.Windows.Forms.TextBox
    Friend WithEvents TUnitSnob As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSnob As System.Windows.Forms.PictureBox
    Friend WithEvents TUnitCatapult As System.Windows.Forms.TextBox
    Friend WithEvents TUnitRam As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TCostIron As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents TCostStone As System.Windows.Forms.TextBox
    Friend WithEvents TCostPeople As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents TCostWood As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TCDef As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents TADef As System.Windows.Forms.TextBox
    Friend WithEvents TAtt As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents TDef As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents TCarry As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TBuildTime1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TBuildTime2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TBuildTime3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TRating As System.Windows.Forms.TextBox
    Friend WithEvents CreditsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
