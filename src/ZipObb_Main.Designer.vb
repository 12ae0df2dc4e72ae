<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZipObb_Main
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
        Dim CalmCyan3 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim CalmCyan4 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim CalmCyan5 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim CalmCyan6 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim CalmCyan7 As GlowingButton.CalmCyan = New GlowingButton.CalmCyan()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZipObb_Main))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.FormatType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.FilenameBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DestinationBox = New System.Windows.Forms.TextBox()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.Percentage = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Version = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Convert = New GlowingButton.GlowButton()
        Me.Quit = New GlowingButton.GlowButton()
        Me.ActivateButton = New GlowingButton.GlowButton()
        Me.AboutButton = New GlowingButton.GlowButton()
        Me.Cancel = New GlowingButton.GlowButton()
        Me.Browse2 = New GlowingButton.GlowButton()
        Me.Browse = New GlowingButton.GlowButton()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 88)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(408, 32)
        Me.ProgressBar1.TabIndex = 3
        '
        'FormatType
        '
        Me.FormatType.Enabled = False
        Me.FormatType.FormattingEnabled = True
        Me.FormatType.Items.AddRange(New Object() {".obb", ".zip", ".rar"})
        Me.FormatType.Location = New System.Drawing.Point(80, 61)
        Me.FormatType.Name = "FormatType"
        Me.FormatType.Size = New System.Drawing.Size(178, 21)
        Me.FormatType.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "File :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Convert to :"
        '
        'OpenFile
        '
        Me.OpenFile.FileName = "OpenFileDialog1"
        '
        'FilenameBox
        '
        Me.FilenameBox.Location = New System.Drawing.Point(80, 9)
        Me.FilenameBox.Name = "FilenameBox"
        Me.FilenameBox.Size = New System.Drawing.Size(178, 20)
        Me.FilenameBox.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Destination :"
        '
        'DestinationBox
        '
        Me.DestinationBox.Location = New System.Drawing.Point(80, 35)
        Me.DestinationBox.Name = "DestinationBox"
        Me.DestinationBox.Size = New System.Drawing.Size(178, 20)
        Me.DestinationBox.TabIndex = 11
        '
        'Percentage
        '
        Me.Percentage.AutoSize = True
        Me.Percentage.BackColor = System.Drawing.SystemColors.Control
        Me.Percentage.Location = New System.Drawing.Point(426, 98)
        Me.Percentage.Name = "Percentage"
        Me.Percentage.Size = New System.Drawing.Size(13, 13)
        Me.Percentage.TabIndex = 14
        Me.Percentage.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(445, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "%"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Version})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 126)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(584, 22)
        Me.StatusStrip1.TabIndex = 17
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Version
        '
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(79, 17)
        Me.Version.Text = "Version : 1.0.3"
        '
        'Convert
        '
        Me.Convert.BackColor = System.Drawing.Color.Transparent
        Me.Convert.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Convert.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.Convert.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Convert.Location = New System.Drawing.Point(346, 6)
        Me.Convert.Name = "Convert"
        Me.Convert.Renderer = CalmCyan1
        Me.Convert.Size = New System.Drawing.Size(115, 76)
        Me.Convert.TabIndex = 18
        Me.Convert.Text = "Convert"
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Transparent
        Me.Quit.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.Quit.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Quit.Location = New System.Drawing.Point(467, 88)
        Me.Quit.Name = "Quit"
        Me.Quit.Renderer = CalmCyan2
        Me.Quit.Size = New System.Drawing.Size(105, 35)
        Me.Quit.TabIndex = 19
        Me.Quit.Text = "Exit"
        '
        'ActivateButton
        '
        Me.ActivateButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateButton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateButton.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.ActivateButton.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ActivateButton.Location = New System.Drawing.Point(467, 6)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Renderer = CalmCyan3
        Me.ActivateButton.Size = New System.Drawing.Size(105, 35)
        Me.ActivateButton.TabIndex = 20
        Me.ActivateButton.Text = "Activate"
        '
        'AboutButton
        '
        Me.AboutButton.BackColor = System.Drawing.Color.Transparent
        Me.AboutButton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutButton.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.AboutButton.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.AboutButton.Location = New System.Drawing.Point(467, 47)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Renderer = CalmCyan4
        Me.AboutButton.Size = New System.Drawing.Size(105, 35)
        Me.AboutButton.TabIndex = 21
        Me.AboutButton.Text = "About"
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Cancel.Enabled = False
        Me.Cancel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.Cancel.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Cancel.Location = New System.Drawing.Point(264, 61)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Renderer = CalmCyan5
        Me.Cancel.Size = New System.Drawing.Size(75, 21)
        Me.Cancel.TabIndex = 22
        Me.Cancel.Text = "Cancel"
        '
        'Browse2
        '
        Me.Browse2.BackColor = System.Drawing.Color.Transparent
        Me.Browse2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse2.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.Browse2.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Browse2.Location = New System.Drawing.Point(264, 35)
        Me.Browse2.Name = "Browse2"
        Me.Browse2.Renderer = CalmCyan6
        Me.Browse2.Size = New System.Drawing.Size(75, 20)
        Me.Browse2.TabIndex = 23
        Me.Browse2.Text = "Browse"
        '
        'Browse
        '
        Me.Browse.BackColor = System.Drawing.Color.Transparent
        Me.Browse.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse.Layer = GlowingButton.GlowButton.LayerStatus.Normal
        Me.Browse.LayerColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Browse.Location = New System.Drawing.Point(265, 9)
        Me.Browse.Name = "Browse"
        Me.Browse.Renderer = CalmCyan7
        Me.Browse.Size = New System.Drawing.Size(75, 20)
        Me.Browse.TabIndex = 24
        Me.Browse.Text = "Browse"
        '
        'ZipObb_Main
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 148)
        Me.Controls.Add(Me.Browse)
        Me.Controls.Add(Me.Browse2)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.ActivateButton)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.Convert)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Percentage)
        Me.Controls.Add(Me.DestinationBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FilenameBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FormatType)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ZipObb_Main"
        Me.Text = "ZipObb (Unregistered)"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FormatType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FilenameBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DestinationBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Percentage As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Version As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Convert As GlowingButton.GlowButton
    Friend WithEvents Quit As GlowingButton.GlowButton
    Friend WithEvents ActivateButton As GlowingButton.GlowButton
    Friend WithEvents AboutButton As GlowingButton.GlowButton
    Friend WithEvents Cancel As GlowingButton.GlowButton
    Friend WithEvents Browse2 As GlowingButton.GlowButton
    Friend WithEvents Browse As GlowingButton.GlowButton

End Class
