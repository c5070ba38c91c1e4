Partial Class FormMenu
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMenu))
        Me.LabelExit = New System.Windows.Forms.Label()
        Me.LabelNewGame = New System.Windows.Forms.Label()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.LabelContinueGame = New System.Windows.Forms.Label()
        Me.LabelAbout = New System.Windows.Forms.Label()
        Me.PanelAbout = New System.Windows.Forms.Panel()
        Me.LabelFrench = New System.Windows.Forms.Label()
        Me.LabelItalian = New System.Windows.Forms.Label()
        Me.LabelKerstin = New System.Windows.Forms.Label()
        Me.LabelAuthor = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelMail = New System.Windows.Forms.Label()
        Me.LabelWeb = New System.Windows.Forms.Label()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelManyThanks = New System.Windows.Forms.Label()
        Me.LabelProgrammingLanguage = New System.Windows.Forms.Label()
        Me.LabelLicense = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelAboutBack = New System.Windows.Forms.Label()
        Me.LabelKatja = New System.Windows.Forms.Label()
        Me.PanelNewGame = New System.Windows.Forms.Panel()
        Me.LabelAttributes = New System.Windows.Forms.Label()
        Me.LabelComputerAttributes = New System.Windows.Forms.Label()
        Me.LabelDifficultyLevel5 = New System.Windows.Forms.Label()
        Me.LabelDifficultyLevel4 = New System.Windows.Forms.Label()
        Me.LabelDifficultyLevel3 = New System.Windows.Forms.Label()
        Me.LabelDifficultyLevel2 = New System.Windows.Forms.Label()
        Me.LabelDifficultyLevel1 = New System.Windows.Forms.Label()
        Me.LabelDifficultyLevel = New System.Windows.Forms.Label()
        Me.PictureBoxField = New System.Windows.Forms.PictureBox()
        Me.LabelEnterRedPlayerName = New System.Windows.Forms.Label()
        Me.LabelEnterBluePlayerName = New System.Windows.Forms.Label()
        Me.LabelGameMode = New System.Windows.Forms.Label()
        Me.PictureBoxRedPlayer = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField2 = New System.Windows.Forms.PictureBox()
        Me.LabelVs = New System.Windows.Forms.Label()
        Me.PictureBoxNewGameField7 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField6 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBluePlayer = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField10 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField8 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNewGameField1 = New System.Windows.Forms.PictureBox()
        Me.LabelNewGameBack = New System.Windows.Forms.Label()
        Me.PictureBoxNewGameField9 = New System.Windows.Forms.PictureBox()
        Me.TextBoxRedPlayerName = New System.Windows.Forms.TextBox()
        Me.TextBoxBluePlayerName = New System.Windows.Forms.TextBox()
        Me.LabelPlay = New System.Windows.Forms.Label()
        Me.LabelFieldNumber = New System.Windows.Forms.Label()
        Me.PanelWait = New System.Windows.Forms.Panel()
        Me.PictureBoxWait7 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait6 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait10 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait9 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait8 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWait3 = New System.Windows.Forms.PictureBox()
        Me.LabelCreatingField = New System.Windows.Forms.Label()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.PanelLanguage = New System.Windows.Forms.Panel()
        Me.LabelItaliano = New System.Windows.Forms.Label()
        Me.LabelDeutsch = New System.Windows.Forms.Label()
        Me.LabelEnglish = New System.Windows.Forms.Label()
        Me.LabelFrancais = New System.Windows.Forms.Label()
        Me.TimerDelay = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContinueGame = New System.Windows.Forms.Panel()
        Me.LabelDelete = New System.Windows.Forms.Label()
        Me.LabelSavedGames = New System.Windows.Forms.Label()
        Me.LabelNoSavedGames = New System.Windows.Forms.Label()
        Me.LabelDeleteGame4 = New System.Windows.Forms.Label()
        Me.LabelDeleteGame3 = New System.Windows.Forms.Label()
        Me.LabelDeleteGame2 = New System.Windows.Forms.Label()
        Me.LabelDeleteGame1 = New System.Windows.Forms.Label()
        Me.LabelSavedGame4 = New System.Windows.Forms.Label()
        Me.LabelSavedGame3 = New System.Windows.Forms.Label()
        Me.LabelSavedGame2 = New System.Windows.Forms.Label()
        Me.LabelContinueGameBack = New System.Windows.Forms.Label()
        Me.LabelSavedGame1 = New System.Windows.Forms.Label()
        Me.PictureBoxWeb = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelMenu.SuspendLayout
        Me.PanelAbout.SuspendLayout
        CType(Me.PictureBoxLogo,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelNewGame.SuspendLayout
        CType(Me.PictureBoxField,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxRedPlayer,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxBluePlayer,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxNewGameField9,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelWait.SuspendLayout
        CType(Me.PictureBoxWait7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxWait3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelLanguage.SuspendLayout
        Me.PanelContinueGame.SuspendLayout
        CType(Me.PictureBoxWeb,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'LabelExit
        '
        Me.LabelExit.BackColor = System.Drawing.Color.Transparent
        Me.LabelExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelExit.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelExit.ForeColor = System.Drawing.Color.White
        Me.LabelExit.Location = New System.Drawing.Point(10, 192)
        Me.LabelExit.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelExit.Name = "LabelExit"
        Me.LabelExit.Size = New System.Drawing.Size(380, 40)
        Me.LabelExit.TabIndex = 0
        Me.LabelExit.Text = "[EXIT]"
        Me.LabelExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNewGame
        '
        Me.LabelNewGame.BackColor = System.Drawing.Color.Transparent
        Me.LabelNewGame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelNewGame.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelNewGame.ForeColor = System.Drawing.Color.White
        Me.LabelNewGame.Location = New System.Drawing.Point(10, 18)
        Me.LabelNewGame.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNewGame.Name = "LabelNewGame"
        Me.LabelNewGame.Size = New System.Drawing.Size(380, 40)
        Me.LabelNewGame.TabIndex = 1
        Me.LabelNewGame.Text = "[NEW GAME]"
        Me.LabelNewGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelMenu
        '
        Me.PanelMenu.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelMenu.BackgroundImage = CType(resources.GetObject("PanelMenu.BackgroundImage"),System.Drawing.Image)
        Me.PanelMenu.Controls.Add(Me.LabelContinueGame)
        Me.PanelMenu.Controls.Add(Me.LabelAbout)
        Me.PanelMenu.Controls.Add(Me.LabelNewGame)
        Me.PanelMenu.Controls.Add(Me.LabelExit)
        Me.PanelMenu.Location = New System.Drawing.Point(375, 225)
        Me.PanelMenu.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(400, 250)
        Me.PanelMenu.TabIndex = 2
        Me.PanelMenu.Visible = false
        '
        'LabelContinueGame
        '
        Me.LabelContinueGame.BackColor = System.Drawing.Color.Transparent
        Me.LabelContinueGame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelContinueGame.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelContinueGame.ForeColor = System.Drawing.Color.White
        Me.LabelContinueGame.Location = New System.Drawing.Point(10, 76)
        Me.LabelContinueGame.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelContinueGame.Name = "LabelContinueGame"
        Me.LabelContinueGame.Size = New System.Drawing.Size(380, 40)
        Me.LabelContinueGame.TabIndex = 3
        Me.LabelContinueGame.Text = "[CONTINUE GAME]"
        Me.LabelContinueGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAbout
        '
        Me.LabelAbout.BackColor = System.Drawing.Color.Transparent
        Me.LabelAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelAbout.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelAbout.ForeColor = System.Drawing.Color.White
        Me.LabelAbout.Location = New System.Drawing.Point(10, 134)
        Me.LabelAbout.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.Size = New System.Drawing.Size(380, 40)
        Me.LabelAbout.TabIndex = 2
        Me.LabelAbout.Text = "[ABOUT RENMELIX]"
        Me.LabelAbout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAbout
        '
        Me.PanelAbout.BackColor = System.Drawing.Color.Transparent
        Me.PanelAbout.BackgroundImage = CType(resources.GetObject("PanelAbout.BackgroundImage"),System.Drawing.Image)
        Me.PanelAbout.Controls.Add(Me.LabelFrench)
        Me.PanelAbout.Controls.Add(Me.LabelItalian)
        Me.PanelAbout.Controls.Add(Me.LabelKerstin)
        Me.PanelAbout.Controls.Add(Me.LabelAuthor)
        Me.PanelAbout.Controls.Add(Me.Label1)
        Me.PanelAbout.Controls.Add(Me.LabelMail)
        Me.PanelAbout.Controls.Add(Me.LabelWeb)
        Me.PanelAbout.Controls.Add(Me.PictureBoxLogo)
        Me.PanelAbout.Controls.Add(Me.LabelVersion)
        Me.PanelAbout.Controls.Add(Me.LabelManyThanks)
        Me.PanelAbout.Controls.Add(Me.LabelProgrammingLanguage)
        Me.PanelAbout.Controls.Add(Me.LabelLicense)
        Me.PanelAbout.Controls.Add(Me.LabelCopyright)
        Me.PanelAbout.Controls.Add(Me.LabelAboutBack)
        Me.PanelAbout.Controls.Add(Me.LabelKatja)
        Me.PanelAbout.Location = New System.Drawing.Point(800, 250)
        Me.PanelAbout.Name = "PanelAbout"
        Me.PanelAbout.Size = New System.Drawing.Size(400, 250)
        Me.PanelAbout.TabIndex = 3
        Me.PanelAbout.Visible = false
        '
        'LabelFrench
        '
        Me.LabelFrench.BackColor = System.Drawing.Color.Transparent
        Me.LabelFrench.Font = New System.Drawing.Font("Arial", 8!)
        Me.LabelFrench.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.LabelFrench.Location = New System.Drawing.Point(210, 115)
        Me.LabelFrench.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelFrench.Name = "LabelFrench"
        Me.LabelFrench.Size = New System.Drawing.Size(180, 20)
        Me.LabelFrench.TabIndex = 29
        Me.LabelFrench.Text = "Französische Übersetzung"
        Me.LabelFrench.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelItalian
        '
        Me.LabelItalian.BackColor = System.Drawing.Color.Transparent
        Me.LabelItalian.Font = New System.Drawing.Font("Arial", 8!)
        Me.LabelItalian.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.LabelItalian.Location = New System.Drawing.Point(210, 135)
        Me.LabelItalian.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelItalian.Name = "LabelItalian"
        Me.LabelItalian.Size = New System.Drawing.Size(180, 20)
        Me.LabelItalian.TabIndex = 28
        Me.LabelItalian.Text = "Italienische Übersetzung"
        Me.LabelItalian.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKerstin
        '
        Me.LabelKerstin.BackColor = System.Drawing.Color.Transparent
        Me.LabelKerstin.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelKerstin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.LabelKerstin.Location = New System.Drawing.Point(10, 135)
        Me.LabelKerstin.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKerstin.Name = "LabelKerstin"
        Me.LabelKerstin.Size = New System.Drawing.Size(180, 20)
        Me.LabelKerstin.TabIndex = 26
        Me.LabelKerstin.Text = "Anna"
        Me.LabelKerstin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelAuthor
        '
        Me.LabelAuthor.BackColor = System.Drawing.Color.Transparent
        Me.LabelAuthor.Font = New System.Drawing.Font("Arial", 8!)
        Me.LabelAuthor.ForeColor = System.Drawing.Color.White
        Me.LabelAuthor.Location = New System.Drawing.Point(10, 50)
        Me.LabelAuthor.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAuthor.Name = "LabelAuthor"
        Me.LabelAuthor.Size = New System.Drawing.Size(50, 20)
        Me.LabelAuthor.TabIndex = 5
        Me.LabelAuthor.Text = "[Author:]"
        Me.LabelAuthor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label1.Location = New System.Drawing.Point(50, 50)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 20)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Tom ""tinker"" Holloway"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMail
        '
        Me.LabelMail.AutoSize = true
        Me.LabelMail.BackColor = System.Drawing.Color.Transparent
        Me.LabelMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelMail.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelMail.ForeColor = System.Drawing.Color.Yellow
        Me.LabelMail.Location = New System.Drawing.Point(210, 73)
        Me.LabelMail.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMail.Name = "LabelMail"
        Me.LabelMail.Size = New System.Drawing.Size(122, 14)
        Me.LabelMail.TabIndex = 24
        Me.LabelMail.Text = "tinker@mail.example"
        Me.LabelMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelWeb
        '
        Me.LabelWeb.AutoSize = true
        Me.LabelWeb.BackColor = System.Drawing.Color.Transparent
        Me.LabelWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelWeb.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.LabelWeb.ForeColor = System.Drawing.Color.Yellow
        Me.LabelWeb.Location = New System.Drawing.Point(210, 52)
        Me.LabelWeb.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelWeb.Name = "LabelWeb"
        Me.LabelWeb.Size = New System.Drawing.Size(158, 16)
        Me.LabelWeb.TabIndex = 23
        Me.LabelWeb.Text = "tinker-projects.example"
        Me.LabelWeb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Image = CType(resources.GetObject("PictureBoxLogo.Image"),System.Drawing.Image)
        Me.PictureBoxLogo.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(180, 43)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxLogo.TabIndex = 22
        Me.PictureBoxLogo.TabStop = false
        '
        'LabelVersion
        '
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelVersion.ForeColor = System.Drawing.Color.White
        Me.LabelVersion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelVersion.Location = New System.Drawing.Point(210, 10)
        Me.LabelVersion.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(180, 20)
        Me.LabelVersion.TabIndex = 10
        Me.LabelVersion.Text = "v1.0.1 (2010-08-18)"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelManyThanks
        '
        Me.LabelManyThanks.BackColor = System.Drawing.Color.Transparent
        Me.LabelManyThanks.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelManyThanks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.LabelManyThanks.Location = New System.Drawing.Point(10, 95)
        Me.LabelManyThanks.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelManyThanks.Name = "LabelManyThanks"
        Me.LabelManyThanks.Size = New System.Drawing.Size(380, 20)
        Me.LabelManyThanks.TabIndex = 8
        Me.LabelManyThanks.Text = "Many thanks to"
        Me.LabelManyThanks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelProgrammingLanguage
        '
        Me.LabelProgrammingLanguage.BackColor = System.Drawing.Color.Transparent
        Me.LabelProgrammingLanguage.Font = New System.Drawing.Font("Arial", 8!)
        Me.LabelProgrammingLanguage.ForeColor = System.Drawing.Color.White
        Me.LabelProgrammingLanguage.Location = New System.Drawing.Point(10, 70)
        Me.LabelProgrammingLanguage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelProgrammingLanguage.Name = "LabelProgrammingLanguage"
        Me.LabelProgrammingLanguage.Size = New System.Drawing.Size(180, 20)
        Me.LabelProgrammingLanguage.TabIndex = 4
        Me.LabelProgrammingLanguage.Text = "[(written in VB 2008 Express)]"
        Me.LabelProgrammingLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLicense
        '
        Me.LabelLicense.BackColor = System.Drawing.Color.Transparent
        Me.LabelLicense.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelLicense.ForeColor = System.Drawing.Color.White
        Me.LabelLicense.Location = New System.Drawing.Point(210, 30)
        Me.LabelLicense.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelLicense.Name = "LabelLicense"
        Me.LabelLicense.Size = New System.Drawing.Size(180, 20)
        Me.LabelLicense.TabIndex = 3
        Me.LabelLicense.Text = "[License: Freeware]"
        Me.LabelLicense.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCopyright
        '
        Me.LabelCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelCopyright.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelCopyright.ForeColor = System.Drawing.Color.White
        Me.LabelCopyright.Location = New System.Drawing.Point(10, 170)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(380, 20)
        Me.LabelCopyright.TabIndex = 2
        Me.LabelCopyright.Text = "Renmelix © 2010 Tom ""tinker"" Holloway"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAboutBack
        '
        Me.LabelAboutBack.BackColor = System.Drawing.Color.Transparent
        Me.LabelAboutBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelAboutBack.Font = New System.Drawing.Font("Arial Black", 15!, System.Drawing.FontStyle.Bold)
        Me.LabelAboutBack.ForeColor = System.Drawing.Color.White
        Me.LabelAboutBack.Location = New System.Drawing.Point(10, 200)
        Me.LabelAboutBack.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAboutBack.Name = "LabelAboutBack"
        Me.LabelAboutBack.Size = New System.Drawing.Size(380, 40)
        Me.LabelAboutBack.TabIndex = 1
        Me.LabelAboutBack.Text = "[BACK]"
        Me.LabelAboutBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelKatja
        '
        Me.LabelKatja.BackColor = System.Drawing.Color.Transparent
        Me.LabelKatja.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelKatja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.LabelKatja.Location = New System.Drawing.Point(10, 115)
        Me.LabelKatja.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKatja.Name = "LabelKatja"
        Me.LabelKatja.Size = New System.Drawing.Size(180, 20)
        Me.LabelKatja.TabIndex = 27
        Me.LabelKatja.Text = "Lena"
        Me.LabelKatja.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelNewGame
        '
        Me.PanelNewGame.BackColor = System.Drawing.Color.Transparent
        Me.PanelNewGame.BackgroundImage = CType(resources.GetObject("PanelNewGame.BackgroundImage"),System.Drawing.Image)
        Me.PanelNewGame.Controls.Add(Me.LabelAttributes)
        Me.PanelNewGame.Controls.Add(Me.LabelComputerAttributes)
        Me.PanelNewGame.Controls.Add(Me.LabelDifficultyLevel5)
        Me.PanelNewGame.Controls.Add(Me.LabelDifficultyLevel4)
        Me.PanelNewGame.Controls.Add(Me.LabelDifficultyLevel3)
        Me.PanelNewGame.Controls.Add(Me.LabelDifficultyLevel2)
        Me.PanelNewGame.Controls.Add(Me.LabelDifficultyLevel1)
        Me.PanelNewGame.Controls.Add(Me.LabelDifficultyLevel)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxField)
        Me.PanelNewGame.Controls.Add(Me.LabelEnterRedPlayerName)
        Me.PanelNewGame.Controls.Add(Me.LabelEnterBluePlayerName)
        Me.PanelNewGame.Controls.Add(Me.LabelGameMode)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxRedPlayer)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField2)
        Me.PanelNewGame.Controls.Add(Me.LabelVs)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField7)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField6)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField5)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField4)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxBluePlayer)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField10)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField3)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField8)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField1)
        Me.PanelNewGame.Controls.Add(Me.LabelNewGameBack)
        Me.PanelNewGame.Controls.Add(Me.PictureBoxNewGameField9)
        Me.PanelNewGame.Controls.Add(Me.TextBoxRedPlayerName)
        Me.PanelNewGame.Controls.Add(Me.TextBoxBluePlayerName)
        Me.PanelNewGame.Controls.Add(Me.LabelPlay)
        Me.PanelNewGame.Controls.Add(Me.LabelFieldNumber)
        Me.PanelNewGame.Location = New System.Drawing.Point(800, 500)
        Me.PanelNewGame.Name = "PanelNewGame"
        Me.PanelNewGame.Size = New System.Drawing.Size(400, 250)
        Me.PanelNewGame.TabIndex = 5
        Me.PanelNewGame.Visible = false
        '
        'LabelAttributes
        '
        Me.LabelAttributes.BackColor = System.Drawing.Color.Transparent
        Me.LabelAttributes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelAttributes.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelAttributes.ForeColor = System.Drawing.Color.White
        Me.LabelAttributes.Location = New System.Drawing.Point(265, 136)
        Me.LabelAttributes.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAttributes.Name = "LabelAttributes"
        Me.LabelAttributes.Size = New System.Drawing.Size(125, 32)
        Me.LabelAttributes.TabIndex = 44
        Me.LabelAttributes.Text = "[defensive but cautious]"
        Me.LabelAttributes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelComputerAttributes
        '
        Me.LabelComputerAttributes.BackColor = System.Drawing.Color.Transparent
        Me.LabelComputerAttributes.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelComputerAttributes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelComputerAttributes.ForeColor = System.Drawing.Color.White
        Me.LabelComputerAttributes.Location = New System.Drawing.Point(265, 120)
        Me.LabelComputerAttributes.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelComputerAttributes.Name = "LabelComputerAttributes"
        Me.LabelComputerAttributes.Size = New System.Drawing.Size(125, 16)
        Me.LabelComputerAttributes.TabIndex = 43
        Me.LabelComputerAttributes.Text = "[Attributes:]"
        Me.LabelComputerAttributes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDifficultyLevel5
        '
        Me.LabelDifficultyLevel5.BackColor = System.Drawing.Color.Transparent
        Me.LabelDifficultyLevel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDifficultyLevel5.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel5.ForeColor = System.Drawing.Color.White
        Me.LabelDifficultyLevel5.Location = New System.Drawing.Point(110, 136)
        Me.LabelDifficultyLevel5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel5.Name = "LabelDifficultyLevel5"
        Me.LabelDifficultyLevel5.Size = New System.Drawing.Size(25, 32)
        Me.LabelDifficultyLevel5.TabIndex = 42
        Me.LabelDifficultyLevel5.Text = "5"
        Me.LabelDifficultyLevel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDifficultyLevel4
        '
        Me.LabelDifficultyLevel4.BackColor = System.Drawing.Color.Transparent
        Me.LabelDifficultyLevel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDifficultyLevel4.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel4.ForeColor = System.Drawing.Color.White
        Me.LabelDifficultyLevel4.Location = New System.Drawing.Point(85, 136)
        Me.LabelDifficultyLevel4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel4.Name = "LabelDifficultyLevel4"
        Me.LabelDifficultyLevel4.Size = New System.Drawing.Size(25, 28)
        Me.LabelDifficultyLevel4.TabIndex = 41
        Me.LabelDifficultyLevel4.Text = "4"
        Me.LabelDifficultyLevel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDifficultyLevel3
        '
        Me.LabelDifficultyLevel3.BackColor = System.Drawing.Color.Transparent
        Me.LabelDifficultyLevel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDifficultyLevel3.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel3.ForeColor = System.Drawing.Color.White
        Me.LabelDifficultyLevel3.Location = New System.Drawing.Point(60, 136)
        Me.LabelDifficultyLevel3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel3.Name = "LabelDifficultyLevel3"
        Me.LabelDifficultyLevel3.Size = New System.Drawing.Size(25, 24)
        Me.LabelDifficultyLevel3.TabIndex = 40
        Me.LabelDifficultyLevel3.Text = "3"
        Me.LabelDifficultyLevel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDifficultyLevel2
        '
        Me.LabelDifficultyLevel2.BackColor = System.Drawing.Color.Transparent
        Me.LabelDifficultyLevel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDifficultyLevel2.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel2.ForeColor = System.Drawing.Color.White
        Me.LabelDifficultyLevel2.Location = New System.Drawing.Point(35, 136)
        Me.LabelDifficultyLevel2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel2.Name = "LabelDifficultyLevel2"
        Me.LabelDifficultyLevel2.Size = New System.Drawing.Size(25, 20)
        Me.LabelDifficultyLevel2.TabIndex = 39
        Me.LabelDifficultyLevel2.Text = "2"
        Me.LabelDifficultyLevel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDifficultyLevel1
        '
        Me.LabelDifficultyLevel1.BackColor = System.Drawing.Color.Lime
        Me.LabelDifficultyLevel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelDifficultyLevel1.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel1.ForeColor = System.Drawing.Color.Black
        Me.LabelDifficultyLevel1.Location = New System.Drawing.Point(10, 136)
        Me.LabelDifficultyLevel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel1.Name = "LabelDifficultyLevel1"
        Me.LabelDifficultyLevel1.Size = New System.Drawing.Size(25, 16)
        Me.LabelDifficultyLevel1.TabIndex = 38
        Me.LabelDifficultyLevel1.Text = "1"
        Me.LabelDifficultyLevel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDifficultyLevel
        '
        Me.LabelDifficultyLevel.BackColor = System.Drawing.Color.Transparent
        Me.LabelDifficultyLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelDifficultyLevel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelDifficultyLevel.ForeColor = System.Drawing.Color.White
        Me.LabelDifficultyLevel.Location = New System.Drawing.Point(10, 120)
        Me.LabelDifficultyLevel.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDifficultyLevel.Name = "LabelDifficultyLevel"
        Me.LabelDifficultyLevel.Size = New System.Drawing.Size(125, 16)
        Me.LabelDifficultyLevel.TabIndex = 37
        Me.LabelDifficultyLevel.Text = "[Difficulty level:]"
        Me.LabelDifficultyLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxField
        '
        Me.PictureBoxField.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxField.Image = My.Resources.Resources.Field01
        Me.PictureBoxField.Location = New System.Drawing.Point(150, 120)
        Me.PictureBoxField.Name = "PictureBoxField"
        Me.PictureBoxField.Size = New System.Drawing.Size(100, 50)
        Me.PictureBoxField.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField.TabIndex = 36
        Me.PictureBoxField.TabStop = false
        '
        'LabelEnterRedPlayerName
        '
        Me.LabelEnterRedPlayerName.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnterRedPlayerName.Font = New System.Drawing.Font("Arial", 8!)
        Me.LabelEnterRedPlayerName.ForeColor = System.Drawing.Color.Yellow
        Me.LabelEnterRedPlayerName.Location = New System.Drawing.Point(220, 95)
        Me.LabelEnterRedPlayerName.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEnterRedPlayerName.Name = "LabelEnterRedPlayerName"
        Me.LabelEnterRedPlayerName.Size = New System.Drawing.Size(170, 16)
        Me.LabelEnterRedPlayerName.TabIndex = 26
        Me.LabelEnterRedPlayerName.Text = "[(Enter player name here)]"
        Me.LabelEnterRedPlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEnterRedPlayerName.Visible = false
        '
        'LabelEnterBluePlayerName
        '
        Me.LabelEnterBluePlayerName.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnterBluePlayerName.Font = New System.Drawing.Font("Arial", 8!)
        Me.LabelEnterBluePlayerName.ForeColor = System.Drawing.Color.Yellow
        Me.LabelEnterBluePlayerName.Location = New System.Drawing.Point(10, 95)
        Me.LabelEnterBluePlayerName.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEnterBluePlayerName.Name = "LabelEnterBluePlayerName"
        Me.LabelEnterBluePlayerName.Size = New System.Drawing.Size(170, 16)
        Me.LabelEnterBluePlayerName.TabIndex = 25
        Me.LabelEnterBluePlayerName.Text = "[(Enter player name here)]"
        Me.LabelEnterBluePlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelGameMode
        '
        Me.LabelGameMode.BackColor = System.Drawing.Color.Transparent
        Me.LabelGameMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelGameMode.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelGameMode.ForeColor = System.Drawing.Color.White
        Me.LabelGameMode.Location = New System.Drawing.Point(136, 12)
        Me.LabelGameMode.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGameMode.Name = "LabelGameMode"
        Me.LabelGameMode.Size = New System.Drawing.Size(128, 20)
        Me.LabelGameMode.TabIndex = 23
        Me.LabelGameMode.Text = "[Game mode]"
        Me.LabelGameMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxRedPlayer
        '
        Me.PictureBoxRedPlayer.Image = My.Resources.Resources.Computer
        Me.PictureBoxRedPlayer.Location = New System.Drawing.Point(264, 10)
        Me.PictureBoxRedPlayer.Name = "PictureBoxRedPlayer"
        Me.PictureBoxRedPlayer.Size = New System.Drawing.Size(32, 24)
        Me.PictureBoxRedPlayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedPlayer.TabIndex = 22
        Me.PictureBoxRedPlayer.TabStop = false
        '
        'PictureBoxNewGameField2
        '
        Me.PictureBoxNewGameField2.Image = My.Resources.Resources.State0
        Me.PictureBoxNewGameField2.Location = New System.Drawing.Point(72, 40)
        Me.PictureBoxNewGameField2.Name = "PictureBoxNewGameField2"
        Me.PictureBoxNewGameField2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField2.TabIndex = 21
        Me.PictureBoxNewGameField2.TabStop = false
        '
        'LabelVs
        '
        Me.LabelVs.BackColor = System.Drawing.Color.Transparent
        Me.LabelVs.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelVs.Font = New System.Drawing.Font("Arial Black", 10!, System.Drawing.FontStyle.Bold)
        Me.LabelVs.ForeColor = System.Drawing.Color.White
        Me.LabelVs.Location = New System.Drawing.Point(180, 75)
        Me.LabelVs.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelVs.Name = "LabelVs"
        Me.LabelVs.Size = New System.Drawing.Size(40, 20)
        Me.LabelVs.TabIndex = 20
        Me.LabelVs.Text = "vs"
        Me.LabelVs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxNewGameField7
        '
        Me.PictureBoxNewGameField7.Image = My.Resources.Resources.State6
        Me.PictureBoxNewGameField7.Location = New System.Drawing.Point(232, 40)
        Me.PictureBoxNewGameField7.Name = "PictureBoxNewGameField7"
        Me.PictureBoxNewGameField7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField7.TabIndex = 16
        Me.PictureBoxNewGameField7.TabStop = false
        '
        'PictureBoxNewGameField6
        '
        Me.PictureBoxNewGameField6.Image = My.Resources.Resources.State6
        Me.PictureBoxNewGameField6.Location = New System.Drawing.Point(200, 40)
        Me.PictureBoxNewGameField6.Name = "PictureBoxNewGameField6"
        Me.PictureBoxNewGameField6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField6.TabIndex = 16
        Me.PictureBoxNewGameField6.TabStop = false
        '
        'PictureBoxNewGameField5
        '
        Me.PictureBoxNewGameField5.Image = My.Resources.Resources.State0
        Me.PictureBoxNewGameField5.Location = New System.Drawing.Point(168, 40)
        Me.PictureBoxNewGameField5.Name = "PictureBoxNewGameField5"
        Me.PictureBoxNewGameField5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField5.TabIndex = 19
        Me.PictureBoxNewGameField5.TabStop = false
        '
        'PictureBoxNewGameField4
        '
        Me.PictureBoxNewGameField4.Image = My.Resources.Resources.State0
        Me.PictureBoxNewGameField4.Location = New System.Drawing.Point(136, 40)
        Me.PictureBoxNewGameField4.Name = "PictureBoxNewGameField4"
        Me.PictureBoxNewGameField4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField4.TabIndex = 18
        Me.PictureBoxNewGameField4.TabStop = false
        '
        'PictureBoxBluePlayer
        '
        Me.PictureBoxBluePlayer.Image = My.Resources.Resources.Human
        Me.PictureBoxBluePlayer.Location = New System.Drawing.Point(104, 10)
        Me.PictureBoxBluePlayer.Name = "PictureBoxBluePlayer"
        Me.PictureBoxBluePlayer.Size = New System.Drawing.Size(32, 24)
        Me.PictureBoxBluePlayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBluePlayer.TabIndex = 17
        Me.PictureBoxBluePlayer.TabStop = false
        '
        'PictureBoxNewGameField10
        '
        Me.PictureBoxNewGameField10.Image = My.Resources.Resources.State10
        Me.PictureBoxNewGameField10.Location = New System.Drawing.Point(328, 40)
        Me.PictureBoxNewGameField10.Name = "PictureBoxNewGameField10"
        Me.PictureBoxNewGameField10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField10.TabIndex = 16
        Me.PictureBoxNewGameField10.TabStop = false
        '
        'PictureBoxNewGameField3
        '
        Me.PictureBoxNewGameField3.Image = My.Resources.Resources.State0
        Me.PictureBoxNewGameField3.Location = New System.Drawing.Point(104, 40)
        Me.PictureBoxNewGameField3.Name = "PictureBoxNewGameField3"
        Me.PictureBoxNewGameField3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField3.TabIndex = 15
        Me.PictureBoxNewGameField3.TabStop = false
        '
        'PictureBoxNewGameField8
        '
        Me.PictureBoxNewGameField8.Image = My.Resources.Resources.State6
        Me.PictureBoxNewGameField8.Location = New System.Drawing.Point(264, 40)
        Me.PictureBoxNewGameField8.Name = "PictureBoxNewGameField8"
        Me.PictureBoxNewGameField8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField8.TabIndex = 15
        Me.PictureBoxNewGameField8.TabStop = false
        '
        'PictureBoxNewGameField1
        '
        Me.PictureBoxNewGameField1.Image = My.Resources.Resources.State4
        Me.PictureBoxNewGameField1.Location = New System.Drawing.Point(40, 40)
        Me.PictureBoxNewGameField1.Name = "PictureBoxNewGameField1"
        Me.PictureBoxNewGameField1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField1.TabIndex = 14
        Me.PictureBoxNewGameField1.TabStop = false
        '
        'LabelNewGameBack
        '
        Me.LabelNewGameBack.BackColor = System.Drawing.Color.Transparent
        Me.LabelNewGameBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelNewGameBack.Font = New System.Drawing.Font("Arial Black", 15!, System.Drawing.FontStyle.Bold)
        Me.LabelNewGameBack.ForeColor = System.Drawing.Color.White
        Me.LabelNewGameBack.Location = New System.Drawing.Point(200, 200)
        Me.LabelNewGameBack.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNewGameBack.Name = "LabelNewGameBack"
        Me.LabelNewGameBack.Size = New System.Drawing.Size(190, 40)
        Me.LabelNewGameBack.TabIndex = 13
        Me.LabelNewGameBack.Text = "[BACK]"
        Me.LabelNewGameBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxNewGameField9
        '
        Me.PictureBoxNewGameField9.Image = My.Resources.Resources.State6
        Me.PictureBoxNewGameField9.Location = New System.Drawing.Point(296, 40)
        Me.PictureBoxNewGameField9.Name = "PictureBoxNewGameField9"
        Me.PictureBoxNewGameField9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxNewGameField9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNewGameField9.TabIndex = 15
        Me.PictureBoxNewGameField9.TabStop = false
        '
        'TextBoxRedPlayerName
        '
        Me.TextBoxRedPlayerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TextBoxRedPlayerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRedPlayerName.Font = New System.Drawing.Font("Arial Black", 10!)
        Me.TextBoxRedPlayerName.ForeColor = System.Drawing.Color.Red
        Me.TextBoxRedPlayerName.Location = New System.Drawing.Point(220, 75)
        Me.TextBoxRedPlayerName.MaxLength = 20
        Me.TextBoxRedPlayerName.Name = "TextBoxRedPlayerName"
        Me.TextBoxRedPlayerName.ReadOnly = true
        Me.TextBoxRedPlayerName.Size = New System.Drawing.Size(170, 19)
        Me.TextBoxRedPlayerName.TabIndex = 5
        Me.TextBoxRedPlayerName.Text = "[Computer]"
        Me.TextBoxRedPlayerName.WordWrap = false
        '
        'TextBoxBluePlayerName
        '
        Me.TextBoxBluePlayerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.TextBoxBluePlayerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBluePlayerName.Font = New System.Drawing.Font("Arial Black", 10!)
        Me.TextBoxBluePlayerName.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxBluePlayerName.Location = New System.Drawing.Point(10, 75)
        Me.TextBoxBluePlayerName.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBoxBluePlayerName.MaxLength = 20
        Me.TextBoxBluePlayerName.Name = "TextBoxBluePlayerName"
        Me.TextBoxBluePlayerName.Size = New System.Drawing.Size(170, 19)
        Me.TextBoxBluePlayerName.TabIndex = 4
        Me.TextBoxBluePlayerName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxBluePlayerName.WordWrap = false
        '
        'LabelPlay
        '
        Me.LabelPlay.BackColor = System.Drawing.Color.Transparent
        Me.LabelPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelPlay.Font = New System.Drawing.Font("Arial Black", 15!, System.Drawing.FontStyle.Bold)
        Me.LabelPlay.ForeColor = System.Drawing.Color.White
        Me.LabelPlay.Location = New System.Drawing.Point(10, 200)
        Me.LabelPlay.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelPlay.Name = "LabelPlay"
        Me.LabelPlay.Size = New System.Drawing.Size(190, 40)
        Me.LabelPlay.TabIndex = 1
        Me.LabelPlay.Text = "[PLAY]"
        Me.LabelPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFieldNumber
        '
        Me.LabelFieldNumber.BackColor = System.Drawing.Color.Transparent
        Me.LabelFieldNumber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFieldNumber.Font = New System.Drawing.Font("Arial Black", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelFieldNumber.ForeColor = System.Drawing.Color.White
        Me.LabelFieldNumber.Location = New System.Drawing.Point(150, 172)
        Me.LabelFieldNumber.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelFieldNumber.Name = "LabelFieldNumber"
        Me.LabelFieldNumber.Size = New System.Drawing.Size(100, 20)
        Me.LabelFieldNumber.TabIndex = 35
        Me.LabelFieldNumber.Text = "[Field] 1/12"
        Me.LabelFieldNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelWait
        '
        Me.PanelWait.BackColor = System.Drawing.Color.Transparent
        Me.PanelWait.BackgroundImage = CType(resources.GetObject("PanelWait.BackgroundImage"),System.Drawing.Image)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait7)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait6)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait10)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait9)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait8)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait5)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait4)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait1)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait2)
        Me.PanelWait.Controls.Add(Me.PictureBoxWait3)
        Me.PanelWait.Controls.Add(Me.LabelCreatingField)
        Me.PanelWait.Location = New System.Drawing.Point(0, 500)
        Me.PanelWait.Name = "PanelWait"
        Me.PanelWait.Size = New System.Drawing.Size(400, 250)
        Me.PanelWait.TabIndex = 6
        Me.PanelWait.Visible = false
        '
        'PictureBoxWait7
        '
        Me.PictureBoxWait7.Image = My.Resources.Resources.State6
        Me.PictureBoxWait7.Location = New System.Drawing.Point(232, 40)
        Me.PictureBoxWait7.Name = "PictureBoxWait7"
        Me.PictureBoxWait7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait7.TabIndex = 27
        Me.PictureBoxWait7.TabStop = false
        '
        'PictureBoxWait6
        '
        Me.PictureBoxWait6.Image = My.Resources.Resources.State6
        Me.PictureBoxWait6.Location = New System.Drawing.Point(200, 40)
        Me.PictureBoxWait6.Name = "PictureBoxWait6"
        Me.PictureBoxWait6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait6.TabIndex = 28
        Me.PictureBoxWait6.TabStop = false
        '
        'PictureBoxWait10
        '
        Me.PictureBoxWait10.Image = My.Resources.Resources.State9
        Me.PictureBoxWait10.Location = New System.Drawing.Point(328, 40)
        Me.PictureBoxWait10.Name = "PictureBoxWait10"
        Me.PictureBoxWait10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait10.TabIndex = 29
        Me.PictureBoxWait10.TabStop = false
        '
        'PictureBoxWait9
        '
        Me.PictureBoxWait9.Image = My.Resources.Resources.State6
        Me.PictureBoxWait9.Location = New System.Drawing.Point(296, 40)
        Me.PictureBoxWait9.Name = "PictureBoxWait9"
        Me.PictureBoxWait9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait9.TabIndex = 25
        Me.PictureBoxWait9.TabStop = false
        '
        'PictureBoxWait8
        '
        Me.PictureBoxWait8.Image = My.Resources.Resources.State7
        Me.PictureBoxWait8.Location = New System.Drawing.Point(264, 40)
        Me.PictureBoxWait8.Name = "PictureBoxWait8"
        Me.PictureBoxWait8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait8.TabIndex = 26
        Me.PictureBoxWait8.TabStop = false
        '
        'PictureBoxWait5
        '
        Me.PictureBoxWait5.Image = My.Resources.Resources.State0
        Me.PictureBoxWait5.Location = New System.Drawing.Point(168, 40)
        Me.PictureBoxWait5.Name = "PictureBoxWait5"
        Me.PictureBoxWait5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait5.TabIndex = 24
        Me.PictureBoxWait5.TabStop = false
        '
        'PictureBoxWait4
        '
        Me.PictureBoxWait4.Image = My.Resources.Resources.State0
        Me.PictureBoxWait4.Location = New System.Drawing.Point(136, 40)
        Me.PictureBoxWait4.Name = "PictureBoxWait4"
        Me.PictureBoxWait4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait4.TabIndex = 23
        Me.PictureBoxWait4.TabStop = false
        '
        'PictureBoxWait1
        '
        Me.PictureBoxWait1.Image = My.Resources.Resources.State3
        Me.PictureBoxWait1.Location = New System.Drawing.Point(40, 40)
        Me.PictureBoxWait1.Name = "PictureBoxWait1"
        Me.PictureBoxWait1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait1.TabIndex = 22
        Me.PictureBoxWait1.TabStop = false
        '
        'PictureBoxWait2
        '
        Me.PictureBoxWait2.Image = My.Resources.Resources.State0
        Me.PictureBoxWait2.Location = New System.Drawing.Point(72, 40)
        Me.PictureBoxWait2.Name = "PictureBoxWait2"
        Me.PictureBoxWait2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait2.TabIndex = 21
        Me.PictureBoxWait2.TabStop = false
        '
        'PictureBoxWait3
        '
        Me.PictureBoxWait3.Image = My.Resources.Resources.State1
        Me.PictureBoxWait3.Location = New System.Drawing.Point(104, 40)
        Me.PictureBoxWait3.Name = "PictureBoxWait3"
        Me.PictureBoxWait3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxWait3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWait3.TabIndex = 20
        Me.PictureBoxWait3.TabStop = false
        '
        'LabelCreatingField
        '
        Me.LabelCreatingField.BackColor = System.Drawing.Color.Transparent
        Me.LabelCreatingField.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.LabelCreatingField.ForeColor = System.Drawing.Color.White
        Me.LabelCreatingField.Location = New System.Drawing.Point(10, 115)
        Me.LabelCreatingField.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCreatingField.Name = "LabelCreatingField"
        Me.LabelCreatingField.Size = New System.Drawing.Size(380, 20)
        Me.LabelCreatingField.TabIndex = 0
        Me.LabelCreatingField.Text = "[Creating game field ...]"
        Me.LabelCreatingField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTitle
        '
        Me.LabelTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelTitle.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTitle.ForeColor = System.Drawing.Color.Red
        Me.LabelTitle.Location = New System.Drawing.Point(375, 145)
        Me.LabelTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(400, 40)
        Me.LabelTitle.TabIndex = 7
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelLanguage
        '
        Me.PanelLanguage.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelLanguage.BackgroundImage = CType(resources.GetObject("PanelLanguage.BackgroundImage"),System.Drawing.Image)
        Me.PanelLanguage.Controls.Add(Me.LabelItaliano)
        Me.PanelLanguage.Controls.Add(Me.LabelDeutsch)
        Me.PanelLanguage.Controls.Add(Me.LabelEnglish)
        Me.PanelLanguage.Controls.Add(Me.LabelFrancais)
        Me.PanelLanguage.Location = New System.Drawing.Point(800, 0)
        Me.PanelLanguage.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelLanguage.Name = "PanelLanguage"
        Me.PanelLanguage.Size = New System.Drawing.Size(400, 250)
        Me.PanelLanguage.TabIndex = 8
        Me.PanelLanguage.Visible = false
        '
        'LabelItaliano
        '
        Me.LabelItaliano.BackColor = System.Drawing.Color.Transparent
        Me.LabelItaliano.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelItaliano.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelItaliano.ForeColor = System.Drawing.Color.White
        Me.LabelItaliano.Location = New System.Drawing.Point(10, 192)
        Me.LabelItaliano.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelItaliano.Name = "LabelItaliano"
        Me.LabelItaliano.Size = New System.Drawing.Size(380, 40)
        Me.LabelItaliano.TabIndex = 3
        Me.LabelItaliano.Text = "ITALIANO"
        Me.LabelItaliano.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDeutsch
        '
        Me.LabelDeutsch.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeutsch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDeutsch.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelDeutsch.ForeColor = System.Drawing.Color.White
        Me.LabelDeutsch.Location = New System.Drawing.Point(10, 18)
        Me.LabelDeutsch.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDeutsch.Name = "LabelDeutsch"
        Me.LabelDeutsch.Size = New System.Drawing.Size(380, 40)
        Me.LabelDeutsch.TabIndex = 2
        Me.LabelDeutsch.Text = "DEUTSCH"
        Me.LabelDeutsch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEnglish
        '
        Me.LabelEnglish.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnglish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelEnglish.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelEnglish.ForeColor = System.Drawing.Color.White
        Me.LabelEnglish.Location = New System.Drawing.Point(10, 76)
        Me.LabelEnglish.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEnglish.Name = "LabelEnglish"
        Me.LabelEnglish.Size = New System.Drawing.Size(380, 40)
        Me.LabelEnglish.TabIndex = 1
        Me.LabelEnglish.Text = "ENGLISH"
        Me.LabelEnglish.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFrancais
        '
        Me.LabelFrancais.BackColor = System.Drawing.Color.Transparent
        Me.LabelFrancais.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFrancais.Font = New System.Drawing.Font("Arial Black", 20!, System.Drawing.FontStyle.Bold)
        Me.LabelFrancais.ForeColor = System.Drawing.Color.White
        Me.LabelFrancais.Location = New System.Drawing.Point(10, 134)
        Me.LabelFrancais.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelFrancais.Name = "LabelFrancais"
        Me.LabelFrancais.Size = New System.Drawing.Size(380, 40)
        Me.LabelFrancais.TabIndex = 0
        Me.LabelFrancais.Text = "FRANÇAIS"
        Me.LabelFrancais.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimerDelay
        '
        Me.TimerDelay.Interval = 1
        '
        'PanelContinueGame
        '
        Me.PanelContinueGame.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelContinueGame.BackgroundImage = CType(resources.GetObject("PanelContinueGame.BackgroundImage"),System.Drawing.Image)
        Me.PanelContinueGame.Controls.Add(Me.LabelDelete)
        Me.PanelContinueGame.Controls.Add(Me.LabelSavedGames)
        Me.PanelContinueGame.Controls.Add(Me.LabelNoSavedGames)
        Me.PanelContinueGame.Controls.Add(Me.LabelDeleteGame4)
        Me.PanelContinueGame.Controls.Add(Me.LabelDeleteGame3)
        Me.PanelContinueGame.Controls.Add(Me.LabelDeleteGame2)
        Me.PanelContinueGame.Controls.Add(Me.LabelDeleteGame1)
        Me.PanelContinueGame.Controls.Add(Me.LabelSavedGame4)
        Me.PanelContinueGame.Controls.Add(Me.LabelSavedGame3)
        Me.PanelContinueGame.Controls.Add(Me.LabelSavedGame2)
        Me.PanelContinueGame.Controls.Add(Me.LabelContinueGameBack)
        Me.PanelContinueGame.Controls.Add(Me.LabelSavedGame1)
        Me.PanelContinueGame.Location = New System.Drawing.Point(400, 500)
        Me.PanelContinueGame.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelContinueGame.Name = "PanelContinueGame"
        Me.PanelContinueGame.Size = New System.Drawing.Size(400, 250)
        Me.PanelContinueGame.TabIndex = 9
        Me.PanelContinueGame.Visible = false
        '
        'LabelDelete
        '
        Me.LabelDelete.BackColor = System.Drawing.Color.Transparent
        Me.LabelDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelDelete.Font = New System.Drawing.Font("Arial", 8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle))
        Me.LabelDelete.ForeColor = System.Drawing.Color.White
        Me.LabelDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelDelete.Location = New System.Drawing.Point(290, 10)
        Me.LabelDelete.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDelete.Name = "LabelDelete"
        Me.LabelDelete.Size = New System.Drawing.Size(100, 20)
        Me.LabelDelete.TabIndex = 22
        Me.LabelDelete.Text = "[Delete]"
        Me.LabelDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelSavedGames
        '
        Me.LabelSavedGames.BackColor = System.Drawing.Color.Transparent
        Me.LabelSavedGames.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSavedGames.Font = New System.Drawing.Font("Arial", 8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle))
        Me.LabelSavedGames.ForeColor = System.Drawing.Color.White
        Me.LabelSavedGames.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSavedGames.Location = New System.Drawing.Point(10, 10)
        Me.LabelSavedGames.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSavedGames.Name = "LabelSavedGames"
        Me.LabelSavedGames.Size = New System.Drawing.Size(340, 20)
        Me.LabelSavedGames.TabIndex = 21
        Me.LabelSavedGames.Text = "[Saved games:]"
        Me.LabelSavedGames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNoSavedGames
        '
        Me.LabelNoSavedGames.BackColor = System.Drawing.Color.Transparent
        Me.LabelNoSavedGames.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelNoSavedGames.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.LabelNoSavedGames.ForeColor = System.Drawing.Color.White
        Me.LabelNoSavedGames.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelNoSavedGames.Location = New System.Drawing.Point(10, 90)
        Me.LabelNoSavedGames.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNoSavedGames.Name = "LabelNoSavedGames"
        Me.LabelNoSavedGames.Size = New System.Drawing.Size(380, 20)
        Me.LabelNoSavedGames.TabIndex = 20
        Me.LabelNoSavedGames.Text = "[There are no games to be continued.]"
        Me.LabelNoSavedGames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelNoSavedGames.Visible = false
        '
        'LabelDeleteGame4
        '
        Me.LabelDeleteGame4.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeleteGame4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDeleteGame4.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeleteGame4.ForeColor = System.Drawing.Color.Red
        Me.LabelDeleteGame4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelDeleteGame4.Location = New System.Drawing.Point(350, 150)
        Me.LabelDeleteGame4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDeleteGame4.Name = "LabelDeleteGame4"
        Me.LabelDeleteGame4.Size = New System.Drawing.Size(40, 40)
        Me.LabelDeleteGame4.TabIndex = 19
        Me.LabelDeleteGame4.Text = "X"
        Me.LabelDeleteGame4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelDeleteGame4.Visible = false
        '
        'LabelDeleteGame3
        '
        Me.LabelDeleteGame3.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeleteGame3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDeleteGame3.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeleteGame3.ForeColor = System.Drawing.Color.Red
        Me.LabelDeleteGame3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelDeleteGame3.Location = New System.Drawing.Point(350, 110)
        Me.LabelDeleteGame3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDeleteGame3.Name = "LabelDeleteGame3"
        Me.LabelDeleteGame3.Size = New System.Drawing.Size(40, 40)
        Me.LabelDeleteGame3.TabIndex = 18
        Me.LabelDeleteGame3.Text = "X"
        Me.LabelDeleteGame3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelDeleteGame3.Visible = false
        '
        'LabelDeleteGame2
        '
        Me.LabelDeleteGame2.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeleteGame2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDeleteGame2.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeleteGame2.ForeColor = System.Drawing.Color.Red
        Me.LabelDeleteGame2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelDeleteGame2.Location = New System.Drawing.Point(350, 70)
        Me.LabelDeleteGame2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDeleteGame2.Name = "LabelDeleteGame2"
        Me.LabelDeleteGame2.Size = New System.Drawing.Size(40, 40)
        Me.LabelDeleteGame2.TabIndex = 17
        Me.LabelDeleteGame2.Text = "X"
        Me.LabelDeleteGame2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelDeleteGame2.Visible = false
        '
        'LabelDeleteGame1
        '
        Me.LabelDeleteGame1.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeleteGame1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelDeleteGame1.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeleteGame1.ForeColor = System.Drawing.Color.Red
        Me.LabelDeleteGame1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelDeleteGame1.Location = New System.Drawing.Point(350, 30)
        Me.LabelDeleteGame1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDeleteGame1.Name = "LabelDeleteGame1"
        Me.LabelDeleteGame1.Size = New System.Drawing.Size(40, 40)
        Me.LabelDeleteGame1.TabIndex = 16
        Me.LabelDeleteGame1.Text = "X"
        Me.LabelDeleteGame1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelDeleteGame1.Visible = false
        '
        'LabelSavedGame4
        '
        Me.LabelSavedGame4.BackColor = System.Drawing.Color.Transparent
        Me.LabelSavedGame4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelSavedGame4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelSavedGame4.ForeColor = System.Drawing.Color.White
        Me.LabelSavedGame4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSavedGame4.Location = New System.Drawing.Point(10, 150)
        Me.LabelSavedGame4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSavedGame4.Name = "LabelSavedGame4"
        Me.LabelSavedGame4.Size = New System.Drawing.Size(340, 40)
        Me.LabelSavedGame4.TabIndex = 15
        Me.LabelSavedGame4.Text = "[Saved Game 4]"
        Me.LabelSavedGame4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelSavedGame4.Visible = false
        '
        'LabelSavedGame3
        '
        Me.LabelSavedGame3.BackColor = System.Drawing.Color.Transparent
        Me.LabelSavedGame3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelSavedGame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelSavedGame3.ForeColor = System.Drawing.Color.White
        Me.LabelSavedGame3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSavedGame3.Location = New System.Drawing.Point(10, 110)
        Me.LabelSavedGame3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSavedGame3.Name = "LabelSavedGame3"
        Me.LabelSavedGame3.Size = New System.Drawing.Size(340, 40)
        Me.LabelSavedGame3.TabIndex = 14
        Me.LabelSavedGame3.Text = "[Saved Game 3]"
        Me.LabelSavedGame3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelSavedGame3.Visible = false
        '
        'LabelSavedGame2
        '
        Me.LabelSavedGame2.BackColor = System.Drawing.Color.Transparent
        Me.LabelSavedGame2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelSavedGame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelSavedGame2.ForeColor = System.Drawing.Color.White
        Me.LabelSavedGame2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSavedGame2.Location = New System.Drawing.Point(10, 70)
        Me.LabelSavedGame2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSavedGame2.Name = "LabelSavedGame2"
        Me.LabelSavedGame2.Size = New System.Drawing.Size(340, 40)
        Me.LabelSavedGame2.TabIndex = 13
        Me.LabelSavedGame2.Text = "[Saved Game 2]"
        Me.LabelSavedGame2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelSavedGame2.Visible = false
        '
        'LabelContinueGameBack
        '
        Me.LabelContinueGameBack.BackColor = System.Drawing.Color.Transparent
        Me.LabelContinueGameBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelContinueGameBack.Font = New System.Drawing.Font("Arial Black", 15!, System.Drawing.FontStyle.Bold)
        Me.LabelContinueGameBack.ForeColor = System.Drawing.Color.White
        Me.LabelContinueGameBack.Location = New System.Drawing.Point(10, 200)
        Me.LabelContinueGameBack.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelContinueGameBack.Name = "LabelContinueGameBack"
        Me.LabelContinueGameBack.Size = New System.Drawing.Size(380, 40)
        Me.LabelContinueGameBack.TabIndex = 12
        Me.LabelContinueGameBack.Text = "[BACK]"
        Me.LabelContinueGameBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSavedGame1
        '
        Me.LabelSavedGame1.BackColor = System.Drawing.Color.Transparent
        Me.LabelSavedGame1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelSavedGame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelSavedGame1.ForeColor = System.Drawing.Color.White
        Me.LabelSavedGame1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSavedGame1.Location = New System.Drawing.Point(10, 30)
        Me.LabelSavedGame1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSavedGame1.Name = "LabelSavedGame1"
        Me.LabelSavedGame1.Size = New System.Drawing.Size(340, 40)
        Me.LabelSavedGame1.TabIndex = 9
        Me.LabelSavedGame1.Text = "[Saved Game 1]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelSavedGame1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelSavedGame1.Visible = false
        '
        'PictureBoxWeb
        '
        Me.PictureBoxWeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxWeb.Image = CType(resources.GetObject("PictureBoxWeb.Image"),System.Drawing.Image)
        Me.PictureBoxWeb.Location = New System.Drawing.Point(180, 400)
        Me.PictureBoxWeb.Name = "PictureBoxWeb"
        Me.PictureBoxWeb.Size = New System.Drawing.Size(124, 39)
        Me.PictureBoxWeb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxWeb.TabIndex = 10
        Me.PictureBoxWeb.TabStop = false
        '
        'FormMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"),System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.PictureBoxWeb)
        Me.Controls.Add(Me.PanelContinueGame)
        Me.Controls.Add(Me.PanelLanguage)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.PanelWait)
        Me.Controls.Add(Me.PanelMenu)
        Me.Controls.Add(Me.PanelAbout)
        Me.Controls.Add(Me.PanelNewGame)
        Me.DoubleBuffered = true
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Name = "FormMenu"
        Me.Opacity =0.9R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Renmelix"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer))
        Me.PanelMenu.ResumeLayout(false)
        Me.PanelAbout.ResumeLayout(false)
        Me.PanelAbout.PerformLayout
        CType(Me.PictureBoxLogo,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelNewGame.ResumeLayout(false)
        Me.PanelNewGame.PerformLayout
        CType(Me.PictureBoxField,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxRedPlayer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxBluePlayer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxNewGameField9,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelWait.ResumeLayout(false)
        CType(Me.PictureBoxWait7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxWait3,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelLanguage.ResumeLayout(false)
        Me.PanelContinueGame.ResumeLayout(false)
        CType(Me.PictureBoxWeb,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
