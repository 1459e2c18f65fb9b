<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Question_Box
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Question_Box))
        Me.Filer = New System.Windows.Forms.Label
        Me.LicNum = New System.Windows.Forms.Label
        Me.MemNum = New System.Windows.Forms.Label
        Me.RegName = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Sci_Cat_Butt = New System.Windows.Forms.Button
        Me.Surv_Cat_Butt = New System.Windows.Forms.Button
        Me.Mus_Cat_Butt = New System.Windows.Forms.Button
        Me.Enum_Music = New System.Windows.Forms.Label
        Me.Enum_Sci = New System.Windows.Forms.Label
        Me.Rid_Cat_Butt = New System.Windows.Forms.Button
        Me.Enum_Movie = New System.Windows.Forms.Label
        Me.Enum_Rid = New System.Windows.Forms.Label
        Me.Game_Cat_Butt = New System.Windows.Forms.Button
        Me.His_Cat_Butt = New System.Windows.Forms.Button
        Me.Mat_Cat_Butt = New System.Windows.Forms.Button
        Me.Lit_Cat_Butt = New System.Windows.Forms.Button
        Me.Mov_Cat_Butt = New System.Windows.Forms.Button
        Me.Comp_Cat_Butt = New System.Windows.Forms.Button
        Me.Enum_Surv = New System.Windows.Forms.Label
        Me.Enum_Lit = New System.Windows.Forms.Label
        Me.Enum_History = New System.Windows.Forms.Label
        Me.Enum_Game = New System.Windows.Forms.Label
        Me.Enum_Comp = New System.Windows.Forms.Label
        Me.Enum_Math = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.User_Answer = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Gift_Left = New System.Windows.Forms.TextBox
        Me.Gift_Used = New System.Windows.Forms.TextBox
        Me.Wro_Ans = New System.Windows.Forms.TextBox
        Me.cor_Ans = New System.Windows.Forms.TextBox
        Me.QB = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.update_it = New System.Windows.Forms.Button
        Me.Suggest_Butt = New System.Windows.Forms.Button
        Me.Submit_Score_Butt = New System.Windows.Forms.Button
        Me.About_TM_Butt = New System.Windows.Forms.Button
        Me.Exit_App_Butt = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.QA = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BonusBank = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Countdown = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Game_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Filer
        '
        Me.Filer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filer.Location = New System.Drawing.Point(1305, 8)
        Me.Filer.Name = "Filer"
        Me.Filer.Size = New System.Drawing.Size(95, 39)
        Me.Filer.TabIndex = 13
        Me.Filer.Text = "A"
        Me.Filer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LicNum
        '
        Me.LicNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNum.Location = New System.Drawing.Point(1217, 8)
        Me.LicNum.Name = "LicNum"
        Me.LicNum.Size = New System.Drawing.Size(95, 39)
        Me.LicNum.TabIndex = 12
        Me.LicNum.Text = "A"
        Me.LicNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MemNum
        '
        Me.MemNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemNum.Location = New System.Drawing.Point(1116, 8)
        Me.MemNum.Name = "MemNum"
        Me.MemNum.Size = New System.Drawing.Size(95, 39)
        Me.MemNum.TabIndex = 11
        Me.MemNum.Text = "A"
        Me.MemNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegName
        '
        Me.RegName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegName.Location = New System.Drawing.Point(1015, 8)
        Me.RegName.Name = "RegName"
        Me.RegName.Size = New System.Drawing.Size(95, 39)
        Me.RegName.TabIndex = 10
        Me.RegName.Text = "A"
        Me.RegName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(17, 68)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(861, 75)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(866, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Sci_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Surv_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Mus_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Enum_Music)
        Me.GroupBox1.Controls.Add(Me.Enum_Sci)
        Me.GroupBox1.Controls.Add(Me.Rid_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Enum_Movie)
        Me.GroupBox1.Controls.Add(Me.Enum_Rid)
        Me.GroupBox1.Controls.Add(Me.Game_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.His_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Mat_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Lit_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Mov_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Comp_Cat_Butt)
        Me.GroupBox1.Controls.Add(Me.Enum_Surv)
        Me.GroupBox1.Controls.Add(Me.Enum_Lit)
        Me.GroupBox1.Controls.Add(Me.Enum_History)
        Me.GroupBox1.Controls.Add(Me.Enum_Game)
        Me.GroupBox1.Controls.Add(Me.Enum_Comp)
        Me.GroupBox1.Controls.Add(Me.Enum_Math)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox1.Location = New System.Drawing.Point(17, 149)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(292, 299)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a Category:"
        '
        'Sci_Cat_Butt
        '
        Me.Sci_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Sci_Cat_Butt.BackgroundImage = CType(resources.GetObject("Sci_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Sci_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Sci_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sci_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Sci_Cat_Butt.Location = New System.Drawing.Point(11, 242)
        Me.Sci_Cat_Butt.Name = "Sci_Cat_Butt"
        Me.Sci_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Sci_Cat_Butt.TabIndex = 7
        Me.Sci_Cat_Butt.Text = "SCIENCE"
        Me.Sci_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Surv_Cat_Butt
        '
        Me.Surv_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Surv_Cat_Butt.BackgroundImage = CType(resources.GetObject("Surv_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Surv_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Surv_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Surv_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Surv_Cat_Butt.Location = New System.Drawing.Point(150, 242)
        Me.Surv_Cat_Butt.Name = "Surv_Cat_Butt"
        Me.Surv_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Surv_Cat_Butt.TabIndex = 4
        Me.Surv_Cat_Butt.Text = "SURVIVAL"
        Me.Surv_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Mus_Cat_Butt
        '
        Me.Mus_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Mus_Cat_Butt.BackgroundImage = CType(resources.GetObject("Mus_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Mus_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mus_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mus_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Mus_Cat_Butt.Location = New System.Drawing.Point(11, 185)
        Me.Mus_Cat_Butt.Name = "Mus_Cat_Butt"
        Me.Mus_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Mus_Cat_Butt.TabIndex = 9
        Me.Mus_Cat_Butt.Text = "MUSIC"
        Me.Mus_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Enum_Music
        '
        Me.Enum_Music.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Music.Location = New System.Drawing.Point(58, 220)
        Me.Enum_Music.Name = "Enum_Music"
        Me.Enum_Music.Size = New System.Drawing.Size(33, 28)
        Me.Enum_Music.TabIndex = 44
        Me.Enum_Music.Text = "2"
        Me.Enum_Music.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_Sci
        '
        Me.Enum_Sci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Sci.Location = New System.Drawing.Point(58, 270)
        Me.Enum_Sci.Name = "Enum_Sci"
        Me.Enum_Sci.Size = New System.Drawing.Size(33, 26)
        Me.Enum_Sci.TabIndex = 47
        Me.Enum_Sci.Text = "2"
        Me.Enum_Sci.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rid_Cat_Butt
        '
        Me.Rid_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Rid_Cat_Butt.BackgroundImage = CType(resources.GetObject("Rid_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Rid_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Rid_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rid_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Rid_Cat_Butt.Location = New System.Drawing.Point(150, 185)
        Me.Rid_Cat_Butt.Name = "Rid_Cat_Butt"
        Me.Rid_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Rid_Cat_Butt.TabIndex = 8
        Me.Rid_Cat_Butt.Text = "RIDDLES"
        Me.Rid_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Enum_Movie
        '
        Me.Enum_Movie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Movie.Location = New System.Drawing.Point(197, 166)
        Me.Enum_Movie.Name = "Enum_Movie"
        Me.Enum_Movie.Size = New System.Drawing.Size(33, 16)
        Me.Enum_Movie.TabIndex = 39
        Me.Enum_Movie.Text = "2"
        Me.Enum_Movie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_Rid
        '
        Me.Enum_Rid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Rid.Location = New System.Drawing.Point(197, 211)
        Me.Enum_Rid.Name = "Enum_Rid"
        Me.Enum_Rid.Size = New System.Drawing.Size(33, 35)
        Me.Enum_Rid.TabIndex = 45
        Me.Enum_Rid.Text = "2"
        Me.Enum_Rid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Game_Cat_Butt
        '
        Me.Game_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Game_Cat_Butt.BackgroundImage = CType(resources.GetObject("Game_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Game_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Game_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Game_Cat_Butt.Location = New System.Drawing.Point(150, 20)
        Me.Game_Cat_Butt.Name = "Game_Cat_Butt"
        Me.Game_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Game_Cat_Butt.TabIndex = 6
        Me.Game_Cat_Butt.Text = "GAMES"
        Me.Game_Cat_Butt.UseVisualStyleBackColor = False
        '
        'His_Cat_Butt
        '
        Me.His_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.His_Cat_Butt.BackgroundImage = CType(resources.GetObject("His_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.His_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.His_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.His_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.His_Cat_Butt.Location = New System.Drawing.Point(11, 70)
        Me.His_Cat_Butt.Name = "His_Cat_Butt"
        Me.His_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.His_Cat_Butt.TabIndex = 5
        Me.His_Cat_Butt.Text = "HISTORY"
        Me.His_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Mat_Cat_Butt
        '
        Me.Mat_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Mat_Cat_Butt.BackgroundImage = CType(resources.GetObject("Mat_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Mat_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mat_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mat_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Mat_Cat_Butt.Location = New System.Drawing.Point(14, 127)
        Me.Mat_Cat_Butt.Name = "Mat_Cat_Butt"
        Me.Mat_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Mat_Cat_Butt.TabIndex = 3
        Me.Mat_Cat_Butt.Text = "MATHEMATICS"
        Me.Mat_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Lit_Cat_Butt
        '
        Me.Lit_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Lit_Cat_Butt.BackgroundImage = CType(resources.GetObject("Lit_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Lit_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Lit_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lit_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Lit_Cat_Butt.Location = New System.Drawing.Point(150, 70)
        Me.Lit_Cat_Butt.Name = "Lit_Cat_Butt"
        Me.Lit_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Lit_Cat_Butt.TabIndex = 2
        Me.Lit_Cat_Butt.Text = "LITERATURE"
        Me.Lit_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Mov_Cat_Butt
        '
        Me.Mov_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Mov_Cat_Butt.BackgroundImage = CType(resources.GetObject("Mov_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Mov_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mov_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mov_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Mov_Cat_Butt.Location = New System.Drawing.Point(150, 127)
        Me.Mov_Cat_Butt.Name = "Mov_Cat_Butt"
        Me.Mov_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Mov_Cat_Butt.TabIndex = 1
        Me.Mov_Cat_Butt.Text = "MOVIES"
        Me.Mov_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Comp_Cat_Butt
        '
        Me.Comp_Cat_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Comp_Cat_Butt.BackgroundImage = CType(resources.GetObject("Comp_Cat_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Comp_Cat_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Comp_Cat_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comp_Cat_Butt.ForeColor = System.Drawing.Color.Black
        Me.Comp_Cat_Butt.Location = New System.Drawing.Point(11, 19)
        Me.Comp_Cat_Butt.Name = "Comp_Cat_Butt"
        Me.Comp_Cat_Butt.Size = New System.Drawing.Size(133, 36)
        Me.Comp_Cat_Butt.TabIndex = 0
        Me.Comp_Cat_Butt.Text = "COMPUTERS"
        Me.Comp_Cat_Butt.UseVisualStyleBackColor = False
        '
        'Enum_Surv
        '
        Me.Enum_Surv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Surv.Location = New System.Drawing.Point(197, 270)
        Me.Enum_Surv.Name = "Enum_Surv"
        Me.Enum_Surv.Size = New System.Drawing.Size(33, 26)
        Me.Enum_Surv.TabIndex = 42
        Me.Enum_Surv.Text = "2"
        Me.Enum_Surv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_Lit
        '
        Me.Enum_Lit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Lit.Location = New System.Drawing.Point(197, 103)
        Me.Enum_Lit.Name = "Enum_Lit"
        Me.Enum_Lit.Size = New System.Drawing.Size(33, 21)
        Me.Enum_Lit.TabIndex = 40
        Me.Enum_Lit.Text = "2"
        Me.Enum_Lit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_History
        '
        Me.Enum_History.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_History.Location = New System.Drawing.Point(58, 102)
        Me.Enum_History.Name = "Enum_History"
        Me.Enum_History.Size = New System.Drawing.Size(33, 24)
        Me.Enum_History.TabIndex = 43
        Me.Enum_History.Text = "2"
        Me.Enum_History.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_Game
        '
        Me.Enum_Game.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Game.Location = New System.Drawing.Point(197, 51)
        Me.Enum_Game.Name = "Enum_Game"
        Me.Enum_Game.Size = New System.Drawing.Size(33, 20)
        Me.Enum_Game.TabIndex = 46
        Me.Enum_Game.Text = "2"
        Me.Enum_Game.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_Comp
        '
        Me.Enum_Comp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Comp.Location = New System.Drawing.Point(58, 51)
        Me.Enum_Comp.Name = "Enum_Comp"
        Me.Enum_Comp.Size = New System.Drawing.Size(33, 20)
        Me.Enum_Comp.TabIndex = 38
        Me.Enum_Comp.Text = "2"
        Me.Enum_Comp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Enum_Math
        '
        Me.Enum_Math.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enum_Math.Location = New System.Drawing.Point(58, 166)
        Me.Enum_Math.Name = "Enum_Math"
        Me.Enum_Math.Size = New System.Drawing.Size(33, 16)
        Me.Enum_Math.TabIndex = 41
        Me.Enum_Math.Text = "2"
        Me.Enum_Math.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.User_Answer)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Gift_Left)
        Me.GroupBox2.Controls.Add(Me.Gift_Used)
        Me.GroupBox2.Controls.Add(Me.Wro_Ans)
        Me.GroupBox2.Controls.Add(Me.cor_Ans)
        Me.GroupBox2.Controls.Add(Me.QB)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox2.Location = New System.Drawing.Point(315, 149)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(562, 296)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Question Area:"
        '
        'User_Answer
        '
        Me.User_Answer.BackColor = System.Drawing.SystemColors.InfoText
        Me.User_Answer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_Answer.ForeColor = System.Drawing.Color.Lime
        Me.User_Answer.Location = New System.Drawing.Point(13, 261)
        Me.User_Answer.Name = "User_Answer"
        Me.User_Answer.Size = New System.Drawing.Size(529, 29)
        Me.User_Answer.TabIndex = 33
        Me.User_Answer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(168, 237)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 21)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Your Answer:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gift_Left
        '
        Me.Gift_Left.BackColor = System.Drawing.SystemColors.InfoText
        Me.Gift_Left.Enabled = False
        Me.Gift_Left.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gift_Left.ForeColor = System.Drawing.Color.Lime
        Me.Gift_Left.Location = New System.Drawing.Point(465, 29)
        Me.Gift_Left.Name = "Gift_Left"
        Me.Gift_Left.Size = New System.Drawing.Size(49, 26)
        Me.Gift_Left.TabIndex = 30
        Me.Gift_Left.Text = "3"
        Me.Gift_Left.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gift_Used
        '
        Me.Gift_Used.BackColor = System.Drawing.SystemColors.InfoText
        Me.Gift_Used.Enabled = False
        Me.Gift_Used.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gift_Used.ForeColor = System.Drawing.Color.Lime
        Me.Gift_Used.Location = New System.Drawing.Point(377, 29)
        Me.Gift_Used.Name = "Gift_Used"
        Me.Gift_Used.Size = New System.Drawing.Size(49, 26)
        Me.Gift_Used.TabIndex = 29
        Me.Gift_Used.Text = "0"
        Me.Gift_Used.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wro_Ans
        '
        Me.Wro_Ans.BackColor = System.Drawing.SystemColors.InfoText
        Me.Wro_Ans.Enabled = False
        Me.Wro_Ans.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wro_Ans.ForeColor = System.Drawing.Color.Lime
        Me.Wro_Ans.Location = New System.Drawing.Point(290, 30)
        Me.Wro_Ans.Name = "Wro_Ans"
        Me.Wro_Ans.Size = New System.Drawing.Size(49, 26)
        Me.Wro_Ans.TabIndex = 28
        Me.Wro_Ans.Text = "0"
        Me.Wro_Ans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cor_Ans
        '
        Me.cor_Ans.BackColor = System.Drawing.SystemColors.InfoText
        Me.cor_Ans.Enabled = False
        Me.cor_Ans.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cor_Ans.ForeColor = System.Drawing.Color.Lime
        Me.cor_Ans.Location = New System.Drawing.Point(196, 30)
        Me.cor_Ans.Name = "cor_Ans"
        Me.cor_Ans.Size = New System.Drawing.Size(49, 26)
        Me.cor_Ans.TabIndex = 27
        Me.cor_Ans.Text = "0"
        Me.cor_Ans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB
        '
        Me.QB.BackColor = System.Drawing.SystemColors.InfoText
        Me.QB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB.ForeColor = System.Drawing.Color.Lime
        Me.QB.Location = New System.Drawing.Point(15, 60)
        Me.QB.Multiline = True
        Me.QB.Name = "QB"
        Me.QB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QB.Size = New System.Drawing.Size(527, 174)
        Me.QB.TabIndex = 22
        Me.QB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 21)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Your question is:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(193, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 21)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Your question is:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(449, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 21)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Gifts Left:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(357, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 21)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Gifts Used:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(278, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 21)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Wrong:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(187, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 21)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Correct:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.update_it)
        Me.GroupBox3.Controls.Add(Me.Suggest_Butt)
        Me.GroupBox3.Controls.Add(Me.Submit_Score_Butt)
        Me.GroupBox3.Controls.Add(Me.About_TM_Butt)
        Me.GroupBox3.Controls.Add(Me.Exit_App_Butt)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox3.Location = New System.Drawing.Point(43, 520)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(807, 61)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Commands:"
        '
        'update_it
        '
        Me.update_it.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.update_it.BackgroundImage = CType(resources.GetObject("update_it.BackgroundImage"), System.Drawing.Image)
        Me.update_it.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.update_it.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_it.ForeColor = System.Drawing.Color.Black
        Me.update_it.Location = New System.Drawing.Point(612, 16)
        Me.update_it.Name = "update_it"
        Me.update_it.Size = New System.Drawing.Size(183, 36)
        Me.update_it.TabIndex = 14
        Me.update_it.Text = "Check for Updates"
        Me.update_it.UseVisualStyleBackColor = False
        '
        'Suggest_Butt
        '
        Me.Suggest_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Suggest_Butt.BackgroundImage = CType(resources.GetObject("Suggest_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Suggest_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Suggest_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suggest_Butt.ForeColor = System.Drawing.Color.Black
        Me.Suggest_Butt.Location = New System.Drawing.Point(434, 16)
        Me.Suggest_Butt.Name = "Suggest_Butt"
        Me.Suggest_Butt.Size = New System.Drawing.Size(172, 36)
        Me.Suggest_Butt.TabIndex = 13
        Me.Suggest_Butt.Text = "Make a Suggestion"
        Me.Suggest_Butt.UseVisualStyleBackColor = False
        '
        'Submit_Score_Butt
        '
        Me.Submit_Score_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Submit_Score_Butt.BackgroundImage = CType(resources.GetObject("Submit_Score_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Submit_Score_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Submit_Score_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Submit_Score_Butt.ForeColor = System.Drawing.Color.Black
        Me.Submit_Score_Butt.Location = New System.Drawing.Point(310, 16)
        Me.Submit_Score_Butt.Name = "Submit_Score_Butt"
        Me.Submit_Score_Butt.Size = New System.Drawing.Size(118, 36)
        Me.Submit_Score_Butt.TabIndex = 12
        Me.Submit_Score_Butt.Text = "Submit Score"
        Me.Submit_Score_Butt.UseVisualStyleBackColor = False
        '
        'About_TM_Butt
        '
        Me.About_TM_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.About_TM_Butt.BackgroundImage = CType(resources.GetObject("About_TM_Butt.BackgroundImage"), System.Drawing.Image)
        Me.About_TM_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.About_TM_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.About_TM_Butt.ForeColor = System.Drawing.Color.Black
        Me.About_TM_Butt.Location = New System.Drawing.Point(186, 16)
        Me.About_TM_Butt.Name = "About_TM_Butt"
        Me.About_TM_Butt.Size = New System.Drawing.Size(118, 36)
        Me.About_TM_Butt.TabIndex = 11
        Me.About_TM_Butt.Text = "About "
        Me.About_TM_Butt.UseVisualStyleBackColor = False
        '
        'Exit_App_Butt
        '
        Me.Exit_App_Butt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Exit_App_Butt.BackgroundImage = CType(resources.GetObject("Exit_App_Butt.BackgroundImage"), System.Drawing.Image)
        Me.Exit_App_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Exit_App_Butt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exit_App_Butt.ForeColor = System.Drawing.Color.Black
        Me.Exit_App_Butt.Location = New System.Drawing.Point(11, 16)
        Me.Exit_App_Butt.Name = "Exit_App_Butt"
        Me.Exit_App_Butt.Size = New System.Drawing.Size(169, 36)
        Me.Exit_App_Butt.TabIndex = 10
        Me.Exit_App_Butt.Text = "Exit Trivia Monster"
        Me.Exit_App_Butt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 496)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 21)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Questions Answered: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QA
        '
        Me.QA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QA.Location = New System.Drawing.Point(195, 496)
        Me.QA.Name = "QA"
        Me.QA.Size = New System.Drawing.Size(55, 21)
        Me.QA.TabIndex = 21
        Me.QA.Text = "0"
        Me.QA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(243, 496)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 21)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "of  20"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BonusBank
        '
        Me.BonusBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BonusBank.Location = New System.Drawing.Point(780, 496)
        Me.BonusBank.Name = "BonusBank"
        Me.BonusBank.Size = New System.Drawing.Size(68, 21)
        Me.BonusBank.TabIndex = 24
        Me.BonusBank.Text = "0"
        Me.BonusBank.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(624, 496)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 21)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Bonus Time Bank:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 451)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(866, 45)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "PRESS THE ""ENTER"" BUTTON TO CHECK YOUR ANSWER. PLEASE USE LOWER CASE LETTERS. ALL" & _
            " ANSWERS ARE LOWER CASE. GAME IS CASE SENSITIVE."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1750
        '
        'Countdown
        '
        Me.Countdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Countdown.Location = New System.Drawing.Point(467, 496)
        Me.Countdown.Name = "Countdown"
        Me.Countdown.Size = New System.Drawing.Size(43, 21)
        Me.Countdown.TabIndex = 36
        Me.Countdown.Text = "25"
        Me.Countdown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(304, 496)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 21)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Time left on question:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(516, 496)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 21)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "seconds"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Game_Timer
        '
        Me.Game_Timer.Interval = 1000
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 593)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(866, 38)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "PLEASE SIGN UP AS A MEMBER BY PURCHASING YOUR MONTHLY MEMBERSHIP AT OUR WEBSITE. T" & _
            "HANKS FOR PLAYING."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Question_Box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(889, 640)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Countdown)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BonusBank)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.QA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Filer)
        Me.Controls.Add(Me.LicNum)
        Me.Controls.Add(Me.MemNum)
        Me.Controls.Add(Me.RegName)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Lime
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Question_Box"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Question_Box"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Filer As System.Windows.Forms.Label
    Friend WithEvents LicNum As System.Windows.Forms.Label
    Friend WithEvents MemNum As System.Windows.Forms.Label
    Friend WithEvents RegName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents QA As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Mus_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Rid_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Sci_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Game_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents His_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Surv_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Mat_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Lit_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Mov_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Comp_Cat_Butt As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents QB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Suggest_Butt As System.Windows.Forms.Button
    Friend WithEvents Submit_Score_Butt As System.Windows.Forms.Button
    Friend WithEvents About_TM_Butt As System.Windows.Forms.Button
    Friend WithEvents Exit_App_Butt As System.Windows.Forms.Button
    Friend WithEvents BonusBank As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Gift_Left As System.Windows.Forms.TextBox
    Friend WithEvents Gift_Used As System.Windows.Forms.TextBox
    Friend WithEvents Wro_Ans As System.Windows.Forms.TextBox
    Friend WithEvents cor_Ans As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents User_Answer As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Countdown As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Game_Timer As System.Windows.Forms.Timer
    Friend WithEvents Enum_Comp As System.Windows.Forms.Label
    Friend WithEvents Enum_Movie As System.Windows.Forms.Label
    Friend WithEvents Enum_Lit As System.Windows.Forms.Label
    Friend WithEvents Enum_Math As System.Windows.Forms.Label
    Friend WithEvents Enum_Rid As System.Windows.Forms.Label
    Friend WithEvents Enum_Music As System.Windows.Forms.Label
    Friend WithEvents Enum_History As System.Windows.Forms.Label
    Friend WithEvents Enum_Surv As System.Windows.Forms.Label
    Friend WithEvents Enum_Game As System.Windows.Forms.Label
    Friend WithEvents Enum_Sci As System.Windows.Forms.Label
    Friend WithEvents update_it As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
