#Region "Upgrade Support "
Option Strict Off
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMktg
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
	Public WithEvents _lblCases_27 As System.Windows.Forms.Label
	Public WithEvents _lblCases_5 As System.Windows.Forms.Label
	Public WithEvents _lblCases_19 As System.Windows.Forms.Label
	Public WithEvents _lblCases_12 As System.Windows.Forms.Label
	Public WithEvents _lblCases_13 As System.Windows.Forms.Label
	Public WithEvents _lblCases_26 As System.Windows.Forms.Label
	Public WithEvents _lblCases_4 As System.Windows.Forms.Label
	Public WithEvents _lblCases_25 As System.Windows.Forms.Label
	Public WithEvents _lblCases_20 As System.Windows.Forms.Label
	Public WithEvents _lblCases_10 As System.Windows.Forms.Label
	Public WithEvents _lblCases_3 As System.Windows.Forms.Label
	Public WithEvents _lblCases_23 As System.Windows.Forms.Label
	Public WithEvents _lblCases_18 As System.Windows.Forms.Label
	Public WithEvents _InstAcrobat_0 As System.Windows.Forms.Label
	Public WithEvents _lblCases_24 As System.Windows.Forms.Label
	Public WithEvents _lblCases_22 As System.Windows.Forms.Label
	Public WithEvents _lblCases_21 As System.Windows.Forms.Label
	Public WithEvents _lblCases_17 As System.Windows.Forms.Label
	Public WithEvents _lblCases_16 As System.Windows.Forms.Label
	Public WithEvents _lblCases_15 As System.Windows.Forms.Label
	Public WithEvents _lblCases_14 As System.Windows.Forms.Label
	Public WithEvents _lblCases_11 As System.Windows.Forms.Label
	Public WithEvents _lblCases_9 As System.Windows.Forms.Label
	Public WithEvents _lblCases_8 As System.Windows.Forms.Label
	Public WithEvents _lblCases_7 As System.Windows.Forms.Label
	Public WithEvents _lblCases_6 As System.Windows.Forms.Label
	Public WithEvents Image4 As System.Windows.Forms.PictureBox
	Public WithEvents _lblTopics_2 As System.Windows.Forms.Label
	Public WithEvents _lblCases_2 As System.Windows.Forms.Label
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents _lblCases_1 As System.Windows.Forms.Label
	Public WithEvents _lblTopics_3 As System.Windows.Forms.Label
    Public WithEvents InstAcrobat As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblCases As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblTopics As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMktg))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._lblCases_27 = New System.Windows.Forms.Label()
        Me._lblCases_5 = New System.Windows.Forms.Label()
        Me._lblCases_19 = New System.Windows.Forms.Label()
        Me._lblCases_12 = New System.Windows.Forms.Label()
        Me._lblCases_13 = New System.Windows.Forms.Label()
        Me._lblCases_26 = New System.Windows.Forms.Label()
        Me._lblCases_4 = New System.Windows.Forms.Label()
        Me._lblCases_25 = New System.Windows.Forms.Label()
        Me._lblCases_20 = New System.Windows.Forms.Label()
        Me._lblCases_10 = New System.Windows.Forms.Label()
        Me._lblCases_3 = New System.Windows.Forms.Label()
        Me._lblCases_23 = New System.Windows.Forms.Label()
        Me._lblCases_18 = New System.Windows.Forms.Label()
        Me._InstAcrobat_0 = New System.Windows.Forms.Label()
        Me._lblCases_24 = New System.Windows.Forms.Label()
        Me._lblCases_22 = New System.Windows.Forms.Label()
        Me._lblCases_21 = New System.Windows.Forms.Label()
        Me._lblCases_17 = New System.Windows.Forms.Label()
        Me._lblCases_16 = New System.Windows.Forms.Label()
        Me._lblCases_15 = New System.Windows.Forms.Label()
        Me._lblCases_14 = New System.Windows.Forms.Label()
        Me._lblCases_11 = New System.Windows.Forms.Label()
        Me._lblCases_9 = New System.Windows.Forms.Label()
        Me._lblCases_8 = New System.Windows.Forms.Label()
        Me._lblCases_7 = New System.Windows.Forms.Label()
        Me._lblCases_6 = New System.Windows.Forms.Label()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me._lblTopics_2 = New System.Windows.Forms.Label()
        Me._lblCases_2 = New System.Windows.Forms.Label()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me._lblCases_1 = New System.Windows.Forms.Label()
        Me._lblTopics_3 = New System.Windows.Forms.Label()
        Me.InstAcrobat = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblCases = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblTopics = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.InstAcrobat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTopics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Marketing and Product Information"
        Me.ClientSize = New System.Drawing.Size(709, 398)
        Me.Location = New System.Drawing.Point(200, 252)
        Me.Icon = CType(resources.GetObject("frmMktg.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmMktg"
        Me._lblCases_27.Text = "Banking"
        Me._lblCases_27.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_27.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_27.Size = New System.Drawing.Size(153, 16)
        Me._lblCases_27.Location = New System.Drawing.Point(504, 176)
        Me._lblCases_27.TabIndex = 29
        Me._lblCases_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_27.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_27.Enabled = True
        Me._lblCases_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_27.UseMnemonic = True
        Me._lblCases_27.Visible = True
        Me._lblCases_27.AutoSize = False
        Me._lblCases_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_27.Name = "_lblCases_27"
        Me._lblCases_5.Text = "Software Support Options"
        Me._lblCases_5.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_5.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_5.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_5.Location = New System.Drawing.Point(64, 88)
        Me._lblCases_5.TabIndex = 28
        Me._lblCases_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_5.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_5.Enabled = True
        Me._lblCases_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_5.UseMnemonic = True
        Me._lblCases_5.Visible = True
        Me._lblCases_5.AutoSize = False
        Me._lblCases_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_5.Name = "_lblCases_5"
        Me._lblCases_19.Text = "Landed Cost"
        Me._lblCases_19.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_19.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_19.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_19.Location = New System.Drawing.Point(504, 272)
        Me._lblCases_19.TabIndex = 27
        Me._lblCases_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_19.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_19.Enabled = True
        Me._lblCases_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_19.UseMnemonic = True
        Me._lblCases_19.Visible = True
        Me._lblCases_19.AutoSize = False
        Me._lblCases_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_19.Name = "_lblCases_19"
        Me._lblCases_12.Text = "Enhanced Payroll Tax Reporting"
        Me._lblCases_12.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_12.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_12.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_12.Location = New System.Drawing.Point(280, 224)
        Me._lblCases_12.TabIndex = 26
        Me._lblCases_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_12.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_12.Enabled = True
        Me._lblCases_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_12.UseMnemonic = True
        Me._lblCases_12.Visible = True
        Me._lblCases_12.AutoSize = False
        Me._lblCases_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_12.Name = "_lblCases_12"
        Me._lblCases_13.Text = "Fixed Assets"
        Me._lblCases_13.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_13.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_13.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_13.Location = New System.Drawing.Point(504, 224)
        Me._lblCases_13.TabIndex = 25
        Me._lblCases_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_13.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_13.Enabled = True
        Me._lblCases_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_13.UseMnemonic = True
        Me._lblCases_13.Visible = True
        Me._lblCases_13.AutoSize = False
        Me._lblCases_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_13.Name = "_lblCases_13"
        Me._lblCases_26.Text = "Software Developer's Kit"
        Me._lblCases_26.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_26.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_26.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_26.Location = New System.Drawing.Point(64, 344)
        Me._lblCases_26.TabIndex = 24
        Me._lblCases_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_26.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_26.Enabled = True
        Me._lblCases_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_26.UseMnemonic = True
        Me._lblCases_26.Visible = True
        Me._lblCases_26.AutoSize = False
        Me._lblCases_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_26.Name = "_lblCases_26"
        Me._lblCases_4.Text = "Subscription Licensing"
        Me._lblCases_4.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_4.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_4.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_4.Location = New System.Drawing.Point(280, 64)
        Me._lblCases_4.TabIndex = 23
        Me._lblCases_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_4.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_4.Enabled = True
        Me._lblCases_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_4.UseMnemonic = True
        Me._lblCases_4.Visible = True
        Me._lblCases_4.AutoSize = False
        Me._lblCases_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_4.Name = "_lblCases_4"
        Me._lblCases_25.Text = "Sales Order"
        Me._lblCases_25.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_25.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_25.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_25.Location = New System.Drawing.Point(504, 320)
        Me._lblCases_25.TabIndex = 22
        Me._lblCases_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_25.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_25.Enabled = True
        Me._lblCases_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_25.UseMnemonic = True
        Me._lblCases_25.Visible = True
        Me._lblCases_25.AutoSize = False
        Me._lblCases_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_25.Name = "_lblCases_25"
        Me._lblCases_20.Text = "Nelco"
        Me._lblCases_20.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_20.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_20.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_20.Location = New System.Drawing.Point(64, 296)
        Me._lblCases_20.TabIndex = 14
        Me._lblCases_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_20.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_20.Enabled = True
        Me._lblCases_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_20.UseMnemonic = True
        Me._lblCases_20.Visible = True
        Me._lblCases_20.AutoSize = False
        Me._lblCases_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_20.Name = "_lblCases_20"
        Me._lblCases_10.Text = "Contractors' Job Cost"
        Me._lblCases_10.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_10.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_10.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_10.Location = New System.Drawing.Point(504, 200)
        Me._lblCases_10.TabIndex = 7
        Me._lblCases_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_10.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_10.Enabled = True
        Me._lblCases_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_10.UseMnemonic = True
        Me._lblCases_10.Visible = True
        Me._lblCases_10.AutoSize = False
        Me._lblCases_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_10.Name = "_lblCases_10"
        Me._lblCases_3.Text = "Software Maintenance"
        Me._lblCases_3.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_3.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_3.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_3.Location = New System.Drawing.Point(64, 64)
        Me._lblCases_3.TabIndex = 2
        Me._lblCases_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_3.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_3.Enabled = True
        Me._lblCases_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_3.UseMnemonic = True
        Me._lblCases_3.Visible = True
        Me._lblCases_3.AutoSize = False
        Me._lblCases_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_3.Name = "_lblCases_3"
        Me._lblCases_23.Text = "Purchase Order"
        Me._lblCases_23.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_23.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_23.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_23.Location = New System.Drawing.Point(64, 320)
        Me._lblCases_23.TabIndex = 17
        Me._lblCases_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_23.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_23.Enabled = True
        Me._lblCases_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_23.UseMnemonic = True
        Me._lblCases_23.Visible = True
        Me._lblCases_23.AutoSize = False
        Me._lblCases_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_23.Name = "_lblCases_23"
        Me._lblCases_18.Text = "Job Cost"
        Me._lblCases_18.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_18.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_18.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_18.Location = New System.Drawing.Point(280, 272)
        Me._lblCases_18.TabIndex = 13
        Me._lblCases_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_18.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_18.Enabled = True
        Me._lblCases_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_18.UseMnemonic = True
        Me._lblCases_18.Visible = True
        Me._lblCases_18.AutoSize = False
        Me._lblCases_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_18.Name = "_lblCases_18"
        Me._InstAcrobat_0.BackColor = System.Drawing.Color.Transparent
        Me._InstAcrobat_0.Text = "Get Adobe Acrobat Reader"
        Me._InstAcrobat_0.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InstAcrobat_0.ForeColor = System.Drawing.Color.Red
        Me._InstAcrobat_0.Size = New System.Drawing.Size(185, 16)
        Me._InstAcrobat_0.Location = New System.Drawing.Point(496, 360)
        Me._InstAcrobat_0.TabIndex = 19
        Me._InstAcrobat_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._InstAcrobat_0.Enabled = True
        Me._InstAcrobat_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._InstAcrobat_0.UseMnemonic = True
        Me._InstAcrobat_0.Visible = True
        Me._InstAcrobat_0.AutoSize = False
        Me._InstAcrobat_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._InstAcrobat_0.Name = "_InstAcrobat_0"
        Me._lblCases_24.Text = "Resource Manager"
        Me._lblCases_24.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_24.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_24.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_24.Location = New System.Drawing.Point(280, 320)
        Me._lblCases_24.TabIndex = 18
        Me._lblCases_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_24.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_24.Enabled = True
        Me._lblCases_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_24.UseMnemonic = True
        Me._lblCases_24.Visible = True
        Me._lblCases_24.AutoSize = False
        Me._lblCases_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_24.Name = "_lblCases_24"
        Me._lblCases_22.Text = "Payroll"
        Me._lblCases_22.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_22.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_22.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_22.Location = New System.Drawing.Point(504, 296)
        Me._lblCases_22.TabIndex = 16
        Me._lblCases_22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_22.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_22.Enabled = True
        Me._lblCases_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_22.UseMnemonic = True
        Me._lblCases_22.Visible = True
        Me._lblCases_22.AutoSize = False
        Me._lblCases_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_22.Name = "_lblCases_22"
        Me._lblCases_21.Text = "OSAS Web B2B"
        Me._lblCases_21.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_21.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_21.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_21.Location = New System.Drawing.Point(280, 296)
        Me._lblCases_21.TabIndex = 15
        Me._lblCases_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_21.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_21.Enabled = True
        Me._lblCases_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_21.UseMnemonic = True
        Me._lblCases_21.Visible = True
        Me._lblCases_21.AutoSize = False
        Me._lblCases_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_21.Name = "_lblCases_21"
        Me._lblCases_17.Text = "Inventory"
        Me._lblCases_17.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_17.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_17.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_17.Location = New System.Drawing.Point(64, 272)
        Me._lblCases_17.TabIndex = 12
        Me._lblCases_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_17.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_17.Enabled = True
        Me._lblCases_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_17.UseMnemonic = True
        Me._lblCases_17.Visible = True
        Me._lblCases_17.AutoSize = False
        Me._lblCases_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_17.Name = "_lblCases_17"
        Me._lblCases_16.Text = "Info-Alert"
        Me._lblCases_16.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_16.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_16.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_16.Location = New System.Drawing.Point(504, 248)
        Me._lblCases_16.TabIndex = 11
        Me._lblCases_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_16.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_16.Enabled = True
        Me._lblCases_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_16.UseMnemonic = True
        Me._lblCases_16.Visible = True
        Me._lblCases_16.AutoSize = False
        Me._lblCases_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_16.Name = "_lblCases_16"
        Me._lblCases_15.Text = "GENERAL Report Writer"
        Me._lblCases_15.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_15.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_15.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_15.Location = New System.Drawing.Point(280, 248)
        Me._lblCases_15.TabIndex = 10
        Me._lblCases_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_15.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_15.Enabled = True
        Me._lblCases_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_15.UseMnemonic = True
        Me._lblCases_15.Visible = True
        Me._lblCases_15.AutoSize = False
        Me._lblCases_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_15.Name = "_lblCases_15"
        Me._lblCases_14.Text = "General Ledger"
        Me._lblCases_14.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_14.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_14.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_14.Location = New System.Drawing.Point(64, 248)
        Me._lblCases_14.TabIndex = 9
        Me._lblCases_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_14.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_14.Enabled = True
        Me._lblCases_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_14.UseMnemonic = True
        Me._lblCases_14.Visible = True
        Me._lblCases_14.AutoSize = False
        Me._lblCases_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_14.Name = "_lblCases_14"
        Me._lblCases_11.Text = "Direct Deposit"
        Me._lblCases_11.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_11.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_11.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_11.Location = New System.Drawing.Point(64, 224)
        Me._lblCases_11.TabIndex = 8
        Me._lblCases_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_11.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_11.Enabled = True
        Me._lblCases_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_11.UseMnemonic = True
        Me._lblCases_11.Visible = True
        Me._lblCases_11.AutoSize = False
        Me._lblCases_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_11.Name = "_lblCases_11"
        Me._lblCases_9.Text = "Bill Of Materials/Kitting"
        Me._lblCases_9.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_9.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_9.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_9.Location = New System.Drawing.Point(280, 200)
        Me._lblCases_9.TabIndex = 6
        Me._lblCases_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_9.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_9.Enabled = True
        Me._lblCases_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_9.UseMnemonic = True
        Me._lblCases_9.Visible = True
        Me._lblCases_9.AutoSize = False
        Me._lblCases_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_9.Name = "_lblCases_9"
        Me._lblCases_8.Text = "Bank Reconciliation"
        Me._lblCases_8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_8.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_8.Size = New System.Drawing.Size(153, 16)
        Me._lblCases_8.Location = New System.Drawing.Point(64, 200)
        Me._lblCases_8.TabIndex = 5
        Me._lblCases_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_8.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_8.Enabled = True
        Me._lblCases_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_8.UseMnemonic = True
        Me._lblCases_8.Visible = True
        Me._lblCases_8.AutoSize = False
        Me._lblCases_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_8.Name = "_lblCases_8"
        Me._lblCases_7.Text = "Accounts Receivable"
        Me._lblCases_7.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_7.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_7.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_7.Location = New System.Drawing.Point(280, 176)
        Me._lblCases_7.TabIndex = 4
        Me._lblCases_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_7.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_7.Enabled = True
        Me._lblCases_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_7.UseMnemonic = True
        Me._lblCases_7.Visible = True
        Me._lblCases_7.AutoSize = False
        Me._lblCases_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_7.Name = "_lblCases_7"
        Me._lblCases_6.Text = "Accounts Payable"
        Me._lblCases_6.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_6.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_6.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_6.Location = New System.Drawing.Point(64, 176)
        Me._lblCases_6.TabIndex = 3
        Me._lblCases_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_6.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_6.Enabled = True
        Me._lblCases_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_6.UseMnemonic = True
        Me._lblCases_6.Visible = True
        Me._lblCases_6.AutoSize = False
        Me._lblCases_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_6.Name = "_lblCases_6"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.Location = New System.Drawing.Point(16, 144)
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Enabled = True
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.Image4.Visible = True
        Me.Image4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Image4.Name = "Image4"
        Me._lblTopics_2.Text = "Application Spec Sheets"
        Me._lblTopics_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTopics_2.ForeColor = System.Drawing.Color.Black
        Me._lblTopics_2.Size = New System.Drawing.Size(209, 16)
        Me._lblTopics_2.Location = New System.Drawing.Point(56, 152)
        Me._lblTopics_2.TabIndex = 21
        Me._lblTopics_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblTopics_2.BackColor = System.Drawing.Color.Transparent
        Me._lblTopics_2.Enabled = True
        Me._lblTopics_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTopics_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTopics_2.UseMnemonic = True
        Me._lblTopics_2.Visible = True
        Me._lblTopics_2.AutoSize = False
        Me._lblTopics_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblTopics_2.Name = "_lblTopics_2"
        Me._lblCases_2.Text = "7.5 Enhancement Brochure"
        Me._lblCases_2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_2.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_2.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_2.Location = New System.Drawing.Point(280, 40)
        Me._lblCases_2.TabIndex = 1
        Me._lblCases_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_2.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_2.Enabled = True
        Me._lblCases_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_2.UseMnemonic = True
        Me._lblCases_2.Visible = True
        Me._lblCases_2.AutoSize = False
        Me._lblCases_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_2.Name = "_lblCases_2"
        Me.Image2.Size = New System.Drawing.Size(32, 32)
        Me.Image2.Location = New System.Drawing.Point(16, 8)
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Enabled = True
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.Image2.Visible = True
        Me.Image2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Image2.Name = "Image2"
        Me._lblCases_1.Text = "OSAS Brochure"
        Me._lblCases_1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_1.ForeColor = System.Drawing.Color.Blue
        Me._lblCases_1.Size = New System.Drawing.Size(209, 16)
        Me._lblCases_1.Location = New System.Drawing.Point(64, 40)
        Me._lblCases_1.TabIndex = 0
        Me._lblCases_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblCases_1.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_1.Enabled = True
        Me._lblCases_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_1.UseMnemonic = True
        Me._lblCases_1.Visible = True
        Me._lblCases_1.AutoSize = False
        Me._lblCases_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblCases_1.Name = "_lblCases_1"
        Me._lblTopics_3.Text = "OSAS Brochures"
        Me._lblTopics_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTopics_3.ForeColor = System.Drawing.Color.Black
        Me._lblTopics_3.Size = New System.Drawing.Size(209, 16)
        Me._lblTopics_3.Location = New System.Drawing.Point(56, 16)
        Me._lblTopics_3.TabIndex = 20
        Me._lblTopics_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._lblTopics_3.BackColor = System.Drawing.Color.Transparent
        Me._lblTopics_3.Enabled = True
        Me._lblTopics_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTopics_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTopics_3.UseMnemonic = True
        Me._lblTopics_3.Visible = True
        Me._lblTopics_3.AutoSize = False
        Me._lblTopics_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._lblTopics_3.Name = "_lblTopics_3"
        Me.Controls.Add(_lblCases_27)
        Me.Controls.Add(_lblCases_5)
        Me.Controls.Add(_lblCases_19)
        Me.Controls.Add(_lblCases_12)
        Me.Controls.Add(_lblCases_13)
        Me.Controls.Add(_lblCases_26)
        Me.Controls.Add(_lblCases_4)
        Me.Controls.Add(_lblCases_25)
        Me.Controls.Add(_lblCases_20)
        Me.Controls.Add(_lblCases_10)
        Me.Controls.Add(_lblCases_3)
        Me.Controls.Add(_lblCases_23)
        Me.Controls.Add(_lblCases_18)
        Me.Controls.Add(_InstAcrobat_0)
        Me.Controls.Add(_lblCases_24)
        Me.Controls.Add(_lblCases_22)
        Me.Controls.Add(_lblCases_21)
        Me.Controls.Add(_lblCases_17)
        Me.Controls.Add(_lblCases_16)
        Me.Controls.Add(_lblCases_15)
        Me.Controls.Add(_lblCases_14)
        Me.Controls.Add(_lblCases_11)
        Me.Controls.Add(_lblCases_9)
        Me.Controls.Add(_lblCases_8)
        Me.Controls.Add(_lblCases_7)
        Me.Controls.Add(_lblCases_6)
        Me.Controls.Add(Image4)
        Me.Controls.Add(_lblTopics_2)
        Me.Controls.Add(_lblCases_2)
        Me.Controls.Add(Image2)
        Me.Controls.Add(_lblCases_1)
        Me.Controls.Add(_lblTopics_3)
        Me.InstAcrobat.SetIndex(_InstAcrobat_0, CType(0, Short))
        Me.lblCases.SetIndex(_lblCases_27, CType(27, Short))
        Me.lblCases.SetIndex(_lblCases_5, CType(5, Short))
        Me.lblCases.SetIndex(_lblCases_19, CType(19, Short))
        Me.lblCases.SetIndex(_lblCases_12, CType(12, Short))
        Me.lblCases.SetIndex(_lblCases_13, CType(13, Short))
        Me.lblCases.SetIndex(_lblCases_26, CType(26, Short))
        Me.lblCases.SetIndex(_lblCases_4, CType(4, Short))
        Me.lblCases.SetIndex(_lblCases_25, CType(25, Short))
        Me.lblCases.SetIndex(_lblCases_20, CType(20, Short))
        Me.lblCases.SetIndex(_lblCases_10, CType(10, Short))
        Me.lblCases.SetIndex(_lblCases_3, CType(3, Short))
        Me.lblCases.SetIndex(_lblCases_23, CType(23, Short))
        Me.lblCases.SetIndex(_lblCases_18, CType(18, Short))
        Me.lblCases.SetIndex(_lblCases_24, CType(24, Short))
        Me.lblCases.SetIndex(_lblCases_22, CType(22, Short))
        Me.lblCases.SetIndex(_lblCases_21, CType(21, Short))
        Me.lblCases.SetIndex(_lblCases_17, CType(17, Short))
        Me.lblCases.SetIndex(_lblCases_16, CType(16, Short))
        Me.lblCases.SetIndex(_lblCases_15, CType(15, Short))
        Me.lblCases.SetIndex(_lblCases_14, CType(14, Short))
        Me.lblCases.SetIndex(_lblCases_11, CType(11, Short))
        Me.lblCases.SetIndex(_lblCases_9, CType(9, Short))
        Me.lblCases.SetIndex(_lblCases_8, CType(8, Short))
        Me.lblCases.SetIndex(_lblCases_7, CType(7, Short))
        Me.lblCases.SetIndex(_lblCases_6, CType(6, Short))
        Me.lblCases.SetIndex(_lblCases_2, CType(2, Short))
        Me.lblCases.SetIndex(_lblCases_1, CType(1, Short))
        Me.lblTopics.SetIndex(_lblTopics_2, CType(2, Short))
        Me.lblTopics.SetIndex(_lblTopics_3, CType(3, Short))
        CType(Me.lblTopics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstAcrobat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
