<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.sah = New System.Windows.Forms.Button()
        Me.tb = New System.Windows.Forms.TextBox()
        Me.cl = New System.Windows.Forms.Button()
        Me.showy = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DalvaBexSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideIt = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sfd = New System.Windows.Forms.SaveFileDialog()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sah
        '
        Me.sah.Location = New System.Drawing.Point(-1, -1)
        Me.sah.Name = "sah"
        Me.sah.Size = New System.Drawing.Size(116, 33)
        Me.sah.TabIndex = 0
        Me.sah.Text = "Hide"
        Me.sah.UseVisualStyleBackColor = True
        '
        'tb
        '
        Me.tb.Location = New System.Drawing.Point(-1, 32)
        Me.tb.Multiline = True
        Me.tb.Name = "tb"
        Me.tb.Size = New System.Drawing.Size(348, 272)
        Me.tb.TabIndex = 1
        Me.tb.Text = "TypePad by DalvaBex is a way to place your notes down to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "later."
        '
        'cl
        '
        Me.cl.Location = New System.Drawing.Point(231, -1)
        Me.cl.Name = "cl"
        Me.cl.Size = New System.Drawing.Size(116, 33)
        Me.cl.TabIndex = 2
        Me.cl.Text = "Close"
        Me.cl.UseVisualStyleBackColor = True
        '
        'showy
        '
        Me.showy.Enabled = False
        Me.showy.Location = New System.Drawing.Point(115, -1)
        Me.showy.Name = "showy"
        Me.showy.Size = New System.Drawing.Size(116, 33)
        Me.showy.TabIndex = 3
        Me.showy.Text = "Show"
        Me.showy.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DalvaBexSite, Me.HideIt, Me.SaveAsToolStripMenuItem, Me.SaveToolStripMenuItem, Me.OpenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(219, 136)
        '
        'DalvaBexSite
        '
        Me.DalvaBexSite.Name = "DalvaBexSite"
        Me.DalvaBexSite.Size = New System.Drawing.Size(218, 22)
        Me.DalvaBexSite.Text = "Go to DalvaBex Website"
        '
        'HideIt
        '
        Me.HideIt.Name = "HideIt"
        Me.HideIt.Size = New System.Drawing.Size(218, 22)
        Me.HideIt.Text = "Hide This Logo"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.White
        Me.logo.ContextMenuStrip = Me.ContextMenuStrip1
        Me.logo.Image = Global.TypePad.My.Resources.Resources.Dalvabexlogonew
        Me.logo.Location = New System.Drawing.Point(193, 195)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(154, 108)
        Me.logo.TabIndex = 4
        Me.logo.TabStop = False
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(346, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.showy)
        Me.Controls.Add(Me.cl)
        Me.Controls.Add(Me.tb)
        Me.Controls.Add(Me.sah)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sah As System.Windows.Forms.Button
    Friend WithEvents tb As System.Windows.Forms.TextBox
    Friend WithEvents cl As System.Windows.Forms.Button
    Friend WithEvents showy As System.Windows.Forms.Button
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DalvaBexSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideIt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
End Class
