<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoRun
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
	Public WithEvents _lblBtnText_0 As System.Windows.Forms.Label
	Public WithEvents _lblBtnText_1 As System.Windows.Forms.Label
	Public WithEvents _lblBtnText_2 As System.Windows.Forms.Label
	Public WithEvents _lblBtnText_3 As System.Windows.Forms.Label
	Public WithEvents lblDescr As System.Windows.Forms.Label
	Public WithEvents lblBtnText As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoRun))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._lblBtnText_0 = New System.Windows.Forms.Label()
		Me._lblBtnText_1 = New System.Windows.Forms.Label()
		Me._lblBtnText_2 = New System.Windows.Forms.Label()
		Me._lblBtnText_3 = New System.Windows.Forms.Label()
		Me.lblDescr = New System.Windows.Forms.Label()
		Me.lblBtnText = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.picPointer1 = New System.Windows.Forms.PictureBox()
		Me.picPointer2 = New System.Windows.Forms.PictureBox()
		Me.picPointer3 = New System.Windows.Forms.PictureBox()
		Me.picPointer4 = New System.Windows.Forms.PictureBox()
		CType(Me.lblBtnText, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picPointer1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picPointer2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picPointer3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picPointer4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_lblBtnText_0
		'
		Me._lblBtnText_0.BackColor = System.Drawing.Color.Transparent
		Me._lblBtnText_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBtnText_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBtnText_0.ForeColor = System.Drawing.Color.Black
		Me.lblBtnText.SetIndex(Me._lblBtnText_0, CType(0, Short))
		Me._lblBtnText_0.Location = New System.Drawing.Point(328, 150)
		Me._lblBtnText_0.Name = "_lblBtnText_0"
		Me._lblBtnText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBtnText_0.Size = New System.Drawing.Size(220, 18)
		Me._lblBtnText_0.TabIndex = 0
		Me._lblBtnText_0.Text = "Install OSAS v8.0"
		'
		'_lblBtnText_1
		'
		Me._lblBtnText_1.BackColor = System.Drawing.Color.Transparent
		Me._lblBtnText_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBtnText_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBtnText_1.ForeColor = System.Drawing.Color.Black
		Me.lblBtnText.SetIndex(Me._lblBtnText_1, CType(1, Short))
		Me._lblBtnText_1.Location = New System.Drawing.Point(328, 185)
		Me._lblBtnText_1.Name = "_lblBtnText_1"
		Me._lblBtnText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBtnText_1.Size = New System.Drawing.Size(220, 18)
		Me._lblBtnText_1.TabIndex = 1
		Me._lblBtnText_1.Text = "Online Documentation"
		'
		'_lblBtnText_2
		'
		Me._lblBtnText_2.BackColor = System.Drawing.Color.Transparent
		Me._lblBtnText_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBtnText_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBtnText_2.ForeColor = System.Drawing.Color.Black
		Me.lblBtnText.SetIndex(Me._lblBtnText_2, CType(2, Short))
		Me._lblBtnText_2.Location = New System.Drawing.Point(328, 217)
		Me._lblBtnText_2.Name = "_lblBtnText_2"
		Me._lblBtnText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBtnText_2.Size = New System.Drawing.Size(220, 18)
		Me._lblBtnText_2.TabIndex = 2
		Me._lblBtnText_2.Text = "Browse This CD"
		'
		'_lblBtnText_3
		'
		Me._lblBtnText_3.BackColor = System.Drawing.Color.Transparent
		Me._lblBtnText_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBtnText_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBtnText_3.ForeColor = System.Drawing.Color.Black
		Me.lblBtnText.SetIndex(Me._lblBtnText_3, CType(3, Short))
		Me._lblBtnText_3.Location = New System.Drawing.Point(328, 250)
		Me._lblBtnText_3.Name = "_lblBtnText_3"
		Me._lblBtnText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBtnText_3.Size = New System.Drawing.Size(220, 18)
		Me._lblBtnText_3.TabIndex = 6
		Me._lblBtnText_3.Text = "Install Other Products"
		'
		'lblDescr
		'
		Me.lblDescr.BackColor = System.Drawing.Color.Transparent
		Me.lblDescr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDescr.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescr.ForeColor = System.Drawing.Color.Black
		Me.lblDescr.Location = New System.Drawing.Point(308, 320)
		Me.lblDescr.Name = "lblDescr"
		Me.lblDescr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDescr.Size = New System.Drawing.Size(292, 38)
		Me.lblDescr.TabIndex = 3
		'
		'picPointer1
		'
		Me.picPointer1.BackColor = System.Drawing.Color.Transparent
		Me.picPointer1.Location = New System.Drawing.Point(311, 152)
		Me.picPointer1.Name = "picPointer1"
		Me.picPointer1.Size = New System.Drawing.Size(15, 15)
		Me.picPointer1.TabIndex = 7
		Me.picPointer1.TabStop = False
		Me.picPointer1.Visible = False
		'
		'picPointer2
		'
		Me.picPointer2.BackColor = System.Drawing.Color.Transparent
		Me.picPointer2.Location = New System.Drawing.Point(311, 187)
		Me.picPointer2.Name = "picPointer2"
		Me.picPointer2.Size = New System.Drawing.Size(15, 15)
		Me.picPointer2.TabIndex = 10
		Me.picPointer2.TabStop = False
		Me.picPointer2.Visible = False
		'
		'picPointer3
		'
		Me.picPointer3.BackColor = System.Drawing.Color.Transparent
		Me.picPointer3.Location = New System.Drawing.Point(311, 219)
		Me.picPointer3.Name = "picPointer3"
		Me.picPointer3.Size = New System.Drawing.Size(15, 15)
		Me.picPointer3.TabIndex = 11
		Me.picPointer3.TabStop = False
		Me.picPointer3.Visible = False
		'
		'picPointer4
		'
		Me.picPointer4.BackColor = System.Drawing.Color.Transparent
		Me.picPointer4.Location = New System.Drawing.Point(311, 252)
		Me.picPointer4.Name = "picPointer4"
		Me.picPointer4.Size = New System.Drawing.Size(15, 15)
		Me.picPointer4.TabIndex = 9
		Me.picPointer4.TabStop = False
		Me.picPointer4.Visible = False
		'
		'frmAutoRun
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(23.0!, 45.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.ClientSize = New System.Drawing.Size(599, 357)
		Me.Controls.Add(picPointer1)
		Me.Controls.Add(picPointer2)
		Me.Controls.Add(picPointer3)
		Me.Controls.Add(picPointer4)
		Me.Controls.Add(_lblBtnText_0)
		Me.Controls.Add(_lblBtnText_1)
		Me.Controls.Add(_lblBtnText_2)
		Me.Controls.Add(_lblBtnText_3)
		Me.Controls.Add(lblDescr)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(77, 374)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmAutoRun"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Cymedex OSAS CD-ROM"
		CType(Me.lblBtnText, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picPointer1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picPointer2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picPointer3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picPointer4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents picPointer1 As System.Windows.Forms.PictureBox
	Friend WithEvents picPointer2 As System.Windows.Forms.PictureBox
	Friend WithEvents picPointer3 As System.Windows.Forms.PictureBox
	Friend WithEvents picPointer4 As System.Windows.Forms.PictureBox
#End Region
End Class
