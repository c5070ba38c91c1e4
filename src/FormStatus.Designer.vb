<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStatus
    Inherits System.Windows.Forms.Form

    'Формы переопределяют метод dispose, чтобы очистить список компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStatus))
        Me.LabelBlueBases = New System.Windows.Forms.Label()
        Me.LabelBases = New System.Windows.Forms.Label()
        Me.LabelBlueResources = New System.Windows.Forms.Label()
        Me.LabelRedBases = New System.Windows.Forms.Label()
        Me.LabelBlueSupplyRate = New System.Windows.Forms.Label()
        Me.LabelBlueUnits = New System.Windows.Forms.Label()
        Me.LabelBlueAttackersDefenders = New System.Windows.Forms.Label()
        Me.LabelBlueAdvantage = New System.Windows.Forms.Label()
        Me.LabelBlueOffensivePotential = New System.Windows.Forms.Label()
        Me.LabelBlueDefensivePotential = New System.Windows.Forms.Label()
        Me.LabelBlueMobility = New System.Windows.Forms.Label()
        Me.LabelBlueEnergy = New System.Windows.Forms.Label()
        Me.LabelRedResources = New System.Windows.Forms.Label()
        Me.LabelRedSupplyRate = New System.Windows.Forms.Label()
        Me.LabelRedUnits = New System.Windows.Forms.Label()
        Me.LabelRedAttackersDefenders = New System.Windows.Forms.Label()
        Me.LabelRedAdvantage = New System.Windows.Forms.Label()
        Me.LabelRedOffensivePotential = New System.Windows.Forms.Label()
        Me.LabelRedDefensivePotential = New System.Windows.Forms.Label()
        Me.LabelRedMobility = New System.Windows.Forms.Label()
        Me.LabelRedEnergy = New System.Windows.Forms.Label()
        Me.LabelResources = New System.Windows.Forms.Label()
        Me.LabelResourceIncrease = New System.Windows.Forms.Label()
        Me.LabelUnits = New System.Windows.Forms.Label()
        Me.LabelAttackersDefenders = New System.Windows.Forms.Label()
        Me.LabelAdvantage = New System.Windows.Forms.Label()
        Me.LabelOffensivePotential = New System.Windows.Forms.Label()
        Me.LabelDefensivePotential = New System.Windows.Forms.Label()
        Me.LabelMobility = New System.Windows.Forms.Label()
        Me.LabelEnergy = New System.Windows.Forms.Label()
        Me.PictureBoxAdvantageBases = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageResources = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageSupplyRate = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageUnits = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantage = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageOffensivePotential = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageDefensivePotential = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageMobility = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAdvantageEnergy = New System.Windows.Forms.PictureBox()
        Me.PictureBoxClose = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBoxAdvantageBases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageResources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageSupplyRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageOffensivePotential, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageDefensivePotential, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageMobility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAdvantageEnergy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelBlueBases
        '
        Me.LabelBlueBases.AutoEllipsis = True
        Me.LabelBlueBases.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueBases.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueBases.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueBases.Location = New System.Drawing.Point(0, 8)
        Me.LabelBlueBases.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueBases.Name = "LabelBlueBases"
        Me.LabelBlueBases.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueBases.TabIndex = 3643
        Me.LabelBlueBases.Text = "0"
        Me.LabelBlueBases.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBases
        '
        Me.LabelBases.AutoEllipsis = True
        Me.LabelBases.BackColor = System.Drawing.Color.Transparent
        Me.LabelBases.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBases.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelBases.Location = New System.Drawing.Point(100, 8)
        Me.LabelBases.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBases.Name = "LabelBases"
        Me.LabelBases.Size = New System.Drawing.Size(200, 24)
        Me.LabelBases.TabIndex = 3644
        Me.LabelBases.Text = "[BASES]"
        Me.LabelBases.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueResources
        '
        Me.LabelBlueResources.AutoEllipsis = True
        Me.LabelBlueResources.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueResources.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueResources.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueResources.Location = New System.Drawing.Point(0, 40)
        Me.LabelBlueResources.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueResources.Name = "LabelBlueResources"
        Me.LabelBlueResources.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueResources.TabIndex = 3645
        Me.LabelBlueResources.Text = "00000"
        Me.LabelBlueResources.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRedBases
        '
        Me.LabelRedBases.AutoEllipsis = True
        Me.LabelRedBases.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedBases.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedBases.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedBases.Location = New System.Drawing.Point(300, 8)
        Me.LabelRedBases.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedBases.Name = "LabelRedBases"
        Me.LabelRedBases.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedBases.TabIndex = 3646
        Me.LabelRedBases.Text = "0"
        Me.LabelRedBases.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelBlueSupplyRate
        '
        Me.LabelBlueSupplyRate.AutoEllipsis = True
        Me.LabelBlueSupplyRate.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueSupplyRate.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueSupplyRate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueSupplyRate.Location = New System.Drawing.Point(0, 72)
        Me.LabelBlueSupplyRate.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueSupplyRate.Name = "LabelBlueSupplyRate"
        Me.LabelBlueSupplyRate.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueSupplyRate.TabIndex = 3648
        Me.LabelBlueSupplyRate.Text = "000"
        Me.LabelBlueSupplyRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueUnits
        '
        Me.LabelBlueUnits.AutoEllipsis = True
        Me.LabelBlueUnits.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueUnits.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueUnits.Location = New System.Drawing.Point(0, 152)
        Me.LabelBlueUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueUnits.Name = "LabelBlueUnits"
        Me.LabelBlueUnits.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueUnits.TabIndex = 3649
        Me.LabelBlueUnits.Text = "000"
        Me.LabelBlueUnits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueAttackersDefenders
        '
        Me.LabelBlueAttackersDefenders.AutoEllipsis = True
        Me.LabelBlueAttackersDefenders.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueAttackersDefenders.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueAttackersDefenders.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueAttackersDefenders.Location = New System.Drawing.Point(0, 184)
        Me.LabelBlueAttackersDefenders.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueAttackersDefenders.Name = "LabelBlueAttackersDefenders"
        Me.LabelBlueAttackersDefenders.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueAttackersDefenders.TabIndex = 3650
        Me.LabelBlueAttackersDefenders.Text = "00/00"
        Me.LabelBlueAttackersDefenders.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueAdvantage
        '
        Me.LabelBlueAdvantage.AutoEllipsis = True
        Me.LabelBlueAdvantage.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueAdvantage.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueAdvantage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueAdvantage.Location = New System.Drawing.Point(0, 360)
        Me.LabelBlueAdvantage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueAdvantage.Name = "LabelBlueAdvantage"
        Me.LabelBlueAdvantage.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueAdvantage.TabIndex = 3651
        Me.LabelBlueAdvantage.Text = "000"
        Me.LabelBlueAdvantage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueOffensivePotential
        '
        Me.LabelBlueOffensivePotential.AutoEllipsis = True
        Me.LabelBlueOffensivePotential.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueOffensivePotential.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueOffensivePotential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueOffensivePotential.Location = New System.Drawing.Point(0, 224)
        Me.LabelBlueOffensivePotential.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueOffensivePotential.Name = "LabelBlueOffensivePotential"
        Me.LabelBlueOffensivePotential.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueOffensivePotential.TabIndex = 3652
        Me.LabelBlueOffensivePotential.Text = "000"
        Me.LabelBlueOffensivePotential.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueDefensivePotential
        '
        Me.LabelBlueDefensivePotential.AutoEllipsis = True
        Me.LabelBlueDefensivePotential.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueDefensivePotential.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueDefensivePotential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueDefensivePotential.Location = New System.Drawing.Point(0, 256)
        Me.LabelBlueDefensivePotential.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueDefensivePotential.Name = "LabelBlueDefensivePotential"
        Me.LabelBlueDefensivePotential.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueDefensivePotential.TabIndex = 3653
        Me.LabelBlueDefensivePotential.Text = "000"
        Me.LabelBlueDefensivePotential.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueMobility
        '
        Me.LabelBlueMobility.AutoEllipsis = True
        Me.LabelBlueMobility.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueMobility.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueMobility.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueMobility.Location = New System.Drawing.Point(0, 288)
        Me.LabelBlueMobility.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueMobility.Name = "LabelBlueMobility"
        Me.LabelBlueMobility.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueMobility.TabIndex = 3654
        Me.LabelBlueMobility.Text = "000"
        Me.LabelBlueMobility.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBlueEnergy
        '
        Me.LabelBlueEnergy.AutoEllipsis = True
        Me.LabelBlueEnergy.BackColor = System.Drawing.Color.Transparent
        Me.LabelBlueEnergy.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueEnergy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueEnergy.Location = New System.Drawing.Point(0, 320)
        Me.LabelBlueEnergy.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueEnergy.Name = "LabelBlueEnergy"
        Me.LabelBlueEnergy.Size = New System.Drawing.Size(100, 32)
        Me.LabelBlueEnergy.TabIndex = 3655
        Me.LabelBlueEnergy.Text = "000"
        Me.LabelBlueEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRedResources
        '
        Me.LabelRedResources.AutoEllipsis = True
        Me.LabelRedResources.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedResources.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedResources.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedResources.Location = New System.Drawing.Point(300, 40)
        Me.LabelRedResources.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedResources.Name = "LabelRedResources"
        Me.LabelRedResources.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedResources.TabIndex = 3656
        Me.LabelRedResources.Text = "00000"
        Me.LabelRedResources.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedSupplyRate
        '
        Me.LabelRedSupplyRate.AutoEllipsis = True
        Me.LabelRedSupplyRate.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedSupplyRate.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedSupplyRate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedSupplyRate.Location = New System.Drawing.Point(300, 72)
        Me.LabelRedSupplyRate.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedSupplyRate.Name = "LabelRedSupplyRate"
        Me.LabelRedSupplyRate.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedSupplyRate.TabIndex = 3658
        Me.LabelRedSupplyRate.Text = "000"
        Me.LabelRedSupplyRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedUnits
        '
        Me.LabelRedUnits.AutoEllipsis = True
        Me.LabelRedUnits.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedUnits.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedUnits.Location = New System.Drawing.Point(300, 152)
        Me.LabelRedUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedUnits.Name = "LabelRedUnits"
        Me.LabelRedUnits.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedUnits.TabIndex = 3659
        Me.LabelRedUnits.Text = "000"
        Me.LabelRedUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedAttackersDefenders
        '
        Me.LabelRedAttackersDefenders.AutoEllipsis = True
        Me.LabelRedAttackersDefenders.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedAttackersDefenders.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedAttackersDefenders.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedAttackersDefenders.Location = New System.Drawing.Point(300, 184)
        Me.LabelRedAttackersDefenders.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedAttackersDefenders.Name = "LabelRedAttackersDefenders"
        Me.LabelRedAttackersDefenders.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedAttackersDefenders.TabIndex = 3660
        Me.LabelRedAttackersDefenders.Text = "00/00"
        Me.LabelRedAttackersDefenders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedAdvantage
        '
        Me.LabelRedAdvantage.AutoEllipsis = True
        Me.LabelRedAdvantage.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedAdvantage.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedAdvantage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedAdvantage.Location = New System.Drawing.Point(300, 360)
        Me.LabelRedAdvantage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedAdvantage.Name = "LabelRedAdvantage"
        Me.LabelRedAdvantage.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedAdvantage.TabIndex = 3661
        Me.LabelRedAdvantage.Text = "000"
        Me.LabelRedAdvantage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedOffensivePotential
        '
        Me.LabelRedOffensivePotential.AutoEllipsis = True
        Me.LabelRedOffensivePotential.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedOffensivePotential.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedOffensivePotential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedOffensivePotential.Location = New System.Drawing.Point(300, 224)
        Me.LabelRedOffensivePotential.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedOffensivePotential.Name = "LabelRedOffensivePotential"
        Me.LabelRedOffensivePotential.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedOffensivePotential.TabIndex = 3662
        Me.LabelRedOffensivePotential.Text = "000"
        Me.LabelRedOffensivePotential.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedDefensivePotential
        '
        Me.LabelRedDefensivePotential.AutoEllipsis = True
        Me.LabelRedDefensivePotential.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedDefensivePotential.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedDefensivePotential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedDefensivePotential.Location = New System.Drawing.Point(300, 256)
        Me.LabelRedDefensivePotential.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedDefensivePotential.Name = "LabelRedDefensivePotential"
        Me.LabelRedDefensivePotential.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedDefensivePotential.TabIndex = 3663
        Me.LabelRedDefensivePotential.Text = "000"
        Me.LabelRedDefensivePotential.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedMobility
        '
        Me.LabelRedMobility.AutoEllipsis = True
        Me.LabelRedMobility.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedMobility.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedMobility.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedMobility.Location = New System.Drawing.Point(300, 288)
        Me.LabelRedMobility.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedMobility.Name = "LabelRedMobility"
        Me.LabelRedMobility.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedMobility.TabIndex = 3664
        Me.LabelRedMobility.Text = "000"
        Me.LabelRedMobility.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRedEnergy
        '
        Me.LabelRedEnergy.AutoEllipsis = True
        Me.LabelRedEnergy.BackColor = System.Drawing.Color.Transparent
        Me.LabelRedEnergy.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedEnergy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedEnergy.Location = New System.Drawing.Point(300, 320)
        Me.LabelRedEnergy.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedEnergy.Name = "LabelRedEnergy"
        Me.LabelRedEnergy.Size = New System.Drawing.Size(100, 32)
        Me.LabelRedEnergy.TabIndex = 3665
        Me.LabelRedEnergy.Text = "000"
        Me.LabelRedEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelResources
        '
        Me.LabelResources.AutoEllipsis = True
        Me.LabelResources.BackColor = System.Drawing.Color.Transparent
        Me.LabelResources.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelResources.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelResources.Location = New System.Drawing.Point(100, 40)
        Me.LabelResources.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelResources.Name = "LabelResources"
        Me.LabelResources.Size = New System.Drawing.Size(200, 24)
        Me.LabelResources.TabIndex = 3666
        Me.LabelResources.Text = "[Resources]"
        Me.LabelResources.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelResourceIncrease
        '
        Me.LabelResourceIncrease.AutoEllipsis = True
        Me.LabelResourceIncrease.BackColor = System.Drawing.Color.Transparent
        Me.LabelResourceIncrease.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelResourceIncrease.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelResourceIncrease.Location = New System.Drawing.Point(100, 72)
        Me.LabelResourceIncrease.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelResourceIncrease.Name = "LabelResourceIncrease"
        Me.LabelResourceIncrease.Size = New System.Drawing.Size(200, 24)
        Me.LabelResourceIncrease.TabIndex = 3668
        Me.LabelResourceIncrease.Text = "[Increase of resources]"
        Me.LabelResourceIncrease.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUnits
        '
        Me.LabelUnits.AutoEllipsis = True
        Me.LabelUnits.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnits.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelUnits.Location = New System.Drawing.Point(100, 152)
        Me.LabelUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnits.Name = "LabelUnits"
        Me.LabelUnits.Size = New System.Drawing.Size(200, 24)
        Me.LabelUnits.TabIndex = 3669
        Me.LabelUnits.Text = "[UNITS]"
        Me.LabelUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAttackersDefenders
        '
        Me.LabelAttackersDefenders.AutoEllipsis = True
        Me.LabelAttackersDefenders.BackColor = System.Drawing.Color.Transparent
        Me.LabelAttackersDefenders.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelAttackersDefenders.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelAttackersDefenders.Location = New System.Drawing.Point(100, 184)
        Me.LabelAttackersDefenders.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAttackersDefenders.Name = "LabelAttackersDefenders"
        Me.LabelAttackersDefenders.Size = New System.Drawing.Size(200, 24)
        Me.LabelAttackersDefenders.TabIndex = 3670
        Me.LabelAttackersDefenders.Text = "[Attackers/Defenders]"
        Me.LabelAttackersDefenders.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAdvantage
        '
        Me.LabelAdvantage.AutoEllipsis = True
        Me.LabelAdvantage.BackColor = System.Drawing.Color.Transparent
        Me.LabelAdvantage.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelAdvantage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelAdvantage.Location = New System.Drawing.Point(100, 360)
        Me.LabelAdvantage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAdvantage.Name = "LabelAdvantage"
        Me.LabelAdvantage.Size = New System.Drawing.Size(200, 24)
        Me.LabelAdvantage.TabIndex = 3671
        Me.LabelAdvantage.Text = "[ADVANTAGE]"
        Me.LabelAdvantage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelOffensivePotential
        '
        Me.LabelOffensivePotential.AutoEllipsis = True
        Me.LabelOffensivePotential.BackColor = System.Drawing.Color.Transparent
        Me.LabelOffensivePotential.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelOffensivePotential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelOffensivePotential.Location = New System.Drawing.Point(100, 224)
        Me.LabelOffensivePotential.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelOffensivePotential.Name = "LabelOffensivePotential"
        Me.LabelOffensivePotential.Size = New System.Drawing.Size(200, 24)
        Me.LabelOffensivePotential.TabIndex = 3672
        Me.LabelOffensivePotential.Text = "[Offensive potential]"
        Me.LabelOffensivePotential.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDefensivePotential
        '
        Me.LabelDefensivePotential.AutoEllipsis = True
        Me.LabelDefensivePotential.BackColor = System.Drawing.Color.Transparent
        Me.LabelDefensivePotential.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelDefensivePotential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelDefensivePotential.Location = New System.Drawing.Point(100, 256)
        Me.LabelDefensivePotential.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDefensivePotential.Name = "LabelDefensivePotential"
        Me.LabelDefensivePotential.Size = New System.Drawing.Size(200, 24)
        Me.LabelDefensivePotential.TabIndex = 3673
        Me.LabelDefensivePotential.Text = "[Defensive potential]"
        Me.LabelDefensivePotential.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMobility
        '
        Me.LabelMobility.AutoEllipsis = True
        Me.LabelMobility.BackColor = System.Drawing.Color.Transparent
        Me.LabelMobility.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelMobility.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelMobility.Location = New System.Drawing.Point(100, 288)
        Me.LabelMobility.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMobility.Name = "LabelMobility"
        Me.LabelMobility.Size = New System.Drawing.Size(200, 24)
        Me.LabelMobility.TabIndex = 3674
        Me.LabelMobility.Text = "[Mobility]"
        Me.LabelMobility.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEnergy
        '
        Me.LabelEnergy.AutoEllipsis = True
        Me.LabelEnergy.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnergy.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEnergy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelEnergy.Location = New System.Drawing.Point(100, 320)
        Me.LabelEnergy.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEnergy.Name = "LabelEnergy"
        Me.LabelEnergy.Size = New System.Drawing.Size(200, 24)
        Me.LabelEnergy.TabIndex = 3675
        Me.LabelEnergy.Text = "[Energy]"
        Me.LabelEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxAdvantageBases
        '
        Me.PictureBoxAdvantageBases.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageBases.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageBases.Location = New System.Drawing.Point(100, 32)
        Me.PictureBoxAdvantageBases.Name = "PictureBoxAdvantageBases"
        Me.PictureBoxAdvantageBases.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageBases.TabIndex = 3676
        Me.PictureBoxAdvantageBases.TabStop = False
        '
        'PictureBoxAdvantageResources
        '
        Me.PictureBoxAdvantageResources.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageResources.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageResources.Location = New System.Drawing.Point(100, 64)
        Me.PictureBoxAdvantageResources.Name = "PictureBoxAdvantageResources"
        Me.PictureBoxAdvantageResources.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageResources.TabIndex = 3677
        Me.PictureBoxAdvantageResources.TabStop = False
        '
        'PictureBoxAdvantageSupplyRate
        '
        Me.PictureBoxAdvantageSupplyRate.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageSupplyRate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageSupplyRate.Location = New System.Drawing.Point(100, 96)
        Me.PictureBoxAdvantageSupplyRate.Name = "PictureBoxAdvantageSupplyRate"
        Me.PictureBoxAdvantageSupplyRate.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageSupplyRate.TabIndex = 3679
        Me.PictureBoxAdvantageSupplyRate.TabStop = False
        '
        'PictureBoxAdvantageUnits
        '
        Me.PictureBoxAdvantageUnits.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageUnits.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageUnits.Location = New System.Drawing.Point(100, 176)
        Me.PictureBoxAdvantageUnits.Name = "PictureBoxAdvantageUnits"
        Me.PictureBoxAdvantageUnits.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageUnits.TabIndex = 3680
        Me.PictureBoxAdvantageUnits.TabStop = False
        '
        'PictureBoxAdvantage
        '
        Me.PictureBoxAdvantage.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantage.Location = New System.Drawing.Point(100, 384)
        Me.PictureBoxAdvantage.Name = "PictureBoxAdvantage"
        Me.PictureBoxAdvantage.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantage.TabIndex = 3682
        Me.PictureBoxAdvantage.TabStop = False
        '
        'PictureBoxAdvantageOffensivePotential
        '
        Me.PictureBoxAdvantageOffensivePotential.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageOffensivePotential.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageOffensivePotential.Location = New System.Drawing.Point(100, 248)
        Me.PictureBoxAdvantageOffensivePotential.Name = "PictureBoxAdvantageOffensivePotential"
        Me.PictureBoxAdvantageOffensivePotential.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageOffensivePotential.TabIndex = 3683
        Me.PictureBoxAdvantageOffensivePotential.TabStop = False
        '
        'PictureBoxAdvantageDefensivePotential
        '
        Me.PictureBoxAdvantageDefensivePotential.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageDefensivePotential.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageDefensivePotential.Location = New System.Drawing.Point(100, 280)
        Me.PictureBoxAdvantageDefensivePotential.Name = "PictureBoxAdvantageDefensivePotential"
        Me.PictureBoxAdvantageDefensivePotential.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageDefensivePotential.TabIndex = 3684
        Me.PictureBoxAdvantageDefensivePotential.TabStop = False
        '
        'PictureBoxAdvantageMobility
        '
        Me.PictureBoxAdvantageMobility.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageMobility.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageMobility.Location = New System.Drawing.Point(100, 312)
        Me.PictureBoxAdvantageMobility.Name = "PictureBoxAdvantageMobility"
        Me.PictureBoxAdvantageMobility.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageMobility.TabIndex = 3685
        Me.PictureBoxAdvantageMobility.TabStop = False
        '
        'PictureBoxAdvantageEnergy
        '
        Me.PictureBoxAdvantageEnergy.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxAdvantageEnergy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAdvantageEnergy.Location = New System.Drawing.Point(100, 344)
        Me.PictureBoxAdvantageEnergy.Name = "PictureBoxAdvantageEnergy"
        Me.PictureBoxAdvantageEnergy.Size = New System.Drawing.Size(200, 4)
        Me.PictureBoxAdvantageEnergy.TabIndex = 3686
        Me.PictureBoxAdvantageEnergy.TabStop = False
        '
        'PictureBoxClose
        '
        Me.PictureBoxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxClose.Image = My.Resources.Resources.ExitGame
        Me.PictureBoxClose.Location = New System.Drawing.Point(380, 5)
        Me.PictureBoxClose.Name = "PictureBoxClose"
        Me.PictureBoxClose.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxClose.TabIndex = 3687
        Me.PictureBoxClose.TabStop = False
        '
        'FormStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(400, 400)
        Me.Controls.Add(Me.PictureBoxClose)
        Me.Controls.Add(Me.PictureBoxAdvantageEnergy)
        Me.Controls.Add(Me.PictureBoxAdvantageMobility)
        Me.Controls.Add(Me.PictureBoxAdvantageDefensivePotential)
        Me.Controls.Add(Me.PictureBoxAdvantageOffensivePotential)
        Me.Controls.Add(Me.PictureBoxAdvantage)
        Me.Controls.Add(Me.PictureBoxAdvantageUnits)
        Me.Controls.Add(Me.PictureBoxAdvantageSupplyRate)
        Me.Controls.Add(Me.PictureBoxAdvantageResources)
        Me.Controls.Add(Me.PictureBoxAdvantageBases)
        Me.Controls.Add(Me.LabelEnergy)
        Me.Controls.Add(Me.LabelMobility)
        Me.Controls.Add(Me.LabelDefensivePotential)
        Me.Controls.Add(Me.LabelOffensivePotential)
        Me.Controls.Add(Me.LabelAdvantage)
        Me.Controls.Add(Me.LabelAttackersDefenders)
        Me.Controls.Add(Me.LabelUnits)
        Me.Controls.Add(Me.LabelResourceIncrease)
        Me.Controls.Add(Me.LabelResources)
        Me.Controls.Add(Me.LabelRedEnergy)
        Me.Controls.Add(Me.LabelRedMobility)
        Me.Controls.Add(Me.LabelRedDefensivePotential)
        Me.Controls.Add(Me.LabelRedOffensivePotential)
        Me.Controls.Add(Me.LabelRedAdvantage)
        Me.Controls.Add(Me.LabelRedAttackersDefenders)
        Me.Controls.Add(Me.LabelRedUnits)
        Me.Controls.Add(Me.LabelRedSupplyRate)
        Me.Controls.Add(Me.LabelRedResources)
        Me.Controls.Add(Me.LabelBlueEnergy)
        Me.Controls.Add(Me.LabelBlueMobility)
        Me.Controls.Add(Me.LabelBlueDefensivePotential)
        Me.Controls.Add(Me.LabelBlueOffensivePotential)
        Me.Controls.Add(Me.LabelBlueAdvantage)
        Me.Controls.Add(Me.LabelBlueAttackersDefenders)
        Me.Controls.Add(Me.LabelBlueUnits)
        Me.Controls.Add(Me.LabelBlueSupplyRate)
        Me.Controls.Add(Me.LabelRedBases)
        Me.Controls.Add(Me.LabelBlueResources)
        Me.Controls.Add(Me.LabelBases)
        Me.Controls.Add(Me.LabelBlueBases)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStatus"
        Me.Opacity = 0.9R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.ForestGreen
        CType(Me.PictureBoxAdvantageBases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageResources, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageSupplyRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageOffensivePotential, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageDefensivePotential, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageMobility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAdvantageEnergy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelBlueBases As System.Windows.Forms.Label
    Friend WithEvents LabelBases As System.Windows.Forms.Label
    Friend WithEvents LabelBlueResources As System.Windows.Forms.Label
    Friend WithEvents LabelRedBases As System.Windows.Forms.Label
    Friend WithEvents LabelBlueSupplyRate As System.Windows.Forms.Label
    Friend WithEvents LabelBlueUnits As System.Windows.Forms.Label
    Friend WithEvents LabelBlueAttackersDefenders As System.Windows.Forms.Label
    Friend WithEvents LabelBlueAdvantage As System.Windows.Forms.Label
    Friend WithEvents LabelBlueOffensivePotential As System.Windows.Forms.Label
    Friend WithEvents LabelBlueDefensivePotential As System.Windows.Forms.Label
    Friend WithEvents LabelBlueMobility As System.Windows.Forms.Label
    Friend WithEvents LabelBlueEnergy As System.Windows.Forms.Label
    Friend WithEvents LabelRedResources As System.Windows.Forms.Label
    Friend WithEvents LabelRedSupplyRate As System.Windows.Forms.Label
    Friend WithEvents LabelRedUnits As System.Windows.Forms.Label
    Friend WithEvents LabelRedAttackersDefenders As System.Windows.Forms.Label
    Friend WithEvents LabelRedAdvantage As System.Windows.Forms.Label
    Friend WithEvents LabelRedOffensivePotential As System.Windows.Forms.Label
    Friend WithEvents LabelRedDefensivePotential As System.Windows.Forms.Label
    Friend WithEvents LabelRedMobility As System.Windows.Forms.Label
    Friend WithEvents LabelRedEnergy As System.Windows.Forms.Label
    Friend WithEvents LabelResources As System.Windows.Forms.Label
    Friend WithEvents LabelResourceIncrease As System.Windows.Forms.Label
    Friend WithEvents LabelUnits As System.Windows.Forms.Label
    Friend WithEvents LabelAttackersDefenders As System.Windows.Forms.Label
    Friend WithEvents LabelAdvantage As System.Windows.Forms.Label
    Friend WithEvents LabelOffensivePotential As System.Windows.Forms.Label
    Friend WithEvents LabelDefensivePotential As System.Windows.Forms.Label
    Friend WithEvents LabelMobility As System.Windows.Forms.Label
    Friend WithEvents LabelEnergy As System.Windows.Forms.Label
    Friend WithEvents PictureBoxAdvantageBases As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageResources As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageSupplyRate As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageUnits As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantage As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageOffensivePotential As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageDefensivePotential As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageMobility As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAdvantageEnergy As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxClose As System.Windows.Forms.PictureBox
End Class
