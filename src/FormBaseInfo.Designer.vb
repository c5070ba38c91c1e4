<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBaseInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBaseInfo))
        Me.LabelBaseInfo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelBaseInfo
        '
        Me.LabelBaseInfo.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaseInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBaseInfo.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBaseInfo.Location = New System.Drawing.Point(0, 0)
        Me.LabelBaseInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBaseInfo.Name = "LabelBaseInfo"
        Me.LabelBaseInfo.Size = New System.Drawing.Size(200, 50)
        Me.LabelBaseInfo.TabIndex = 4
        Me.LabelBaseInfo.Text = "[Base]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Resources: 00000]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Belonging fields: 000]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Supply rate:" & _
            " 000 %]"
        Me.LabelBaseInfo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FormBaseInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(200, 50)
        Me.Controls.Add(Me.LabelBaseInfo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormBaseInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelBaseInfo As System.Windows.Forms.Label
End Class
