<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOSASRM
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _lblRMType_1 As System.Windows.Forms.Label
	Public WithEvents _lblRMType_0 As System.Windows.Forms.Label
	Public WithEvents lblTopics As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents lblRMType As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOSASRM))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._lblRMType_1 = New System.Windows.Forms.Label
        Me._lblRMType_0 = New System.Windows.Forms.Label
        Me.lblTopics = New System.Windows.Forms.Label
        Me.lblRMType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.lblRMType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "Install OSAS Resource Manager"
        Me.ClientSize = New System.Drawing.Size(330, 92)
        Me.Location = New System.Drawing.Point(333, 277)
        Me.Icon = CType(resources.GetObject("frmOSASRM.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmOSASRM"
        Me._lblRMType_1.Text = "Open Windows Resource Manager Novell"
        Me._lblRMType_1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblRMType_1.ForeColor = System.Drawing.Color.Blue
        Me._lblRMType_1.Size = New System.Drawing.Size(267, 16)
        Me._lblRMType_1.Location = New System.Drawing.Point(48, 56)
        Me._lblRMType_1.TabIndex = 2
        Me._lblRMType_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblRMType_1.BackColor = System.Drawing.Color.Transparent
        Me._lblRMType_1.Enabled = True
        Me._lblRMType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRMType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRMType_1.UseMnemonic = True
        Me._lblRMType_1.Visible = True
        Me._lblRMType_1.AutoSize = False
        Me._lblRMType_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblRMType_1.Name = "_lblRMType_1"
        Me._lblRMType_0.Text = "Open Windows Resource Manager"
        Me._lblRMType_0.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblRMType_0.ForeColor = System.Drawing.Color.Blue
        Me._lblRMType_0.Size = New System.Drawing.Size(220, 16)
        Me._lblRMType_0.Location = New System.Drawing.Point(48, 32)
        Me._lblRMType_0.TabIndex = 1
        Me._lblRMType_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblRMType_0.BackColor = System.Drawing.Color.Transparent
        Me._lblRMType_0.Enabled = True
        Me._lblRMType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRMType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRMType_0.UseMnemonic = True
        Me._lblRMType_0.Visible = True
        Me._lblRMType_0.AutoSize = False
        Me._lblRMType_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblRMType_0.Name = "_lblRMType_0"
        Me.lblTopics.BackColor = System.Drawing.Color.Transparent
        Me.lblTopics.Text = "Select Product to Install"
        Me.lblTopics.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopics.Size = New System.Drawing.Size(185, 25)
        Me.lblTopics.Location = New System.Drawing.Point(40, 8)
        Me.lblTopics.TabIndex = 0
        Me.lblTopics.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTopics.Enabled = True
        Me.lblTopics.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTopics.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTopics.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopics.UseMnemonic = True
        Me.lblTopics.Visible = True
        Me.lblTopics.AutoSize = False
        Me.lblTopics.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblTopics.Name = "lblTopics"
        Me.Controls.Add(_lblRMType_1)
        Me.Controls.Add(_lblRMType_0)
        Me.Controls.Add(lblTopics)
        Me.lblRMType.SetIndex(_lblRMType_1, CType(1, Short))
        Me.lblRMType.SetIndex(_lblRMType_0, CType(0, Short))
        CType(Me.lblRMType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
