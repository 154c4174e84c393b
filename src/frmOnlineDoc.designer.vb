<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmOnlineDoc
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
	Public WithEvents _lblCasesCJC_1 As System.Windows.Forms.Label
	Public WithEvents _lblCases_2 As System.Windows.Forms.Label
	Public WithEvents _lblCases_1 As System.Windows.Forms.Label
	Public WithEvents _lblCases_3 As System.Windows.Forms.Label
	Public WithEvents _lblCasesCJC_5 As System.Windows.Forms.Label
	Public WithEvents _lblCasesCJC_4 As System.Windows.Forms.Label
	Public WithEvents _lblCasesCJC_3 As System.Windows.Forms.Label
	Public WithEvents _lblCasesCJC_2 As System.Windows.Forms.Label
	Public WithEvents _lblCasesCJC_0 As System.Windows.Forms.Label
	Public WithEvents _lblCJC_Descr_0 As System.Windows.Forms.Label
	Public WithEvents _lblCases_26 As System.Windows.Forms.Label
	Public WithEvents _lblCases_25 As System.Windows.Forms.Label
	Public WithEvents _lblCases_24 As System.Windows.Forms.Label
	Public WithEvents _lblCases_23 As System.Windows.Forms.Label
	Public WithEvents _lblCases_22 As System.Windows.Forms.Label
	Public WithEvents _lblCases_21 As System.Windows.Forms.Label
	Public WithEvents _lblCases_20 As System.Windows.Forms.Label
	Public WithEvents _lblCases_19 As System.Windows.Forms.Label
	Public WithEvents _lblCases_18 As System.Windows.Forms.Label
	Public WithEvents _lblCases_14 As System.Windows.Forms.Label
	Public WithEvents _lblCases_15 As System.Windows.Forms.Label
	Public WithEvents _lblCases_16 As System.Windows.Forms.Label
	Public WithEvents _lblCases_17 As System.Windows.Forms.Label
	Public WithEvents _lblCases_6 As System.Windows.Forms.Label
	Public WithEvents _lblCases_7 As System.Windows.Forms.Label
	Public WithEvents _lblCases_8 As System.Windows.Forms.Label
	Public WithEvents _lblCases_9 As System.Windows.Forms.Label
	Public WithEvents _lblCases_10 As System.Windows.Forms.Label
	Public WithEvents _lblCases_11 As System.Windows.Forms.Label
	Public WithEvents _lblCases_12 As System.Windows.Forms.Label
	Public WithEvents _lblCases_13 As System.Windows.Forms.Label
	Public WithEvents _lblCases_4 As System.Windows.Forms.Label
	Public WithEvents _lblCases_5 As System.Windows.Forms.Label
	Public WithEvents _lblCases_0 As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents _lblTopics_0 As System.Windows.Forms.Label
	Public WithEvents lblCJC_Descr As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblCases As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblCasesCJC As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblTopics As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents picPointer1 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer2 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer3 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer4 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer5 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer6 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer7 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer8 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer9 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer10 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer11 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer12 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer13 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer14 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer15 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer16 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer17 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer18 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer19 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer20 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer21 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer22 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer23 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer24 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer25 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointer26 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointerCJ1 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointerCJ2 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointerCJ3 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointerCJ4 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointerCJ5 As System.Windows.Forms.PictureBox
    Friend WithEvents picPointerCJ6 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOnlineDoc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._lblCasesCJC_1 = New System.Windows.Forms.Label
        Me._lblCases_2 = New System.Windows.Forms.Label
        Me._lblCases_1 = New System.Windows.Forms.Label
        Me._lblCases_3 = New System.Windows.Forms.Label
        Me._lblCasesCJC_5 = New System.Windows.Forms.Label
        Me._lblCasesCJC_4 = New System.Windows.Forms.Label
        Me._lblCasesCJC_3 = New System.Windows.Forms.Label
        Me._lblCasesCJC_2 = New System.Windows.Forms.Label
        Me._lblCasesCJC_0 = New System.Windows.Forms.Label
        Me._lblCJC_Descr_0 = New System.Windows.Forms.Label
        Me._lblCases_26 = New System.Windows.Forms.Label
        Me._lblCases_25 = New System.Windows.Forms.Label
        Me._lblCases_24 = New System.Windows.Forms.Label
        Me._lblCases_23 = New System.Windows.Forms.Label
        Me._lblCases_22 = New System.Windows.Forms.Label
        Me._lblCases_21 = New System.Windows.Forms.Label
        Me._lblCases_20 = New System.Windows.Forms.Label
        Me._lblCases_19 = New System.Windows.Forms.Label
        Me._lblCases_18 = New System.Windows.Forms.Label
        Me._lblCases_14 = New System.Windows.Forms.Label
        Me._lblCases_15 = New System.Windows.Forms.Label
        Me._lblCases_16 = New System.Windows.Forms.Label
        Me._lblCases_17 = New System.Windows.Forms.Label
        Me._lblCases_6 = New System.Windows.Forms.Label
        Me._lblCases_7 = New System.Windows.Forms.Label
        Me._lblCases_8 = New System.Windows.Forms.Label
        Me._lblCases_9 = New System.Windows.Forms.Label
        Me._lblCases_10 = New System.Windows.Forms.Label
        Me._lblCases_11 = New System.Windows.Forms.Label
        Me._lblCases_12 = New System.Windows.Forms.Label
        Me._lblCases_13 = New System.Windows.Forms.Label
        Me._lblCases_4 = New System.Windows.Forms.Label
        Me._lblCases_5 = New System.Windows.Forms.Label
        Me._lblCases_0 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me._lblTopics_0 = New System.Windows.Forms.Label
        Me.lblCJC_Descr = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblCases = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblCasesCJC = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblTopics = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.picPointer1 = New System.Windows.Forms.PictureBox
        Me.picPointer2 = New System.Windows.Forms.PictureBox
        Me.picPointer3 = New System.Windows.Forms.PictureBox
        Me.picPointer4 = New System.Windows.Forms.PictureBox
        Me.picPointer5 = New System.Windows.Forms.PictureBox
        Me.picPointer6 = New System.Windows.Forms.PictureBox
        Me.picPointer7 = New System.Windows.Forms.PictureBox
        Me.picPointer8 = New System.Windows.Forms.PictureBox
        Me.picPointer9 = New System.Windows.Forms.PictureBox
        Me.picPointer10 = New System.Windows.Forms.PictureBox
        Me.picPointer11 = New System.Windows.Forms.PictureBox
        Me.picPointer12 = New System.Windows.Forms.PictureBox
        Me.picPointer13 = New System.Windows.Forms.PictureBox
        Me.picPointer14 = New System.Windows.Forms.PictureBox
        Me.picPointer15 = New System.Windows.Forms.PictureBox
        Me.picPointer16 = New System.Windows.Forms.PictureBox
        Me.picPointer17 = New System.Windows.Forms.PictureBox
        Me.picPointer18 = New System.Windows.Forms.PictureBox
        Me.picPointer19 = New System.Windows.Forms.PictureBox
        Me.picPointer20 = New System.Windows.Forms.PictureBox
        Me.picPointer21 = New System.Windows.Forms.PictureBox
        Me.picPointer22 = New System.Windows.Forms.PictureBox
        Me.picPointer23 = New System.Windows.Forms.PictureBox
        Me.picPointer24 = New System.Windows.Forms.PictureBox
        Me.picPointer25 = New System.Windows.Forms.PictureBox
        Me.picPointer26 = New System.Windows.Forms.PictureBox
        Me.picPointerCJ1 = New System.Windows.Forms.PictureBox
        Me.picPointerCJ2 = New System.Windows.Forms.PictureBox
        Me.picPointerCJ3 = New System.Windows.Forms.PictureBox
        Me.picPointerCJ4 = New System.Windows.Forms.PictureBox
        Me.picPointerCJ5 = New System.Windows.Forms.PictureBox
        Me.picPointerCJ6 = New System.Windows.Forms.PictureBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCJC_Descr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCasesCJC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTopics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointer26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointerCJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointerCJ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointerCJ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointerCJ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointerCJ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointerCJ6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_lblCasesCJC_1
        '
        Me._lblCasesCJC_1.BackColor = System.Drawing.Color.Transparent
        Me._lblCasesCJC_1.Enabled = False
        Me._lblCasesCJC_1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCasesCJC_1.ForeColor = System.Drawing.Color.Black
        Me.lblCasesCJC.SetIndex(Me._lblCasesCJC_1, CType(1, Short))
        Me._lblCasesCJC_1.Location = New System.Drawing.Point(333, 240)
        Me._lblCasesCJC_1.Name = "_lblCasesCJC_1"
        Me._lblCasesCJC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCasesCJC_1.Size = New System.Drawing.Size(240, 16)
        Me._lblCasesCJC_1.TabIndex = 34
        '
        '_lblCases_2
        '
        Me._lblCases_2.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_2.Enabled = False
        Me._lblCases_2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_2.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_2, CType(2, Short))
        Me._lblCases_2.Location = New System.Drawing.Point(59, 80)
        Me._lblCases_2.Name = "_lblCases_2"
        Me._lblCases_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_2.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_2.TabIndex = 33
        '
        '_lblCases_1
        '
        Me._lblCases_1.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_1.Enabled = False
        Me._lblCases_1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_1.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_1, CType(1, Short))
        Me._lblCases_1.Location = New System.Drawing.Point(59, 64)
        Me._lblCases_1.Name = "_lblCases_1"
        Me._lblCases_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_1.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_1.TabIndex = 32
        '
        '_lblCases_3
        '
        Me._lblCases_3.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_3.Enabled = False
        Me._lblCases_3.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_3.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_3, CType(3, Short))
        Me._lblCases_3.Location = New System.Drawing.Point(59, 96)
        Me._lblCases_3.Name = "_lblCases_3"
        Me._lblCases_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_3.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_3.TabIndex = 31
        '
        '_lblCasesCJC_5
        '
        Me._lblCasesCJC_5.BackColor = System.Drawing.Color.Transparent
        Me._lblCasesCJC_5.Enabled = False
        Me._lblCasesCJC_5.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCasesCJC_5.ForeColor = System.Drawing.Color.Black
        Me.lblCasesCJC.SetIndex(Me._lblCasesCJC_5, CType(5, Short))
        Me._lblCasesCJC_5.Location = New System.Drawing.Point(333, 304)
        Me._lblCasesCJC_5.Name = "_lblCasesCJC_5"
        Me._lblCasesCJC_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCasesCJC_5.Size = New System.Drawing.Size(240, 16)
        Me._lblCasesCJC_5.TabIndex = 30
        '
        '_lblCasesCJC_4
        '
        Me._lblCasesCJC_4.BackColor = System.Drawing.Color.Transparent
        Me._lblCasesCJC_4.Enabled = False
        Me._lblCasesCJC_4.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCasesCJC_4.ForeColor = System.Drawing.Color.Black
        Me.lblCasesCJC.SetIndex(Me._lblCasesCJC_4, CType(4, Short))
        Me._lblCasesCJC_4.Location = New System.Drawing.Point(333, 288)
        Me._lblCasesCJC_4.Name = "_lblCasesCJC_4"
        Me._lblCasesCJC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCasesCJC_4.Size = New System.Drawing.Size(240, 16)
        Me._lblCasesCJC_4.TabIndex = 29
        '
        '_lblCasesCJC_3
        '
        Me._lblCasesCJC_3.BackColor = System.Drawing.Color.Transparent
        Me._lblCasesCJC_3.Enabled = False
        Me._lblCasesCJC_3.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCasesCJC_3.ForeColor = System.Drawing.Color.Black
        Me.lblCasesCJC.SetIndex(Me._lblCasesCJC_3, CType(3, Short))
        Me._lblCasesCJC_3.Location = New System.Drawing.Point(333, 272)
        Me._lblCasesCJC_3.Name = "_lblCasesCJC_3"
        Me._lblCasesCJC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCasesCJC_3.Size = New System.Drawing.Size(240, 16)
        Me._lblCasesCJC_3.TabIndex = 28
        '
        '_lblCasesCJC_2
        '
        Me._lblCasesCJC_2.BackColor = System.Drawing.Color.Transparent
        Me._lblCasesCJC_2.Enabled = False
        Me._lblCasesCJC_2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCasesCJC_2.ForeColor = System.Drawing.Color.Black
        Me.lblCasesCJC.SetIndex(Me._lblCasesCJC_2, CType(2, Short))
        Me._lblCasesCJC_2.Location = New System.Drawing.Point(333, 256)
        Me._lblCasesCJC_2.Name = "_lblCasesCJC_2"
        Me._lblCasesCJC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCasesCJC_2.Size = New System.Drawing.Size(240, 16)
        Me._lblCasesCJC_2.TabIndex = 27
        '
        '_lblCasesCJC_0
        '
        Me._lblCasesCJC_0.BackColor = System.Drawing.Color.Transparent
        Me._lblCasesCJC_0.Enabled = False
        Me._lblCasesCJC_0.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCasesCJC_0.ForeColor = System.Drawing.Color.Black
        Me.lblCasesCJC.SetIndex(Me._lblCasesCJC_0, CType(0, Short))
        Me._lblCasesCJC_0.Location = New System.Drawing.Point(333, 224)
        Me._lblCasesCJC_0.Name = "_lblCasesCJC_0"
        Me._lblCasesCJC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCasesCJC_0.Size = New System.Drawing.Size(240, 16)
        Me._lblCasesCJC_0.TabIndex = 26
        '
        '_lblCJC_Descr_0
        '
        Me._lblCJC_Descr_0.BackColor = System.Drawing.Color.Transparent
        Me._lblCJC_Descr_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCJC_Descr_0.ForeColor = System.Drawing.Color.Black
        Me.lblCJC_Descr.SetIndex(Me._lblCJC_Descr_0, CType(0, Short))
        Me._lblCJC_Descr_0.Location = New System.Drawing.Point(333, 208)
        Me._lblCJC_Descr_0.Name = "_lblCJC_Descr_0"
        Me._lblCJC_Descr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCJC_Descr_0.Size = New System.Drawing.Size(240, 16)
        Me._lblCJC_Descr_0.TabIndex = 25
        Me._lblCJC_Descr_0.Text = "Contractors' Job Cost"
        '
        '_lblCases_26
        '
        Me._lblCases_26.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_26.Enabled = False
        Me._lblCases_26.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_26.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_26, CType(26, Short))
        Me._lblCases_26.Location = New System.Drawing.Point(334, 192)
        Me._lblCases_26.Name = "_lblCases_26"
        Me._lblCases_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_26.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_26.TabIndex = 24
        '
        '_lblCases_25
        '
        Me._lblCases_25.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_25.Enabled = False
        Me._lblCases_25.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_25.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_25, CType(25, Short))
        Me._lblCases_25.Location = New System.Drawing.Point(334, 176)
        Me._lblCases_25.Name = "_lblCases_25"
        Me._lblCases_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_25.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_25.TabIndex = 23
        '
        '_lblCases_24
        '
        Me._lblCases_24.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_24.Enabled = False
        Me._lblCases_24.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_24.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_24, CType(24, Short))
        Me._lblCases_24.Location = New System.Drawing.Point(334, 160)
        Me._lblCases_24.Name = "_lblCases_24"
        Me._lblCases_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_24.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_24.TabIndex = 22
        '
        '_lblCases_23
        '
        Me._lblCases_23.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_23.Enabled = False
        Me._lblCases_23.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_23.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_23, CType(23, Short))
        Me._lblCases_23.Location = New System.Drawing.Point(334, 144)
        Me._lblCases_23.Name = "_lblCases_23"
        Me._lblCases_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_23.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_23.TabIndex = 21
        '
        '_lblCases_22
        '
        Me._lblCases_22.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_22.Enabled = False
        Me._lblCases_22.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_22.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_22, CType(22, Short))
        Me._lblCases_22.Location = New System.Drawing.Point(334, 128)
        Me._lblCases_22.Name = "_lblCases_22"
        Me._lblCases_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_22.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_22.TabIndex = 20
        '
        '_lblCases_21
        '
        Me._lblCases_21.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_21.Enabled = False
        Me._lblCases_21.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_21.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_21, CType(21, Short))
        Me._lblCases_21.Location = New System.Drawing.Point(334, 112)
        Me._lblCases_21.Name = "_lblCases_21"
        Me._lblCases_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_21.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_21.TabIndex = 19
        '
        '_lblCases_20
        '
        Me._lblCases_20.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_20.Enabled = False
        Me._lblCases_20.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_20.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_20, CType(20, Short))
        Me._lblCases_20.Location = New System.Drawing.Point(334, 96)
        Me._lblCases_20.Name = "_lblCases_20"
        Me._lblCases_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_20.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_20.TabIndex = 18
        '
        '_lblCases_19
        '
        Me._lblCases_19.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_19.Enabled = False
        Me._lblCases_19.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_19.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_19, CType(19, Short))
        Me._lblCases_19.Location = New System.Drawing.Point(334, 80)
        Me._lblCases_19.Name = "_lblCases_19"
        Me._lblCases_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_19.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_19.TabIndex = 17
        '
        '_lblCases_18
        '
        Me._lblCases_18.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_18.Enabled = False
        Me._lblCases_18.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_18.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_18, CType(18, Short))
        Me._lblCases_18.Location = New System.Drawing.Point(334, 64)
        Me._lblCases_18.Name = "_lblCases_18"
        Me._lblCases_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_18.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_18.TabIndex = 16
        '
        '_lblCases_14
        '
        Me._lblCases_14.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_14.Enabled = False
        Me._lblCases_14.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_14.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_14, CType(14, Short))
        Me._lblCases_14.Location = New System.Drawing.Point(59, 272)
        Me._lblCases_14.Name = "_lblCases_14"
        Me._lblCases_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_14.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_14.TabIndex = 11
        '
        '_lblCases_15
        '
        Me._lblCases_15.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_15.Enabled = False
        Me._lblCases_15.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_15.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_15, CType(15, Short))
        Me._lblCases_15.Location = New System.Drawing.Point(59, 288)
        Me._lblCases_15.Name = "_lblCases_15"
        Me._lblCases_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_15.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_15.TabIndex = 12
        '
        '_lblCases_16
        '
        Me._lblCases_16.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_16.Enabled = False
        Me._lblCases_16.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_16.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_16, CType(16, Short))
        Me._lblCases_16.Location = New System.Drawing.Point(59, 304)
        Me._lblCases_16.Name = "_lblCases_16"
        Me._lblCases_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_16.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_16.TabIndex = 13
        '
        '_lblCases_17
        '
        Me._lblCases_17.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_17.Enabled = False
        Me._lblCases_17.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_17.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_17, CType(17, Short))
        Me._lblCases_17.Location = New System.Drawing.Point(334, 48)
        Me._lblCases_17.Name = "_lblCases_17"
        Me._lblCases_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_17.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_17.TabIndex = 14
        '
        '_lblCases_6
        '
        Me._lblCases_6.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_6.Enabled = False
        Me._lblCases_6.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_6.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_6, CType(6, Short))
        Me._lblCases_6.Location = New System.Drawing.Point(59, 144)
        Me._lblCases_6.Name = "_lblCases_6"
        Me._lblCases_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_6.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_6.TabIndex = 3
        '
        '_lblCases_7
        '
        Me._lblCases_7.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_7.Enabled = False
        Me._lblCases_7.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_7.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_7, CType(7, Short))
        Me._lblCases_7.Location = New System.Drawing.Point(59, 160)
        Me._lblCases_7.Name = "_lblCases_7"
        Me._lblCases_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_7.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_7.TabIndex = 4
        '
        '_lblCases_8
        '
        Me._lblCases_8.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_8.Enabled = False
        Me._lblCases_8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_8.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_8, CType(8, Short))
        Me._lblCases_8.Location = New System.Drawing.Point(59, 176)
        Me._lblCases_8.Name = "_lblCases_8"
        Me._lblCases_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_8.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_8.TabIndex = 5
        '
        '_lblCases_9
        '
        Me._lblCases_9.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_9.Enabled = False
        Me._lblCases_9.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_9.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_9, CType(9, Short))
        Me._lblCases_9.Location = New System.Drawing.Point(59, 192)
        Me._lblCases_9.Name = "_lblCases_9"
        Me._lblCases_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_9.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_9.TabIndex = 6
        '
        '_lblCases_10
        '
        Me._lblCases_10.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_10.Enabled = False
        Me._lblCases_10.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_10.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_10, CType(10, Short))
        Me._lblCases_10.Location = New System.Drawing.Point(59, 208)
        Me._lblCases_10.Name = "_lblCases_10"
        Me._lblCases_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_10.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_10.TabIndex = 7
        '
        '_lblCases_11
        '
        Me._lblCases_11.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_11.Enabled = False
        Me._lblCases_11.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_11.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_11, CType(11, Short))
        Me._lblCases_11.Location = New System.Drawing.Point(59, 224)
        Me._lblCases_11.Name = "_lblCases_11"
        Me._lblCases_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_11.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_11.TabIndex = 8
        '
        '_lblCases_12
        '
        Me._lblCases_12.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_12.Enabled = False
        Me._lblCases_12.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_12.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_12, CType(12, Short))
        Me._lblCases_12.Location = New System.Drawing.Point(59, 240)
        Me._lblCases_12.Name = "_lblCases_12"
        Me._lblCases_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_12.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_12.TabIndex = 9
        '
        '_lblCases_13
        '
        Me._lblCases_13.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_13.Enabled = False
        Me._lblCases_13.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_13.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_13, CType(13, Short))
        Me._lblCases_13.Location = New System.Drawing.Point(59, 256)
        Me._lblCases_13.Name = "_lblCases_13"
        Me._lblCases_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_13.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_13.TabIndex = 10
        '
        '_lblCases_4
        '
        Me._lblCases_4.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_4.Enabled = False
        Me._lblCases_4.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_4.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_4, CType(4, Short))
        Me._lblCases_4.Location = New System.Drawing.Point(59, 112)
        Me._lblCases_4.Name = "_lblCases_4"
        Me._lblCases_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_4.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_4.TabIndex = 1
        '
        '_lblCases_5
        '
        Me._lblCases_5.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_5.Enabled = False
        Me._lblCases_5.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_5.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_5, CType(5, Short))
        Me._lblCases_5.Location = New System.Drawing.Point(59, 128)
        Me._lblCases_5.Name = "_lblCases_5"
        Me._lblCases_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_5.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_5.TabIndex = 2
        '
        '_lblCases_0
        '
        Me._lblCases_0.BackColor = System.Drawing.Color.Transparent
        Me._lblCases_0.Enabled = False
        Me._lblCases_0.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCases_0.ForeColor = System.Drawing.Color.Black
        Me.lblCases.SetIndex(Me._lblCases_0, CType(0, Short))
        Me._lblCases_0.Location = New System.Drawing.Point(59, 48)
        Me._lblCases_0.Name = "_lblCases_0"
        Me._lblCases_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCases_0.Size = New System.Drawing.Size(240, 16)
        Me._lblCases_0.TabIndex = 0
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(16, 0)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 35
        Me.Image1.TabStop = False
        '
        '_lblTopics_0
        '
        Me._lblTopics_0.BackColor = System.Drawing.Color.Transparent
        Me._lblTopics_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTopics_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTopics_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTopics.SetIndex(Me._lblTopics_0, CType(0, Short))
        Me._lblTopics_0.Location = New System.Drawing.Point(64, 16)
        Me._lblTopics_0.Name = "_lblTopics_0"
        Me._lblTopics_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTopics_0.Size = New System.Drawing.Size(386, 21)
        Me._lblTopics_0.TabIndex = 15
        Me._lblTopics_0.Text = "Online Documentation (Adobe Acrobat Required)"
        '
        'picPointer1
        '
        Me.picPointer1.BackColor = System.Drawing.Color.Transparent
        Me.picPointer1.Location = New System.Drawing.Point(44, 50)
        Me.picPointer1.Name = "picPointer1"
        Me.picPointer1.Size = New System.Drawing.Size(15, 15)
        Me.picPointer1.TabIndex = 36
        Me.picPointer1.TabStop = False
        Me.picPointer1.Visible = False
        '
        'picPointer2
        '
        Me.picPointer2.BackColor = System.Drawing.Color.Transparent
        Me.picPointer2.Location = New System.Drawing.Point(44, 66)
        Me.picPointer2.Name = "picPointer2"
        Me.picPointer2.Size = New System.Drawing.Size(15, 15)
        Me.picPointer2.TabIndex = 37
        Me.picPointer2.TabStop = False
        Me.picPointer2.Visible = False
        '
        'picPointer3
        '
        Me.picPointer3.BackColor = System.Drawing.Color.Transparent
        Me.picPointer3.Location = New System.Drawing.Point(44, 82)
        Me.picPointer3.Name = "picPointer3"
        Me.picPointer3.Size = New System.Drawing.Size(15, 15)
        Me.picPointer3.TabIndex = 38
        Me.picPointer3.TabStop = False
        Me.picPointer3.Visible = False
        '
        'picPointer4
        '
        Me.picPointer4.BackColor = System.Drawing.Color.Transparent
        Me.picPointer4.Location = New System.Drawing.Point(44, 98)
        Me.picPointer4.Name = "picPointer4"
        Me.picPointer4.Size = New System.Drawing.Size(15, 15)
        Me.picPointer4.TabIndex = 39
        Me.picPointer4.TabStop = False
        Me.picPointer4.Visible = False
        '
        'picPointer5
        '
        Me.picPointer5.BackColor = System.Drawing.Color.Transparent
        Me.picPointer5.Location = New System.Drawing.Point(44, 114)
        Me.picPointer5.Name = "picPointer5"
        Me.picPointer5.Size = New System.Drawing.Size(15, 15)
        Me.picPointer5.TabIndex = 40
        Me.picPointer5.TabStop = False
        Me.picPointer5.Visible = False
        '
        'picPointer6
        '
        Me.picPointer6.BackColor = System.Drawing.Color.Transparent
        Me.picPointer6.Location = New System.Drawing.Point(44, 130)
        Me.picPointer6.Name = "picPointer6"
        Me.picPointer6.Size = New System.Drawing.Size(15, 15)
        Me.picPointer6.TabIndex = 41
        Me.picPointer6.TabStop = False
        Me.picPointer6.Visible = False
        '
        'picPointer7
        '
        Me.picPointer7.BackColor = System.Drawing.Color.Transparent
        Me.picPointer7.Location = New System.Drawing.Point(44, 146)
        Me.picPointer7.Name = "picPointer7"
        Me.picPointer7.Size = New System.Drawing.Size(15, 15)
        Me.picPointer7.TabIndex = 42
        Me.picPointer7.TabStop = False
        Me.picPointer7.Visible = False
        '
        'picPointer8
        '
        Me.picPointer8.BackColor = System.Drawing.Color.Transparent
        Me.picPointer8.Location = New System.Drawing.Point(44, 162)
        Me.picPointer8.Name = "picPointer8"
        Me.picPointer8.Size = New System.Drawing.Size(15, 15)
        Me.picPointer8.TabIndex = 43
        Me.picPointer8.TabStop = False
        Me.picPointer8.Visible = False
        '
        'picPointer9
        '
        Me.picPointer9.BackColor = System.Drawing.Color.Transparent
        Me.picPointer9.Location = New System.Drawing.Point(44, 178)
        Me.picPointer9.Name = "picPointer9"
        Me.picPointer9.Size = New System.Drawing.Size(15, 15)
        Me.picPointer9.TabIndex = 44
        Me.picPointer9.TabStop = False
        Me.picPointer9.Visible = False
        '
        'picPointer10
        '
        Me.picPointer10.BackColor = System.Drawing.Color.Transparent
        Me.picPointer10.Location = New System.Drawing.Point(44, 194)
        Me.picPointer10.Name = "picPointer10"
        Me.picPointer10.Size = New System.Drawing.Size(15, 15)
        Me.picPointer10.TabIndex = 45
        Me.picPointer10.TabStop = False
        Me.picPointer10.Visible = False
        '
        'picPointer11
        '
        Me.picPointer11.BackColor = System.Drawing.Color.Transparent
        Me.picPointer11.Location = New System.Drawing.Point(44, 210)
        Me.picPointer11.Name = "picPointer11"
        Me.picPointer11.Size = New System.Drawing.Size(15, 15)
        Me.picPointer11.TabIndex = 46
        Me.picPointer11.TabStop = False
        Me.picPointer11.Visible = False
        '
        'picPointer12
        '
        Me.picPointer12.BackColor = System.Drawing.Color.Transparent
        Me.picPointer12.Location = New System.Drawing.Point(44, 226)
        Me.picPointer12.Name = "picPointer12"
        Me.picPointer12.Size = New System.Drawing.Size(15, 15)
        Me.picPointer12.TabIndex = 47
        Me.picPointer12.TabStop = False
        Me.picPointer12.Visible = False
        '
        'picPointer13
        '
        Me.picPointer13.BackColor = System.Drawing.Color.Transparent
        Me.picPointer13.Location = New System.Drawing.Point(44, 242)
        Me.picPointer13.Name = "picPointer13"
        Me.picPointer13.Size = New System.Drawing.Size(15, 15)
        Me.picPointer13.TabIndex = 48
        Me.picPointer13.TabStop = False
        Me.picPointer13.Visible = False
        '
        'picPointer14
        '
        Me.picPointer14.BackColor = System.Drawing.Color.Transparent
        Me.picPointer14.Location = New System.Drawing.Point(44, 258)
        Me.picPointer14.Name = "picPointer14"
        Me.picPointer14.Size = New System.Drawing.Size(15, 15)
        Me.picPointer14.TabIndex = 49
        Me.picPointer14.TabStop = False
        Me.picPointer14.Visible = False
        '
        'picPointer15
        '
        Me.picPointer15.BackColor = System.Drawing.Color.Transparent
        Me.picPointer15.Location = New System.Drawing.Point(44, 274)
        Me.picPointer15.Name = "picPointer15"
        Me.picPointer15.Size = New System.Drawing.Size(15, 15)
        Me.picPointer15.TabIndex = 50
        Me.picPointer15.TabStop = False
        Me.picPointer15.Visible = False
        '
        'picPointer16
        '
        Me.picPointer16.BackColor = System.Drawing.Color.Transparent
        Me.picPointer16.Location = New System.Drawing.Point(44, 290)
        Me.picPointer16.Name = "picPointer16"
        Me.picPointer16.Size = New System.Drawing.Size(15, 15)
        Me.picPointer16.TabIndex = 51
        Me.picPointer16.TabStop = False
        Me.picPointer16.Visible = False
        '
        'picPointer17
        '
        Me.picPointer17.BackColor = System.Drawing.Color.Transparent
        Me.picPointer17.Location = New System.Drawing.Point(44, 306)
        Me.picPointer17.Name = "picPointer17"
        Me.picPointer17.Size = New System.Drawing.Size(15, 15)
        Me.picPointer17.TabIndex = 52
        Me.picPointer17.TabStop = False
        Me.picPointer17.Visible = False
        '
        'picPointer18
        '
        Me.picPointer18.BackColor = System.Drawing.Color.Transparent
        Me.picPointer18.Location = New System.Drawing.Point(317, 50)
        Me.picPointer18.Name = "picPointer18"
        Me.picPointer18.Size = New System.Drawing.Size(15, 15)
        Me.picPointer18.TabIndex = 53
        Me.picPointer18.TabStop = False
        Me.picPointer18.Visible = False
        '
        'picPointer19
        '
        Me.picPointer19.BackColor = System.Drawing.Color.Transparent
        Me.picPointer19.Location = New System.Drawing.Point(317, 66)
        Me.picPointer19.Name = "picPointer19"
        Me.picPointer19.Size = New System.Drawing.Size(15, 15)
        Me.picPointer19.TabIndex = 54
        Me.picPointer19.TabStop = False
        Me.picPointer19.Visible = False
        '
        'picPointer20
        '
        Me.picPointer20.BackColor = System.Drawing.Color.Transparent
        Me.picPointer20.Location = New System.Drawing.Point(317, 82)
        Me.picPointer20.Name = "picPointer20"
        Me.picPointer20.Size = New System.Drawing.Size(15, 15)
        Me.picPointer20.TabIndex = 55
        Me.picPointer20.TabStop = False
        Me.picPointer20.Visible = False
        '
        'picPointer21
        '
        Me.picPointer21.BackColor = System.Drawing.Color.Transparent
        Me.picPointer21.Location = New System.Drawing.Point(317, 98)
        Me.picPointer21.Name = "picPointer21"
        Me.picPointer21.Size = New System.Drawing.Size(15, 15)
        Me.picPointer21.TabIndex = 56
        Me.picPointer21.TabStop = False
        Me.picPointer21.Visible = False
        '
        'picPointer22
        '
        Me.picPointer22.BackColor = System.Drawing.Color.Transparent
        Me.picPointer22.Location = New System.Drawing.Point(317, 114)
        Me.picPointer22.Name = "picPointer22"
        Me.picPointer22.Size = New System.Drawing.Size(15, 15)
        Me.picPointer22.TabIndex = 57
        Me.picPointer22.TabStop = False
        Me.picPointer22.Visible = False
        '
        'picPointer23
        '
        Me.picPointer23.BackColor = System.Drawing.Color.Transparent
        Me.picPointer23.Location = New System.Drawing.Point(317, 130)
        Me.picPointer23.Name = "picPointer23"
        Me.picPointer23.Size = New System.Drawing.Size(15, 15)
        Me.picPointer23.TabIndex = 58
        Me.picPointer23.TabStop = False
        Me.picPointer23.Visible = False
        '
        'picPointer24
        '
        Me.picPointer24.BackColor = System.Drawing.Color.Transparent
        Me.picPointer24.Location = New System.Drawing.Point(317, 146)
        Me.picPointer24.Name = "picPointer24"
        Me.picPointer24.Size = New System.Drawing.Size(15, 15)
        Me.picPointer24.TabIndex = 59
        Me.picPointer24.TabStop = False
        Me.picPointer24.Visible = False
        '
        'picPointer25
        '
        Me.picPointer25.BackColor = System.Drawing.Color.Transparent
        Me.picPointer25.Location = New System.Drawing.Point(317, 162)
        Me.picPointer25.Name = "picPointer25"
        Me.picPointer25.Size = New System.Drawing.Size(15, 15)
        Me.picPointer25.TabIndex = 60
        Me.picPointer25.TabStop = False
        Me.picPointer25.Visible = False
        '
        'picPointer26
        '
        Me.picPointer26.BackColor = System.Drawing.Color.Transparent
        Me.picPointer26.Location = New System.Drawing.Point(317, 178)
        Me.picPointer26.Name = "picPointer26"
        Me.picPointer26.Size = New System.Drawing.Size(15, 15)
        Me.picPointer26.TabIndex = 61
        Me.picPointer26.TabStop = False
        Me.picPointer26.Visible = False
        '
        'picPointerCJ1
        '
        Me.picPointerCJ1.BackColor = System.Drawing.Color.Transparent
        Me.picPointerCJ1.Location = New System.Drawing.Point(317, 226)
        Me.picPointerCJ1.Name = "picPointerCJ1"
        Me.picPointerCJ1.Size = New System.Drawing.Size(15, 15)
        Me.picPointerCJ1.TabIndex = 63
        Me.picPointerCJ1.TabStop = False
        Me.picPointerCJ1.Visible = False
        '
        'picPointerCJ2
        '
        Me.picPointerCJ2.BackColor = System.Drawing.Color.Transparent
        Me.picPointerCJ2.Location = New System.Drawing.Point(317, 242)
        Me.picPointerCJ2.Name = "picPointerCJ2"
        Me.picPointerCJ2.Size = New System.Drawing.Size(15, 15)
        Me.picPointerCJ2.TabIndex = 64
        Me.picPointerCJ2.TabStop = False
        Me.picPointerCJ2.Visible = False
        '
        'picPointerCJ3
        '
        Me.picPointerCJ3.BackColor = System.Drawing.Color.Transparent
        Me.picPointerCJ3.Location = New System.Drawing.Point(317, 258)
        Me.picPointerCJ3.Name = "picPointerCJ3"
        Me.picPointerCJ3.Size = New System.Drawing.Size(15, 15)
        Me.picPointerCJ3.TabIndex = 65
        Me.picPointerCJ3.TabStop = False
        Me.picPointerCJ3.Visible = False
        '
        'picPointerCJ4
        '
        Me.picPointerCJ4.BackColor = System.Drawing.Color.Transparent
        Me.picPointerCJ4.Location = New System.Drawing.Point(317, 274)
        Me.picPointerCJ4.Name = "picPointerCJ4"
        Me.picPointerCJ4.Size = New System.Drawing.Size(15, 15)
        Me.picPointerCJ4.TabIndex = 66
        Me.picPointerCJ4.TabStop = False
        Me.picPointerCJ4.Visible = False
        '
        'picPointerCJ5
        '
        Me.picPointerCJ5.BackColor = System.Drawing.Color.Transparent
        Me.picPointerCJ5.Location = New System.Drawing.Point(317, 290)
        Me.picPointerCJ5.Name = "picPointerCJ5"
        Me.picPointerCJ5.Size = New System.Drawing.Size(15, 15)
        Me.picPointerCJ5.TabIndex = 67
        Me.picPointerCJ5.TabStop = False
        Me.picPointerCJ5.Visible = False
        '
        'picPointerCJ6
        '
        Me.picPointerCJ6.BackColor = System.Drawing.Color.Transparent
        Me.picPointerCJ6.Location = New System.Drawing.Point(317, 306)
        Me.picPointerCJ6.Name = "picPointerCJ6"
        Me.picPointerCJ6.Size = New System.Drawing.Size(15, 15)
        Me.picPointerCJ6.TabIndex = 68
        Me.picPointerCJ6.TabStop = False
        Me.picPointerCJ6.Visible = False
        '
        'frmOnlineDoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(594, 331)
        Me.Controls.Add(Me.picPointerCJ6)
        Me.Controls.Add(Me.picPointerCJ5)
        Me.Controls.Add(Me.picPointerCJ4)
        Me.Controls.Add(Me.picPointerCJ3)
        Me.Controls.Add(Me.picPointerCJ2)
        Me.Controls.Add(Me.picPointerCJ1)
        Me.Controls.Add(Me.picPointer26)
        Me.Controls.Add(Me.picPointer25)
        Me.Controls.Add(Me.picPointer24)
        Me.Controls.Add(Me.picPointer23)
        Me.Controls.Add(Me.picPointer22)
        Me.Controls.Add(Me.picPointer21)
        Me.Controls.Add(Me.picPointer20)
        Me.Controls.Add(Me.picPointer19)
        Me.Controls.Add(Me.picPointer18)
        Me.Controls.Add(Me.picPointer17)
        Me.Controls.Add(Me.picPointer16)
        Me.Controls.Add(Me.picPointer15)
        Me.Controls.Add(Me.picPointer14)
        Me.Controls.Add(Me.picPointer13)
        Me.Controls.Add(Me.picPointer12)
        Me.Controls.Add(Me.picPointer11)
        Me.Controls.Add(Me.picPointer10)
        Me.Controls.Add(Me.picPointer9)
        Me.Controls.Add(Me.picPointer8)
        Me.Controls.Add(Me.picPointer7)
        Me.Controls.Add(Me.picPointer6)
        Me.Controls.Add(Me.picPointer5)
        Me.Controls.Add(Me.picPointer4)
        Me.Controls.Add(Me.picPointer3)
        Me.Controls.Add(Me.picPointer2)
        Me.Controls.Add(Me.picPointer1)
        Me.Controls.Add(Me._lblCasesCJC_1)
        Me.Controls.Add(Me._lblCases_2)
        Me.Controls.Add(Me._lblCases_1)
        Me.Controls.Add(Me._lblCases_3)
        Me.Controls.Add(Me._lblCasesCJC_5)
        Me.Controls.Add(Me._lblCasesCJC_4)
        Me.Controls.Add(Me._lblCasesCJC_3)
        Me.Controls.Add(Me._lblCasesCJC_2)
        Me.Controls.Add(Me._lblCasesCJC_0)
        Me.Controls.Add(Me._lblCJC_Descr_0)
        Me.Controls.Add(Me._lblCases_26)
        Me.Controls.Add(Me._lblCases_25)
        Me.Controls.Add(Me._lblCases_24)
        Me.Controls.Add(Me._lblCases_23)
        Me.Controls.Add(Me._lblCases_22)
        Me.Controls.Add(Me._lblCases_21)
        Me.Controls.Add(Me._lblCases_20)
        Me.Controls.Add(Me._lblCases_19)
        Me.Controls.Add(Me._lblCases_18)
        Me.Controls.Add(Me._lblCases_14)
        Me.Controls.Add(Me._lblCases_15)
        Me.Controls.Add(Me._lblCases_16)
        Me.Controls.Add(Me._lblCases_17)
        Me.Controls.Add(Me._lblCases_6)
        Me.Controls.Add(Me._lblCases_7)
        Me.Controls.Add(Me._lblCases_8)
        Me.Controls.Add(Me._lblCases_9)
        Me.Controls.Add(Me._lblCases_10)
        Me.Controls.Add(Me._lblCases_11)
        Me.Controls.Add(Me._lblCases_12)
        Me.Controls.Add(Me._lblCases_13)
        Me.Controls.Add(Me._lblCases_4)
        Me.Controls.Add(Me._lblCases_5)
        Me.Controls.Add(Me._lblCases_0)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me._lblTopics_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(134, 194)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOnlineDoc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cymedex OSAS Online Documentation"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCJC_Descr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCasesCJC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTopics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointer26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointerCJ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointerCJ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointerCJ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointerCJ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointerCJ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointerCJ6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
