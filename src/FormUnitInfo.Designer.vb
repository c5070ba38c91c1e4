<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUnitInfo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormUnitInfo))
        Me.PictureBoxEnergy = New System.Windows.Forms.PictureBox()
        Me.PictureBoxEnergyLost = New System.Windows.Forms.PictureBox()
        Me.LabelUnitName = New System.Windows.Forms.Label()
        Me.PictureBoxAmmo1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo6 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo7 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAmmo8 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBoxEnergy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEnergyLost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAmmo8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxEnergy
        '
        Me.PictureBoxEnergy.BackColor = System.Drawing.Color.Lime
        Me.PictureBoxEnergy.Location = New System.Drawing.Point(0, 16)
        Me.PictureBoxEnergy.Name = "PictureBoxEnergy"
        Me.PictureBoxEnergy.Size = New System.Drawing.Size(142, 16)
        Me.PictureBoxEnergy.TabIndex = 5
        Me.PictureBoxEnergy.TabStop = False
        '
        'PictureBoxEnergyLost
        '
        Me.PictureBoxEnergyLost.BackColor = System.Drawing.Color.Maroon
        Me.PictureBoxEnergyLost.Location = New System.Drawing.Point(0, 16)
        Me.PictureBoxEnergyLost.Name = "PictureBoxEnergyLost"
        Me.PictureBoxEnergyLost.Size = New System.Drawing.Size(200, 16)
        Me.PictureBoxEnergyLost.TabIndex = 4
        Me.PictureBoxEnergyLost.TabStop = False
        '
        'LabelUnitName
        '
        Me.LabelUnitName.BackColor = System.Drawing.Color.Transparent
        Me.LabelUnitName.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelUnitName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUnitName.Location = New System.Drawing.Point(0, 0)
        Me.LabelUnitName.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnitName.Name = "LabelUnitName"
        Me.LabelUnitName.Size = New System.Drawing.Size(200, 16)
        Me.LabelUnitName.TabIndex = 3
        Me.LabelUnitName.Text = "[Unit name]"
        '
        'PictureBoxAmmo1
        '
        Me.PictureBoxAmmo1.Image = CType(resources.GetObject("PictureBoxAmmo1.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo1.Location = New System.Drawing.Point(10, 34)
        Me.PictureBoxAmmo1.Name = "PictureBoxAmmo1"
        Me.PictureBoxAmmo1.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo1.TabIndex = 6
        Me.PictureBoxAmmo1.TabStop = False
        '
        'PictureBoxAmmo2
        '
        Me.PictureBoxAmmo2.Image = CType(resources.GetObject("PictureBoxAmmo2.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo2.Location = New System.Drawing.Point(34, 34)
        Me.PictureBoxAmmo2.Name = "PictureBoxAmmo2"
        Me.PictureBoxAmmo2.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo2.TabIndex = 7
        Me.PictureBoxAmmo2.TabStop = False
        '
        'PictureBoxAmmo3
        '
        Me.PictureBoxAmmo3.Image = CType(resources.GetObject("PictureBoxAmmo3.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo3.Location = New System.Drawing.Point(58, 34)
        Me.PictureBoxAmmo3.Name = "PictureBoxAmmo3"
        Me.PictureBoxAmmo3.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo3.TabIndex = 8
        Me.PictureBoxAmmo3.TabStop = False
        '
        'PictureBoxAmmo4
        '
        Me.PictureBoxAmmo4.Image = CType(resources.GetObject("PictureBoxAmmo4.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo4.Location = New System.Drawing.Point(82, 34)
        Me.PictureBoxAmmo4.Name = "PictureBoxAmmo4"
        Me.PictureBoxAmmo4.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo4.TabIndex = 9
        Me.PictureBoxAmmo4.TabStop = False
        '
        'PictureBoxAmmo5
        '
        Me.PictureBoxAmmo5.Image = CType(resources.GetObject("PictureBoxAmmo5.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo5.Location = New System.Drawing.Point(106, 34)
        Me.PictureBoxAmmo5.Name = "PictureBoxAmmo5"
        Me.PictureBoxAmmo5.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo5.TabIndex = 10
        Me.PictureBoxAmmo5.TabStop = False
        '
        'PictureBoxAmmo6
        '
        Me.PictureBoxAmmo6.Image = CType(resources.GetObject("PictureBoxAmmo6.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo6.Location = New System.Drawing.Point(130, 34)
        Me.PictureBoxAmmo6.Name = "PictureBoxAmmo6"
        Me.PictureBoxAmmo6.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo6.TabIndex = 11
        Me.PictureBoxAmmo6.TabStop = False
        '
        'PictureBoxAmmo7
        '
        Me.PictureBoxAmmo7.Image = CType(resources.GetObject("PictureBoxAmmo7.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo7.Location = New System.Drawing.Point(154, 34)
        Me.PictureBoxAmmo7.Name = "PictureBoxAmmo7"
        Me.PictureBoxAmmo7.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo7.TabIndex = 12
        Me.PictureBoxAmmo7.TabStop = False
        '
        'PictureBoxAmmo8
        '
        Me.PictureBoxAmmo8.Image = CType(resources.GetObject("PictureBoxAmmo8.Image"), System.Drawing.Image)
        Me.PictureBoxAmmo8.Location = New System.Drawing.Point(178, 34)
        Me.PictureBoxAmmo8.Name = "PictureBoxAmmo8"
        Me.PictureBoxAmmo8.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxAmmo8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAmmo8.TabIndex = 13
        Me.PictureBoxAmmo8.TabStop = False
        '
        'FormUnitInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(201, 48)
        Me.Controls.Add(Me.PictureBoxAmmo8)
        Me.Controls.Add(Me.PictureBoxAmmo7)
        Me.Controls.Add(Me.PictureBoxAmmo6)
        Me.Controls.Add(Me.PictureBoxAmmo5)
        Me.Controls.Add(Me.PictureBoxAmmo4)
        Me.Controls.Add(Me.PictureBoxAmmo3)
        Me.Controls.Add(Me.PictureBoxAmmo2)
        Me.Controls.Add(Me.PictureBoxAmmo1)
        Me.Controls.Add(Me.PictureBoxEnergy)
        Me.Controls.Add(Me.PictureBoxEnergyLost)
        Me.Controls.Add(Me.LabelUnitName)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormUnitInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer))
        CType(Me.PictureBoxEnergy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxEnergyLost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAmmo8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBoxEnergy As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxEnergyLost As System.Windows.Forms.PictureBox
    Friend WithEvents LabelUnitName As System.Windows.Forms.Label
    Friend WithEvents PictureBoxAmmo1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAmmo8 As System.Windows.Forms.PictureBox
End Class
