<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExitGame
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
        Me.LabelExitGame = New System.Windows.Forms.Label()
        Me.LabelExit = New System.Windows.Forms.Label()
        Me.LabelBack = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelExitGame
        '
        Me.LabelExitGame.BackColor = System.Drawing.Color.Transparent
        Me.LabelExitGame.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelExitGame.ForeColor = System.Drawing.Color.White
        Me.LabelExitGame.Location = New System.Drawing.Point(10, 10)
        Me.LabelExitGame.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelExitGame.Name = "LabelExitGame"
        Me.LabelExitGame.Size = New System.Drawing.Size(380, 50)
        Me.LabelExitGame.TabIndex = 0
        Me.LabelExitGame.Text = "[EXIT GAME]"
        Me.LabelExitGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelExit
        '
        Me.LabelExit.BackColor = System.Drawing.Color.Transparent
        Me.LabelExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelExit.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelExit.ForeColor = System.Drawing.Color.White
        Me.LabelExit.Location = New System.Drawing.Point(10, 80)
        Me.LabelExit.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelExit.Name = "LabelExit"
        Me.LabelExit.Size = New System.Drawing.Size(380, 40)
        Me.LabelExit.TabIndex = 1
        Me.LabelExit.Text = "[EXIT]"
        Me.LabelExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBack
        '
        Me.LabelBack.BackColor = System.Drawing.Color.Transparent
        Me.LabelBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelBack.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBack.ForeColor = System.Drawing.Color.White
        Me.LabelBack.Location = New System.Drawing.Point(10, 140)
        Me.LabelBack.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBack.Name = "LabelBack"
        Me.LabelBack.Size = New System.Drawing.Size(380, 40)
        Me.LabelBack.TabIndex = 2
        Me.LabelBack.Text = "[BACK]"
        Me.LabelBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormExitGame
        '
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.LabelBack)
        Me.Controls.Add(Me.LabelExit)
        Me.Controls.Add(Me.LabelExitGame)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormExitGame"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelExitGame As System.Windows.Forms.Label
    Friend WithEvents LabelExit As System.Windows.Forms.Label
    Friend WithEvents LabelBack As System.Windows.Forms.Label
End Class
