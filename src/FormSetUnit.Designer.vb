<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetUnit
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
        Me.LabelUnitClassFA = New System.Windows.Forms.Label()
        Me.LabelUnitClassMA = New System.Windows.Forms.Label()
        Me.LabelUnitClassSA = New System.Windows.Forms.Label()
        Me.LabelUnitClassFD = New System.Windows.Forms.Label()
        Me.LabelUnitClassMD = New System.Windows.Forms.Label()
        Me.LabelUnitClassRD = New System.Windows.Forms.Label()
        Me.LabelUnitClassT = New System.Windows.Forms.Label()
        Me.PictureBoxClose = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelUnitClassFA
        '
        Me.LabelUnitClassFA.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassFA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassFA.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassFA.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassFA.Location = New System.Drawing.Point(10, 22)
        Me.LabelUnitClassFA.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassFA.Name = "LabelUnitClassFA"
        Me.LabelUnitClassFA.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassFA.TabIndex = 0
        Me.LabelUnitClassFA.Text = "[Foot attacker]"
        Me.LabelUnitClassFA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUnitClassMA
        '
        Me.LabelUnitClassMA.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassMA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassMA.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassMA.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassMA.Location = New System.Drawing.Point(10, 47)
        Me.LabelUnitClassMA.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassMA.Name = "LabelUnitClassMA"
        Me.LabelUnitClassMA.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassMA.TabIndex = 1
        Me.LabelUnitClassMA.Text = "[Motorized attacker]"
        Me.LabelUnitClassMA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUnitClassSA
        '
        Me.LabelUnitClassSA.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassSA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassSA.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassSA.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassSA.Location = New System.Drawing.Point(10, 72)
        Me.LabelUnitClassSA.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassSA.Name = "LabelUnitClassSA"
        Me.LabelUnitClassSA.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassSA.TabIndex = 2
        Me.LabelUnitClassSA.Text = "[Superfast attacker]"
        Me.LabelUnitClassSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUnitClassFD
        '
        Me.LabelUnitClassFD.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassFD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassFD.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassFD.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassFD.Location = New System.Drawing.Point(10, 97)
        Me.LabelUnitClassFD.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassFD.Name = "LabelUnitClassFD"
        Me.LabelUnitClassFD.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassFD.TabIndex = 3
        Me.LabelUnitClassFD.Text = "[Foot defender]"
        Me.LabelUnitClassFD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUnitClassMD
        '
        Me.LabelUnitClassMD.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassMD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassMD.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassMD.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassMD.Location = New System.Drawing.Point(10, 122)
        Me.LabelUnitClassMD.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassMD.Name = "LabelUnitClassMD"
        Me.LabelUnitClassMD.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassMD.TabIndex = 4
        Me.LabelUnitClassMD.Text = "[Motorized defender]"
        Me.LabelUnitClassMD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUnitClassRD
        '
        Me.LabelUnitClassRD.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassRD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassRD.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassRD.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassRD.Location = New System.Drawing.Point(10, 147)
        Me.LabelUnitClassRD.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassRD.Name = "LabelUnitClassRD"
        Me.LabelUnitClassRD.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassRD.TabIndex = 5
        Me.LabelUnitClassRD.Text = "[Rocket defender]"
        Me.LabelUnitClassRD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUnitClassT
        '
        Me.LabelUnitClassT.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitClassT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUnitClassT.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitClassT.ForeColor = System.Drawing.Color.Black
        Me.LabelUnitClassT.Location = New System.Drawing.Point(10, 172)
        Me.LabelUnitClassT.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitClassT.Name = "LabelUnitClassT"
        Me.LabelUnitClassT.Size = New System.Drawing.Size(165, 24)
        Me.LabelUnitClassT.TabIndex = 6
        Me.LabelUnitClassT.Text = "[Transporter]"
        Me.LabelUnitClassT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxClose
        '
        Me.PictureBoxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxClose.Image = My.Resources.Resources.ExitGame
        Me.PictureBoxClose.Location = New System.Drawing.Point(180, 4)
        Me.PictureBoxClose.Name = "PictureBoxClose"
        Me.PictureBoxClose.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxClose.TabIndex = 7
        Me.PictureBoxClose.TabStop = False
        '
        'FormSetUnit
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(200, 200)
        Me.Controls.Add(Me.PictureBoxClose)
        Me.Controls.Add(Me.LabelUnitClassT)
        Me.Controls.Add(Me.LabelUnitClassRD)
        Me.Controls.Add(Me.LabelUnitClassMD)
        Me.Controls.Add(Me.LabelUnitClassFD)
        Me.Controls.Add(Me.LabelUnitClassSA)
        Me.Controls.Add(Me.LabelUnitClassMA)
        Me.Controls.Add(Me.LabelUnitClassFA)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormSetUnit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelUnitClassFA As System.Windows.Forms.Label
    Friend WithEvents LabelUnitClassMA As System.Windows.Forms.Label
    Friend WithEvents LabelUnitClassSA As System.Windows.Forms.Label
    Friend WithEvents LabelUnitClassFD As System.Windows.Forms.Label
    Friend WithEvents LabelUnitClassMD As System.Windows.Forms.Label
    Friend WithEvents LabelUnitClassRD As System.Windows.Forms.Label
    Friend WithEvents LabelUnitClassT As System.Windows.Forms.Label
    Friend WithEvents PictureBoxClose As System.Windows.Forms.PictureBox
End Class
