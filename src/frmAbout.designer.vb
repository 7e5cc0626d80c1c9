<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents LinkLabelTCW As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureHHS As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelDrFox As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureHHSwith As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelZedGraph As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxIcon As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.LinkLabelTCW = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabelDrFox = New System.Windows.Forms.LinkLabel()
        Me.PictureHHS = New System.Windows.Forms.PictureBox()
        Me.PictureHHSwith = New System.Windows.Forms.PictureBox()
        Me.LinkLabelZedGraph = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxIcon = New System.Windows.Forms.PictureBox()
        CType(Me.PictureHHS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureHHSwith, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(517, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "CS2: A PIECEWISE-LINEAR MODEL FOR LARGE-STRAIN CONSOLIDATION"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(525, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "International Journal for Numerical and Analytical Methods in Geomechanics, Vol. 3" & _
            "1. 453-475 (1997)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(443, 333)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(64, 32)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this form.")
        '
        'LinkLabelTCW
        '
        Me.LinkLabelTCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelTCW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelTCW.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelTCW.LinkArea = New System.Windows.Forms.LinkArea(27, 30)
        Me.LinkLabelTCW.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelTCW.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabelTCW.Location = New System.Drawing.Point(110, 126)
        Me.LinkLabelTCW.Name = "LinkLabelTCW"
        Me.LinkLabelTCW.Size = New System.Drawing.Size(318, 20)
        Me.LinkLabelTCW.TabIndex = 1
        Me.LinkLabelTCW.TabStop = True
        Me.LinkLabelTCW.Text = "Application Programmed By: Sample Programmer, P.E."
        Me.LinkLabelTCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabelTCW, "Click to open www.programmer-site.example")
        Me.LinkLabelTCW.UseCompatibleTextRendering = True
        '
        'LinkLabelDrFox
        '
        Me.LinkLabelDrFox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelDrFox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelDrFox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelDrFox.LinkArea = New System.Windows.Forms.LinkArea(51, 18)
        Me.LinkLabelDrFox.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelDrFox.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabelDrFox.Location = New System.Drawing.Point(4, 16)
        Me.LinkLabelDrFox.Name = "LinkLabelDrFox"
        Me.LinkLabelDrFox.Size = New System.Drawing.Size(476, 24)
        Me.LinkLabelDrFox.TabIndex = 3
        Me.LinkLabelDrFox.TabStop = True
        Me.LinkLabelDrFox.Text = "CS2.NET is based on a published numerical model by Dr. Sample Modeler and Second " & _
            "Author."
        Me.LinkLabelDrFox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabelDrFox, "Click to go to the UCSD web site...")
        Me.LinkLabelDrFox.UseCompatibleTextRendering = True
        '
        'PictureHHS
        '
        Me.PictureHHS.Image = Global.CS2.NET.My.Resources.Resources.aether_logo
        Me.PictureHHS.Location = New System.Drawing.Point(150, 176)
        Me.PictureHHS.Name = "PictureHHS"
        Me.PictureHHS.Size = New System.Drawing.Size(239, 161)
        Me.PictureHHS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureHHS.TabIndex = 22
        Me.PictureHHS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureHHS, "Click to open www.sponsor-company.example")
        '
        'PictureHHSwith
        '
        Me.PictureHHSwith.Image = Global.CS2.NET.My.Resources.Resources.aether_logo_with_border
        Me.PictureHHSwith.Location = New System.Drawing.Point(135, 161)
        Me.PictureHHSwith.Name = "PictureHHSwith"
        Me.PictureHHSwith.Size = New System.Drawing.Size(268, 191)
        Me.PictureHHSwith.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureHHSwith.TabIndex = 24
        Me.PictureHHSwith.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureHHSwith, "Click to open www.sponsor-company.example")
        Me.PictureHHSwith.Visible = False
        '
        'LinkLabelZedGraph
        '
        Me.LinkLabelZedGraph.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelZedGraph.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelZedGraph.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelZedGraph.LinkArea = New System.Windows.Forms.LinkArea(12, 8)
        Me.LinkLabelZedGraph.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelZedGraph.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabelZedGraph.Location = New System.Drawing.Point(110, 106)
        Me.LinkLabelZedGraph.Name = "LinkLabelZedGraph"
        Me.LinkLabelZedGraph.Size = New System.Drawing.Size(318, 20)
        Me.LinkLabelZedGraph.TabIndex = 2
        Me.LinkLabelZedGraph.TabStop = True
        Me.LinkLabelZedGraph.Text = "Charting by ZedGraph"
        Me.LinkLabelZedGraph.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabelZedGraph, "Click to go to http://sourceforge.net/projects/zedgraph/...")
        Me.LinkLabelZedGraph.UseCompatibleTextRendering = True
        '
        'PictureBoxIcon
        '
        Me.PictureBoxIcon.Image = CType(resources.GetObject("PictureBoxIcon.Image"), System.Drawing.Image)
        Me.PictureBoxIcon.Location = New System.Drawing.Point(486, 12)
        Me.PictureBoxIcon.Name = "PictureBoxIcon"
        Me.PictureBoxIcon.Size = New System.Drawing.Size(40, 40)
        Me.PictureBoxIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxIcon.TabIndex = 4
        Me.PictureBoxIcon.TabStop = False
        '
        'frmAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(538, 377)
        Me.Controls.Add(Me.LinkLabelZedGraph)
        Me.Controls.Add(Me.LinkLabelDrFox)
        Me.Controls.Add(Me.PictureHHS)
        Me.Controls.Add(Me.LinkLabelTCW)
        Me.Controls.Add(Me.PictureBoxIcon)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureHHSwith)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(544, 312)
        Me.Name = "frmAbout"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CS2 .NET"
        Me.TopMost = True
        CType(Me.PictureHHS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureHHSwith, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
