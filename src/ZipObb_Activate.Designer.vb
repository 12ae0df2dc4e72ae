<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZipObb_Activate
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
        Me.components = New System.ComponentModel.Container()
        Dim CalmCyan1 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim CalmCyan2 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZipObb_Activate))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UsernameBox = New System.Windows.Forms.TextBox()
        Me.SerialKeyBox = New System.Windows.Forms.TextBox()
        Me.ActivateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ActivateButton = New GlowingButton.GlowButton()
        Me.CloseButton = New GlowingButton.GlowButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Username :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Serial Key :"
        '
        'UsernameBox
        '
        Me.UsernameBox.Location = New System.Drawing.Point(81, 13)
        Me.UsernameBox.Name = "UsernameBox"
        Me.UsernameBox.Size = New System.Drawing.Size(140, 20)
        Me.UsernameBox.TabIndex = 3
        '
        'SerialKeyBox
        '
        Me.SerialKeyBox.Location = New System.Drawing.Point(81, 39)
        Me.SerialKeyBox.Name = "SerialKeyBox"
        Me.SerialKeyBox.Size = New System.Drawing.Size(140, 20)
        Me.SerialKeyBox.TabIndex = 6
        '
        'ActivateButton
        '
        Me.ActivateButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateButton.Layer = GlowingButton.GlowButton.LayerStatus.Necessary
        Me.ActivateButton.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ActivateButton.Location = New System.Drawing.Point(227, 12)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Renderer = CalmCyan1
        Me.ActivateButton.Size = New System.Drawing.Size(75, 21)
        Me.ActivateButton.TabIndex = 25
        Me.ActivateButton.Text = "Activate"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Layer = GlowingButton.GlowButton.LayerStatus.Necessary
        Me.CloseButton.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.CloseButton.Location = New System.Drawing.Point(227, 39)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Renderer = CalmCyan2
        Me.CloseButton.Size = New System.Drawing.Size(75, 20)
        Me.CloseButton.TabIndex = 26
        Me.CloseButton.Text = "Close"
        '
        'ZipObb_Activate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 69)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ActivateButton)
        Me.Controls.Add(Me.SerialKeyBox)
        Me.Controls.Add(Me.UsernameBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ZipObb_Activate"
        Me.Text = "Activate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UsernameBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialKeyBox As System.Windows.Forms.TextBox
    Friend WithEvents ActivateTimer As System.Windows.Forms.Timer
    Friend WithEvents ActivateButton As GlowingButton.GlowButton
    Friend WithEvents CloseButton As GlowingButton.GlowButton
End Class
