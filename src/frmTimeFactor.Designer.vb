<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeFactor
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbTimeFactorUnits = New System.Windows.Forms.ComboBox
        Me.cbThicknessUnits = New System.Windows.Forms.ComboBox
        Me.cbPermeabilityUnits = New System.Windows.Forms.ComboBox
        Me.tbTimeFactor = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbPermeability = New System.Windows.Forms.TextBox
        Me.tbThickness = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.rbDimensionlessTime = New System.Windows.Forms.RadioButton
        Me.rbDimensionedTime = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 246)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbTimeFactorUnits)
        Me.GroupBox1.Controls.Add(Me.cbThicknessUnits)
        Me.GroupBox1.Controls.Add(Me.cbPermeabilityUnits)
        Me.GroupBox1.Controls.Add(Me.tbTimeFactor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbPermeability)
        Me.GroupBox1.Controls.Add(Me.tbThickness)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 152)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Time Factor Input"
        '
        'cbTimeFactorUnits
        '
        Me.cbTimeFactorUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTimeFactorUnits.FormattingEnabled = True
        Me.cbTimeFactorUnits.Items.AddRange(New Object() {"days", "years"})
        Me.cbTimeFactorUnits.Location = New System.Drawing.Point(100, 61)
        Me.cbTimeFactorUnits.Name = "cbTimeFactorUnits"
        Me.cbTimeFactorUnits.Size = New System.Drawing.Size(61, 24)
        Me.cbTimeFactorUnits.TabIndex = 4
        '
        'cbThicknessUnits
        '
        Me.cbThicknessUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbThicknessUnits.FormattingEnabled = True
        Me.cbThicknessUnits.Items.AddRange(New Object() {"ft", "m"})
        Me.cbThicknessUnits.Location = New System.Drawing.Point(320, 51)
        Me.cbThicknessUnits.Name = "cbThicknessUnits"
        Me.cbThicknessUnits.Size = New System.Drawing.Size(80, 24)
        Me.cbThicknessUnits.TabIndex = 1
        '
        'cbPermeabilityUnits
        '
        Me.cbPermeabilityUnits.CausesValidation = False
        Me.cbPermeabilityUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPermeabilityUnits.FormattingEnabled = True
        Me.cbPermeabilityUnits.Items.AddRange(New Object() {"cm/sec", "m/sec"})
        Me.cbPermeabilityUnits.Location = New System.Drawing.Point(320, 109)
        Me.cbPermeabilityUnits.Name = "cbPermeabilityUnits"
        Me.cbPermeabilityUnits.Size = New System.Drawing.Size(80, 24)
        Me.cbPermeabilityUnits.TabIndex = 3
        '
        'tbTimeFactor
        '
        Me.tbTimeFactor.BackColor = System.Drawing.SystemColors.Control
        Me.tbTimeFactor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTimeFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTimeFactor.Location = New System.Drawing.Point(6, 64)
        Me.tbTimeFactor.Name = "tbTimeFactor"
        Me.tbTimeFactor.Size = New System.Drawing.Size(87, 19)
        Me.tbTimeFactor.TabIndex = 5
        Me.tbTimeFactor.TabStop = False
        Me.tbTimeFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(222, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Permeability at q0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(222, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Thickness at Time Zero"
        '
        'tbPermeability
        '
        Me.tbPermeability.Location = New System.Drawing.Point(225, 109)
        Me.tbPermeability.Name = "tbPermeability"
        Me.tbPermeability.Size = New System.Drawing.Size(89, 22)
        Me.tbPermeability.TabIndex = 2
        '
        'tbThickness
        '
        Me.tbThickness.Location = New System.Drawing.Point(222, 51)
        Me.tbThickness.Name = "tbThickness"
        Me.tbThickness.Size = New System.Drawing.Size(92, 22)
        Me.tbThickness.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(221, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 22)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "________________"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(167, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 55)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "="
        '
        'rbDimensionlessTime
        '
        Me.rbDimensionlessTime.AutoSize = True
        Me.rbDimensionlessTime.Checked = True
        Me.rbDimensionlessTime.Location = New System.Drawing.Point(25, 12)
        Me.rbDimensionlessTime.Name = "rbDimensionlessTime"
        Me.rbDimensionlessTime.Size = New System.Drawing.Size(148, 17)
        Me.rbDimensionlessTime.TabIndex = 1
        Me.rbDimensionlessTime.TabStop = True
        Me.rbDimensionlessTime.Text = "Show Dimensionless Time"
        Me.rbDimensionlessTime.UseVisualStyleBackColor = True
        '
        'rbDimensionedTime
        '
        Me.rbDimensionedTime.AutoSize = True
        Me.rbDimensionedTime.Location = New System.Drawing.Point(25, 53)
        Me.rbDimensionedTime.Name = "rbDimensionedTime"
        Me.rbDimensionedTime.Size = New System.Drawing.Size(246, 17)
        Me.rbDimensionedTime.TabIndex = 2
        Me.rbDimensionedTime.TabStop = True
        Me.rbDimensionedTime.Text = "Show Dimensioned Time Via Time Factor Input"
        Me.rbDimensionedTime.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 249)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Note: Only the Chart uses the Time Factor."
        '
        'frmTimeFactor
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 287)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.rbDimensionedTime)
        Me.Controls.Add(Me.rbDimensionlessTime)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimeFactor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CS2.NET - Time Factor Input for Charting"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbDimensionlessTime As System.Windows.Forms.RadioButton
    Friend WithEvents rbDimensionedTime As System.Windows.Forms.RadioButton
    Friend WithEvents tbThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbPermeability As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbTimeFactor As System.Windows.Forms.TextBox
    Friend WithEvents cbPermeabilityUnits As System.Windows.Forms.ComboBox
    Friend WithEvents cbTimeFactorUnits As System.Windows.Forms.ComboBox
    Friend WithEvents cbThicknessUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
