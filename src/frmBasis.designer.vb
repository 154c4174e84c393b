<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBasis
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
    Public WithEvents _InstBasisProducts_2 As System.Windows.Forms.Label
    Public WithEvents _InstBasisProducts_1 As System.Windows.Forms.Label
    Public WithEvents _lblTopics_0 As System.Windows.Forms.Label
    Public WithEvents InstBasisProducts As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblTopics As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    '''''''''''''''''''''''''''''''''''''''''''''''''
    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    '''''''''''''''''''''''''''''''''''''''''''''''''
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBasis))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._InstBasisProducts_2 = New System.Windows.Forms.Label
        Me._InstBasisProducts_1 = New System.Windows.Forms.Label
        Me._lblTopics_0 = New System.Windows.Forms.Label
        Me.InstBasisProducts = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblTopics = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.picPointer2 = New System.Windows.Forms.PictureBox
        Me.picPointer1 = New System.Windows.Forms.PictureBox
        CType(Me.InstBasisProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTopics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_InstBasisProducts_2
        '
        Me._InstBasisProducts_2.BackColor = System.Drawing.Color.Transparent
        Me._InstBasisProducts_2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InstBasisProducts_2.ForeColor = System.Drawing.Color.Black
        Me.InstBasisProducts.SetIndex(Me._InstBasisProducts_2, CType(2, Short))
        Me._InstBasisProducts_2.Location = New System.Drawing.Point(41, 68)
        Me._InstBasisProducts_2.Name = "_InstBasisProducts_2"
        Me._InstBasisProducts_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._InstBasisProducts_2.Size = New System.Drawing.Size(277, 16)
        Me._InstBasisProducts_2.TabIndex = 2
        Me._InstBasisProducts_2.Text = "Enhanced Payroll Tax Reporting Viewer"
        '
        '_InstBasisProducts_1
        '
        Me._InstBasisProducts_1.BackColor = System.Drawing.Color.Transparent
        Me._InstBasisProducts_1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InstBasisProducts_1.ForeColor = System.Drawing.Color.Black
        Me.InstBasisProducts.SetIndex(Me._InstBasisProducts_1, CType(1, Short))
        Me._InstBasisProducts_1.Location = New System.Drawing.Point(41, 44)
        Me._InstBasisProducts_1.Name = "_InstBasisProducts_1"
        Me._InstBasisProducts_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._InstBasisProducts_1.Size = New System.Drawing.Size(277, 16)
        Me._InstBasisProducts_1.TabIndex = 1
        Me._InstBasisProducts_1.Text = "GENERAL Report Writer v6.0 Client"
        '
        '_lblTopics_0
        '
        Me._lblTopics_0.BackColor = System.Drawing.Color.Transparent
        Me._lblTopics_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTopics_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTopics_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTopics.SetIndex(Me._lblTopics_0, CType(0, Short))
        Me._lblTopics_0.Location = New System.Drawing.Point(40, 8)
        Me._lblTopics_0.Name = "_lblTopics_0"
        Me._lblTopics_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTopics_0.Size = New System.Drawing.Size(233, 25)
        Me._lblTopics_0.TabIndex = 0
        Me._lblTopics_0.Text = "Select a Product to Install"
        '
        'picPointer2
        '
        Me.picPointer2.BackColor = System.Drawing.Color.Transparent
        Me.picPointer2.Location = New System.Drawing.Point(26, 70)
        Me.picPointer2.Name = "picPointer2"
        Me.picPointer2.Size = New System.Drawing.Size(15, 15)
        Me.picPointer2.TabIndex = 39
        Me.picPointer2.TabStop = False
        Me.picPointer2.Visible = False
        '
        'picPointer1
        '
        Me.picPointer1.BackColor = System.Drawing.Color.Transparent
        Me.picPointer1.Location = New System.Drawing.Point(26, 46)
        Me.picPointer1.Name = "picPointer1"
        Me.picPointer1.Size = New System.Drawing.Size(15, 15)
        Me.picPointer1.TabIndex = 38
        Me.picPointer1.TabStop = False
        Me.picPointer1.Visible = False
        '
        'frmBasis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(330, 107)
        Me.Controls.Add(Me.picPointer2)
        Me.Controls.Add(Me.picPointer1)
        Me.Controls.Add(Me._InstBasisProducts_2)
        Me.Controls.Add(Me._InstBasisProducts_1)
        Me.Controls.Add(Me._lblTopics_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(367, 364)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBasis"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Install Other Products"
        CType(Me.InstBasisProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTopics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picPointer2 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer1 As System.Windows.Forms.PictureBox
#End Region 
End Class
