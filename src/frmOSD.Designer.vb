<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmOSD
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
    Public WithEvents cmdShowicons As System.Windows.Forms.Button
    Public WithEvents cmdHideIcons As System.Windows.Forms.Button
    Public WithEvents tmrTestCaps As System.Windows.Forms.Timer
    Public WithEvents tmrRemoveText As System.Windows.Forms.Timer
    Public WithEvents cmdCapNum As System.Windows.Forms.Button
    Public WithEvents _KEY_1 As System.Windows.Forms.Button
    Public WithEvents _KEY_52 As System.Windows.Forms.Button
    Public WithEvents _KEY_66 As System.Windows.Forms.Button
    Public WithEvents _KEY_65 As System.Windows.Forms.Button
    Public WithEvents _KEY_64 As System.Windows.Forms.Button
    Public WithEvents _KEY_63 As System.Windows.Forms.Button
    Public WithEvents _KEY_68 As System.Windows.Forms.Button
    Public WithEvents _KEY_62 As System.Windows.Forms.Button
    Public WithEvents _KEY_61 As System.Windows.Forms.Button
    Public WithEvents _KEY_60 As System.Windows.Forms.Button
    Public WithEvents _KEY_67 As System.Windows.Forms.Button
    Public WithEvents _KEY_87 As System.Windows.Forms.Button
    Public WithEvents _KEY_88 As System.Windows.Forms.Button
    Public WithEvents _KEY_59 As System.Windows.Forms.Button
    Public WithEvents _KEY_70 As System.Windows.Forms.Button
    Public WithEvents _KEY_183 As System.Windows.Forms.Button
    Public WithEvents _KEY_197 As System.Windows.Forms.Button
    Public WithEvents _KEY_41 As System.Windows.Forms.Button
    Public WithEvents _KEY_2 As System.Windows.Forms.Button
    Public WithEvents _KEY_3 As System.Windows.Forms.Button
    Public WithEvents _KEY_4 As System.Windows.Forms.Button
    Public WithEvents _KEY_5 As System.Windows.Forms.Button
    Public WithEvents _KEY_6 As System.Windows.Forms.Button
    Public WithEvents _KEY_7 As System.Windows.Forms.Button
    Public WithEvents _KEY_8 As System.Windows.Forms.Button
    Public WithEvents _KEY_9 As System.Windows.Forms.Button
    Public WithEvents _KEY_10 As System.Windows.Forms.Button
    Public WithEvents _KEY_11 As System.Windows.Forms.Button
    Public WithEvents _KEY_12 As System.Windows.Forms.Button
    Public WithEvents _KEY_13 As System.Windows.Forms.Button
    Public WithEvents _KEY_14 As System.Windows.Forms.Button
    Public WithEvents _KEY_15 As System.Windows.Forms.Button
    Public WithEvents _KEY_16 As System.Windows.Forms.Button
    Public WithEvents _KEY_17 As System.Windows.Forms.Button
    Public WithEvents _KEY_18 As System.Windows.Forms.Button
    Public WithEvents _KEY_19 As System.Windows.Forms.Button
    Public WithEvents _KEY_20 As System.Windows.Forms.Button
    Public WithEvents _KEY_21 As System.Windows.Forms.Button
    Public WithEvents _KEY_22 As System.Windows.Forms.Button
    Public WithEvents _KEY_23 As System.Windows.Forms.Button
    Public WithEvents _KEY_24 As System.Windows.Forms.Button
    Public WithEvents _KEY_25 As System.Windows.Forms.Button
    Public WithEvents _KEY_26 As System.Windows.Forms.Button
    Public WithEvents _KEY_27 As System.Windows.Forms.Button
    Public WithEvents _KEY_43 As System.Windows.Forms.Button
    Public WithEvents _KEY_28 As System.Windows.Forms.Button
    Public WithEvents _KEY_58 As System.Windows.Forms.Button
    Public WithEvents _KEY_40 As System.Windows.Forms.Button
    Public WithEvents _KEY_39 As System.Windows.Forms.Button
    Public WithEvents _KEY_30 As System.Windows.Forms.Button
    Public WithEvents _KEY_31 As System.Windows.Forms.Button
    Public WithEvents _KEY_32 As System.Windows.Forms.Button
    Public WithEvents _KEY_33 As System.Windows.Forms.Button
    Public WithEvents _KEY_34 As System.Windows.Forms.Button
    Public WithEvents _KEY_35 As System.Windows.Forms.Button
    Public WithEvents _KEY_38 As System.Windows.Forms.Button
    Public WithEvents _KEY_36 As System.Windows.Forms.Button
    Public WithEvents _KEY_37 As System.Windows.Forms.Button
    Public WithEvents _KEY_42 As System.Windows.Forms.Button
    Public WithEvents _KEY_54 As System.Windows.Forms.Button
    Public WithEvents _KEY_44 As System.Windows.Forms.Button
    Public WithEvents _KEY_51 As System.Windows.Forms.Button
    Public WithEvents _KEY_50 As System.Windows.Forms.Button
    Public WithEvents _KEY_49 As System.Windows.Forms.Button
    Public WithEvents _KEY_48 As System.Windows.Forms.Button
    Public WithEvents _KEY_47 As System.Windows.Forms.Button
    Public WithEvents _KEY_46 As System.Windows.Forms.Button
    Public WithEvents _KEY_45 As System.Windows.Forms.Button
    Public WithEvents _KEY_0 As System.Windows.Forms.Button
    Public WithEvents _KEY_53 As System.Windows.Forms.Button
    Public WithEvents _KEY_29 As System.Windows.Forms.Button
    Public WithEvents _KEY_219 As System.Windows.Forms.Button
    Public WithEvents _KEY_56 As System.Windows.Forms.Button
    Public WithEvents _KEY_184 As System.Windows.Forms.Button
    Public WithEvents _KEY_220 As System.Windows.Forms.Button
    Public WithEvents _KEY_221 As System.Windows.Forms.Button
    Public WithEvents _KEY_157 As System.Windows.Forms.Button
    Public WithEvents _KEY_57 As System.Windows.Forms.Button
    Public WithEvents _KEY_210 As System.Windows.Forms.Button
    Public WithEvents _KEY_199 As System.Windows.Forms.Button
    Public WithEvents _KEY_201 As System.Windows.Forms.Button
    Public WithEvents _KEY_207 As System.Windows.Forms.Button
    Public WithEvents _KEY_209 As System.Windows.Forms.Button
    Public WithEvents _KEY_203 As System.Windows.Forms.Button
    Public WithEvents _KEY_208 As System.Windows.Forms.Button
    Public WithEvents _KEY_205 As System.Windows.Forms.Button
    Public WithEvents _KEY_200 As System.Windows.Forms.Button
    Public WithEvents _KEY_55 As System.Windows.Forms.Button
    Public WithEvents _KEY_74 As System.Windows.Forms.Button
    Public WithEvents _KEY_72 As System.Windows.Forms.Button
    Public WithEvents _KEY_181 As System.Windows.Forms.Button
    Public WithEvents _KEY_69 As System.Windows.Forms.Button
    Public WithEvents _KEY_71 As System.Windows.Forms.Button
    Public WithEvents _KEY_81 As System.Windows.Forms.Button
    Public WithEvents _KEY_80 As System.Windows.Forms.Button
    Public WithEvents _KEY_79 As System.Windows.Forms.Button
    Public WithEvents _KEY_77 As System.Windows.Forms.Button
    Public WithEvents _KEY_76 As System.Windows.Forms.Button
    Public WithEvents _KEY_75 As System.Windows.Forms.Button
    Public WithEvents _KEY_83 As System.Windows.Forms.Button
    Public WithEvents _KEY_82 As System.Windows.Forms.Button
    Public WithEvents _KEY_73 As System.Windows.Forms.Button
    Public WithEvents _KEY_78 As System.Windows.Forms.Button
    Public WithEvents _KEY_156 As System.Windows.Forms.Button
    Public WithEvents _KEY_211 As System.Windows.Forms.Button
    Public WithEvents cmdRemove As System.Windows.Forms.Button
    Public WithEvents cmdShow As System.Windows.Forms.Button
    Public WithEvents Text1 As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOSD))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdShowicons = New System.Windows.Forms.Button
        Me.cmdHideIcons = New System.Windows.Forms.Button
        Me.tmrTestCaps = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRemoveText = New System.Windows.Forms.Timer(Me.components)
        Me.cmdCapNum = New System.Windows.Forms.Button
        Me._KEY_1 = New System.Windows.Forms.Button
        Me._KEY_52 = New System.Windows.Forms.Button
        Me._KEY_66 = New System.Windows.Forms.Button
        Me._KEY_65 = New System.Windows.Forms.Button
        Me._KEY_64 = New System.Windows.Forms.Button
        Me._KEY_63 = New System.Windows.Forms.Button
        Me._KEY_68 = New System.Windows.Forms.Button
        Me._KEY_62 = New System.Windows.Forms.Button
        Me._KEY_61 = New System.Windows.Forms.Button
        Me._KEY_60 = New System.Windows.Forms.Button
        Me._KEY_67 = New System.Windows.Forms.Button
        Me._KEY_87 = New System.Windows.Forms.Button
        Me._KEY_88 = New System.Windows.Forms.Button
        Me._KEY_59 = New System.Windows.Forms.Button
        Me._KEY_70 = New System.Windows.Forms.Button
        Me._KEY_183 = New System.Windows.Forms.Button
        Me._KEY_197 = New System.Windows.Forms.Button
        Me._KEY_41 = New System.Windows.Forms.Button
        Me._KEY_2 = New System.Windows.Forms.Button
        Me._KEY_3 = New System.Windows.Forms.Button
        Me._KEY_4 = New System.Windows.Forms.Button
        Me._KEY_5 = New System.Windows.Forms.Button
        Me._KEY_6 = New System.Windows.Forms.Button
        Me._KEY_7 = New System.Windows.Forms.Button
        Me._KEY_8 = New System.Windows.Forms.Button
        Me._KEY_9 = New System.Windows.Forms.Button
        Me._KEY_10 = New System.Windows.Forms.Button
        Me._KEY_11 = New System.Windows.Forms.Button
        Me._KEY_12 = New System.Windows.Forms.Button
        Me._KEY_13 = New System.Windows.Forms.Button
        Me._KEY_14 = New System.Windows.Forms.Button
        Me._KEY_15 = New System.Windows.Forms.Button
        Me._KEY_16 = New System.Windows.Forms.Button
        Me._KEY_17 = New System.Windows.Forms.Button
        Me._KEY_18 = New System.Windows.Forms.Button
        Me._KEY_19 = New System.Windows.Forms.Button
        Me._KEY_20 = New System.Windows.Forms.Button
        Me._KEY_21 = New System.Windows.Forms.Button
        Me._KEY_22 = New System.Windows.Forms.Button
        Me._KEY_23 = New System.Windows.Forms.Button
        Me._KEY_24 = New System.Windows.Forms.Button
        Me._KEY_25 = New System.Windows.Forms.Button
        Me._KEY_26 = New System.Windows.Forms.Button
        Me._KEY_27 = New System.Windows.Forms.Button
        Me._KEY_43 = New System.Windows.Forms.Button
        Me._KEY_28 = New System.Windows.Forms.Button
        Me._KEY_58 = New System.Windows.Forms.Button
        Me._KEY_40 = New System.Windows.Forms.Button
        Me._KEY_39 = New System.Windows.Forms.Button
        Me._KEY_30 = New System.Windows.Forms.Button
        Me._KEY_31 = New System.Windows.Forms.Button
        Me._KEY_32 = New System.Windows.Forms.Button
        Me._KEY_33 = New System.Windows.Forms.Button
        Me._KEY_34 = New System.Windows.Forms.Button
        Me._KEY_35 = New System.Windows.Forms.Button
        Me._KEY_38 = New System.Windows.Forms.Button
        Me._KEY_36 = New System.Windows.Forms.Button
        Me._KEY_37 = New System.Windows.Forms.Button
        Me._KEY_42 = New System.Windows.Forms.Button
        Me._KEY_54 = New System.Windows.Forms.Button
        Me._KEY_44 = New System.Windows.Forms.Button
        Me._KEY_51 = New System.Windows.Forms.Button
        Me._KEY_50 = New System.Windows.Forms.Button
        Me._KEY_49 = New System.Windows.Forms.Button
        Me._KEY_48 = New System.Windows.Forms.Button
        Me._KEY_47 = New System.Windows.Forms.Button
        Me._KEY_46 = New System.Windows.Forms.Button
        Me._KEY_45 = New System.Windows.Forms.Button
        Me._KEY_0 = New System.Windows.Forms.Button
        Me._KEY_53 = New System.Windows.Forms.Button
        Me._KEY_29 = New System.Windows.Forms.Button
        Me._KEY_219 = New System.Windows.Forms.Button
        Me._KEY_56 = New System.Windows.Forms.Button
        Me._KEY_184 = New System.Windows.Forms.Button
        Me._KEY_220 = New System.Windows.Forms.Button
        Me._KEY_221 = New System.Windows.Forms.Button
        Me._KEY_157 = New System.Windows.Forms.Button
        Me._KEY_57 = New System.Windows.Forms.Button
        Me._KEY_210 = New System.Windows.Forms.Button
        Me._KEY_199 = New System.Windows.Forms.Button
        Me._KEY_201 = New System.Windows.Forms.Button
        Me._KEY_207 = New System.Windows.Forms.Button
        Me._KEY_209 = New System.Windows.Forms.Button
        Me._KEY_203 = New System.Windows.Forms.Button
        Me._KEY_208 = New System.Windows.Forms.Button
        Me._KEY_205 = New System.Windows.Forms.Button
        Me._KEY_200 = New System.Windows.Forms.Button
        Me._KEY_55 = New System.Windows.Forms.Button
        Me._KEY_74 = New System.Windows.Forms.Button
        Me._KEY_72 = New System.Windows.Forms.Button
        Me._KEY_181 = New System.Windows.Forms.Button
        Me._KEY_69 = New System.Windows.Forms.Button
        Me._KEY_71 = New System.Windows.Forms.Button
        Me._KEY_81 = New System.Windows.Forms.Button
        Me._KEY_80 = New System.Windows.Forms.Button
        Me._KEY_79 = New System.Windows.Forms.Button
        Me._KEY_77 = New System.Windows.Forms.Button
        Me._KEY_76 = New System.Windows.Forms.Button
        Me._KEY_75 = New System.Windows.Forms.Button
        Me._KEY_83 = New System.Windows.Forms.Button
        Me._KEY_82 = New System.Windows.Forms.Button
        Me._KEY_73 = New System.Windows.Forms.Button
        Me._KEY_78 = New System.Windows.Forms.Button
        Me._KEY_156 = New System.Windows.Forms.Button
        Me._KEY_211 = New System.Windows.Forms.Button
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.cmdShow = New System.Windows.Forms.Button
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.niMain = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SuspendLayout()
        '
        'cmdShowicons
        '
        Me.cmdShowicons.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShowicons.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShowicons.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowicons.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShowicons.Location = New System.Drawing.Point(344, 328)
        Me.cmdShowicons.Name = "cmdShowicons"
        Me.cmdShowicons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShowicons.Size = New System.Drawing.Size(89, 33)
        Me.cmdShowicons.TabIndex = 110
        Me.cmdShowicons.Text = "Show Icons"
        Me.cmdShowicons.UseVisualStyleBackColor = False
        Me.cmdShowicons.Visible = False
        '
        'cmdHideIcons
        '
        Me.cmdHideIcons.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHideIcons.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHideIcons.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHideIcons.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHideIcons.Location = New System.Drawing.Point(344, 288)
        Me.cmdHideIcons.Name = "cmdHideIcons"
        Me.cmdHideIcons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHideIcons.Size = New System.Drawing.Size(89, 33)
        Me.cmdHideIcons.TabIndex = 109
        Me.cmdHideIcons.Text = "Hide Icons"
        Me.cmdHideIcons.UseVisualStyleBackColor = False
        Me.cmdHideIcons.Visible = False
        '
        'tmrRemoveText
        '
        Me.tmrRemoveText.Interval = 700
        '
        'cmdCapNum
        '
        Me.cmdCapNum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCapNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCapNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCapNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCapNum.Location = New System.Drawing.Point(552, 312)
        Me.cmdCapNum.Name = "cmdCapNum"
        Me.cmdCapNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCapNum.Size = New System.Drawing.Size(193, 41)
        Me.cmdCapNum.TabIndex = 108
        Me.cmdCapNum.TabStop = False
        Me.cmdCapNum.Text = "TEST CAPS/NUM LOCK ON?"
        Me.cmdCapNum.UseVisualStyleBackColor = False
        Me.cmdCapNum.Visible = False
        '
        '_KEY_1
        '
        Me._KEY_1.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_1.Location = New System.Drawing.Point(7, 624)
        Me._KEY_1.Name = "_KEY_1"
        Me._KEY_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_1.Size = New System.Drawing.Size(41, 25)
        Me._KEY_1.TabIndex = 107
        Me._KEY_1.TabStop = False
        Me._KEY_1.Text = "key 1"
        Me._KEY_1.UseVisualStyleBackColor = False
        Me._KEY_1.Visible = False
        '
        '_KEY_52
        '
        Me._KEY_52.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_52.Location = New System.Drawing.Point(439, 552)
        Me._KEY_52.Name = "_KEY_52"
        Me._KEY_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_52.Size = New System.Drawing.Size(33, 33)
        Me._KEY_52.TabIndex = 106
        Me._KEY_52.Text = "."
        Me._KEY_52.UseVisualStyleBackColor = False
        '
        '_KEY_66
        '
        Me._KEY_66.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_66.Location = New System.Drawing.Point(383, 392)
        Me._KEY_66.Name = "_KEY_66"
        Me._KEY_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_66.Size = New System.Drawing.Size(33, 33)
        Me._KEY_66.TabIndex = 105
        Me._KEY_66.Text = "F8"
        Me._KEY_66.UseVisualStyleBackColor = False
        '
        '_KEY_65
        '
        Me._KEY_65.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_65.Location = New System.Drawing.Point(343, 392)
        Me._KEY_65.Name = "_KEY_65"
        Me._KEY_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_65.Size = New System.Drawing.Size(33, 33)
        Me._KEY_65.TabIndex = 104
        Me._KEY_65.Text = "F7"
        Me._KEY_65.UseVisualStyleBackColor = False
        '
        '_KEY_64
        '
        Me._KEY_64.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_64.Location = New System.Drawing.Point(303, 392)
        Me._KEY_64.Name = "_KEY_64"
        Me._KEY_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_64.Size = New System.Drawing.Size(33, 33)
        Me._KEY_64.TabIndex = 103
        Me._KEY_64.Text = "F6"
        Me._KEY_64.UseVisualStyleBackColor = False
        '
        '_KEY_63
        '
        Me._KEY_63.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_63.Location = New System.Drawing.Point(263, 392)
        Me._KEY_63.Name = "_KEY_63"
        Me._KEY_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_63.Size = New System.Drawing.Size(33, 33)
        Me._KEY_63.TabIndex = 102
        Me._KEY_63.Text = "F5"
        Me._KEY_63.UseVisualStyleBackColor = False
        '
        '_KEY_68
        '
        Me._KEY_68.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_68.Location = New System.Drawing.Point(487, 392)
        Me._KEY_68.Name = "_KEY_68"
        Me._KEY_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_68.Size = New System.Drawing.Size(33, 33)
        Me._KEY_68.TabIndex = 101
        Me._KEY_68.Text = "F10"
        Me._KEY_68.UseVisualStyleBackColor = False
        '
        '_KEY_62
        '
        Me._KEY_62.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_62.Location = New System.Drawing.Point(199, 392)
        Me._KEY_62.Name = "_KEY_62"
        Me._KEY_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_62.Size = New System.Drawing.Size(33, 33)
        Me._KEY_62.TabIndex = 100
        Me._KEY_62.Text = "F4"
        Me._KEY_62.UseVisualStyleBackColor = False
        '
        '_KEY_61
        '
        Me._KEY_61.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_61.Location = New System.Drawing.Point(159, 392)
        Me._KEY_61.Name = "_KEY_61"
        Me._KEY_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_61.Size = New System.Drawing.Size(33, 33)
        Me._KEY_61.TabIndex = 99
        Me._KEY_61.Text = "F3"
        Me._KEY_61.UseVisualStyleBackColor = False
        '
        '_KEY_60
        '
        Me._KEY_60.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_60.Location = New System.Drawing.Point(119, 392)
        Me._KEY_60.Name = "_KEY_60"
        Me._KEY_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_60.Size = New System.Drawing.Size(33, 33)
        Me._KEY_60.TabIndex = 98
        Me._KEY_60.Text = "F2"
        Me._KEY_60.UseVisualStyleBackColor = False
        '
        '_KEY_67
        '
        Me._KEY_67.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_67.Location = New System.Drawing.Point(447, 392)
        Me._KEY_67.Name = "_KEY_67"
        Me._KEY_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_67.Size = New System.Drawing.Size(33, 33)
        Me._KEY_67.TabIndex = 97
        Me._KEY_67.Text = "F9"
        Me._KEY_67.UseVisualStyleBackColor = False
        '
        '_KEY_87
        '
        Me._KEY_87.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_87.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_87.Location = New System.Drawing.Point(527, 392)
        Me._KEY_87.Name = "_KEY_87"
        Me._KEY_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_87.Size = New System.Drawing.Size(33, 33)
        Me._KEY_87.TabIndex = 96
        Me._KEY_87.Text = "F11"
        Me._KEY_87.UseVisualStyleBackColor = False
        '
        '_KEY_88
        '
        Me._KEY_88.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_88.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_88.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_88.Location = New System.Drawing.Point(567, 392)
        Me._KEY_88.Name = "_KEY_88"
        Me._KEY_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_88.Size = New System.Drawing.Size(33, 33)
        Me._KEY_88.TabIndex = 95
        Me._KEY_88.Text = "F12"
        Me._KEY_88.UseVisualStyleBackColor = False
        '
        '_KEY_59
        '
        Me._KEY_59.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_59.Location = New System.Drawing.Point(79, 392)
        Me._KEY_59.Name = "_KEY_59"
        Me._KEY_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_59.Size = New System.Drawing.Size(33, 33)
        Me._KEY_59.TabIndex = 94
        Me._KEY_59.Text = "F1"
        Me._KEY_59.UseVisualStyleBackColor = False
        '
        '_KEY_70
        '
        Me._KEY_70.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_70.Location = New System.Drawing.Point(671, 392)
        Me._KEY_70.Name = "_KEY_70"
        Me._KEY_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_70.Size = New System.Drawing.Size(33, 33)
        Me._KEY_70.TabIndex = 93
        Me._KEY_70.Text = "Scroll Lock"
        Me._KEY_70.UseVisualStyleBackColor = False
        '
        '_KEY_183
        '
        Me._KEY_183.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_183.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_183.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_183.Location = New System.Drawing.Point(631, 392)
        Me._KEY_183.Name = "_KEY_183"
        Me._KEY_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_183.Size = New System.Drawing.Size(33, 33)
        Me._KEY_183.TabIndex = 92
        Me._KEY_183.Text = "Print Scrn"
        Me._KEY_183.UseVisualStyleBackColor = False
        '
        '_KEY_197
        '
        Me._KEY_197.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_197.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_197.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_197.Location = New System.Drawing.Point(711, 392)
        Me._KEY_197.Name = "_KEY_197"
        Me._KEY_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_197.Size = New System.Drawing.Size(33, 33)
        Me._KEY_197.TabIndex = 91
        Me._KEY_197.Text = "Pause "
        Me._KEY_197.UseVisualStyleBackColor = False
        '
        '_KEY_41
        '
        Me._KEY_41.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_41.Location = New System.Drawing.Point(7, 432)
        Me._KEY_41.Name = "_KEY_41"
        Me._KEY_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_41.Size = New System.Drawing.Size(33, 33)
        Me._KEY_41.TabIndex = 90
        Me._KEY_41.Text = "`"
        Me._KEY_41.UseVisualStyleBackColor = False
        '
        '_KEY_2
        '
        Me._KEY_2.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_2.Location = New System.Drawing.Point(47, 432)
        Me._KEY_2.Name = "_KEY_2"
        Me._KEY_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_2.Size = New System.Drawing.Size(33, 33)
        Me._KEY_2.TabIndex = 89
        Me._KEY_2.Text = "1"
        Me._KEY_2.UseVisualStyleBackColor = False
        '
        '_KEY_3
        '
        Me._KEY_3.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_3.Location = New System.Drawing.Point(87, 432)
        Me._KEY_3.Name = "_KEY_3"
        Me._KEY_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_3.Size = New System.Drawing.Size(33, 33)
        Me._KEY_3.TabIndex = 88
        Me._KEY_3.Text = "2"
        Me._KEY_3.UseVisualStyleBackColor = False
        '
        '_KEY_4
        '
        Me._KEY_4.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_4.Location = New System.Drawing.Point(127, 432)
        Me._KEY_4.Name = "_KEY_4"
        Me._KEY_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_4.Size = New System.Drawing.Size(33, 33)
        Me._KEY_4.TabIndex = 87
        Me._KEY_4.Text = "3"
        Me._KEY_4.UseVisualStyleBackColor = False
        '
        '_KEY_5
        '
        Me._KEY_5.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_5.Location = New System.Drawing.Point(167, 432)
        Me._KEY_5.Name = "_KEY_5"
        Me._KEY_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_5.Size = New System.Drawing.Size(33, 33)
        Me._KEY_5.TabIndex = 86
        Me._KEY_5.Text = "4"
        Me._KEY_5.UseVisualStyleBackColor = False
        '
        '_KEY_6
        '
        Me._KEY_6.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_6.Location = New System.Drawing.Point(207, 432)
        Me._KEY_6.Name = "_KEY_6"
        Me._KEY_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_6.Size = New System.Drawing.Size(33, 33)
        Me._KEY_6.TabIndex = 85
        Me._KEY_6.Text = "5"
        Me._KEY_6.UseVisualStyleBackColor = False
        '
        '_KEY_7
        '
        Me._KEY_7.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_7.Location = New System.Drawing.Point(247, 432)
        Me._KEY_7.Name = "_KEY_7"
        Me._KEY_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_7.Size = New System.Drawing.Size(33, 33)
        Me._KEY_7.TabIndex = 84
        Me._KEY_7.Text = "6"
        Me._KEY_7.UseVisualStyleBackColor = False
        '
        '_KEY_8
        '
        Me._KEY_8.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_8.Location = New System.Drawing.Point(287, 432)
        Me._KEY_8.Name = "_KEY_8"
        Me._KEY_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_8.Size = New System.Drawing.Size(33, 33)
        Me._KEY_8.TabIndex = 83
        Me._KEY_8.Text = "7"
        Me._KEY_8.UseVisualStyleBackColor = False
        '
        '_KEY_9
        '
        Me._KEY_9.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_9.Location = New System.Drawing.Point(327, 432)
        Me._KEY_9.Name = "_KEY_9"
        Me._KEY_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_9.Size = New System.Drawing.Size(33, 33)
        Me._KEY_9.TabIndex = 82
        Me._KEY_9.Text = "8"
        Me._KEY_9.UseVisualStyleBackColor = False
        '
        '_KEY_10
        '
        Me._KEY_10.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_10.Location = New System.Drawing.Point(367, 432)
        Me._KEY_10.Name = "_KEY_10"
        Me._KEY_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_10.Size = New System.Drawing.Size(33, 33)
        Me._KEY_10.TabIndex = 81
        Me._KEY_10.Text = "9"
        Me._KEY_10.UseVisualStyleBackColor = False
        '
        '_KEY_11
        '
        Me._KEY_11.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_11.Location = New System.Drawing.Point(407, 432)
        Me._KEY_11.Name = "_KEY_11"
        Me._KEY_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_11.Size = New System.Drawing.Size(33, 33)
        Me._KEY_11.TabIndex = 80
        Me._KEY_11.Text = "0"
        Me._KEY_11.UseVisualStyleBackColor = False
        '
        '_KEY_12
        '
        Me._KEY_12.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_12.Location = New System.Drawing.Point(447, 432)
        Me._KEY_12.Name = "_KEY_12"
        Me._KEY_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_12.Size = New System.Drawing.Size(33, 33)
        Me._KEY_12.TabIndex = 79
        Me._KEY_12.Text = "-"
        Me._KEY_12.UseVisualStyleBackColor = False
        '
        '_KEY_13
        '
        Me._KEY_13.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_13.Location = New System.Drawing.Point(487, 432)
        Me._KEY_13.Name = "_KEY_13"
        Me._KEY_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_13.Size = New System.Drawing.Size(33, 33)
        Me._KEY_13.TabIndex = 78
        Me._KEY_13.Text = "="
        Me._KEY_13.UseVisualStyleBackColor = False
        '
        '_KEY_14
        '
        Me._KEY_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._KEY_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_14.Location = New System.Drawing.Point(567, 432)
        Me._KEY_14.Name = "_KEY_14"
        Me._KEY_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_14.Size = New System.Drawing.Size(33, 33)
        Me._KEY_14.TabIndex = 77
        Me._KEY_14.Text = "Back"
        Me._KEY_14.UseVisualStyleBackColor = False
        '
        '_KEY_15
        '
        Me._KEY_15.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_15.Location = New System.Drawing.Point(7, 472)
        Me._KEY_15.Name = "_KEY_15"
        Me._KEY_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_15.Size = New System.Drawing.Size(57, 33)
        Me._KEY_15.TabIndex = 76
        Me._KEY_15.Text = "Tab"
        Me._KEY_15.UseVisualStyleBackColor = False
        '
        '_KEY_16
        '
        Me._KEY_16.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_16.Location = New System.Drawing.Point(71, 472)
        Me._KEY_16.Name = "_KEY_16"
        Me._KEY_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_16.Size = New System.Drawing.Size(33, 33)
        Me._KEY_16.TabIndex = 75
        Me._KEY_16.Text = "Q"
        Me._KEY_16.UseVisualStyleBackColor = False
        '
        '_KEY_17
        '
        Me._KEY_17.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_17.Location = New System.Drawing.Point(111, 472)
        Me._KEY_17.Name = "_KEY_17"
        Me._KEY_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_17.Size = New System.Drawing.Size(33, 33)
        Me._KEY_17.TabIndex = 74
        Me._KEY_17.Text = "W"
        Me._KEY_17.UseVisualStyleBackColor = False
        '
        '_KEY_18
        '
        Me._KEY_18.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_18.Location = New System.Drawing.Point(151, 472)
        Me._KEY_18.Name = "_KEY_18"
        Me._KEY_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_18.Size = New System.Drawing.Size(33, 33)
        Me._KEY_18.TabIndex = 73
        Me._KEY_18.Text = "E"
        Me._KEY_18.UseVisualStyleBackColor = False
        '
        '_KEY_19
        '
        Me._KEY_19.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_19.Location = New System.Drawing.Point(191, 472)
        Me._KEY_19.Name = "_KEY_19"
        Me._KEY_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_19.Size = New System.Drawing.Size(33, 33)
        Me._KEY_19.TabIndex = 72
        Me._KEY_19.Text = "R"
        Me._KEY_19.UseVisualStyleBackColor = False
        '
        '_KEY_20
        '
        Me._KEY_20.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_20.Location = New System.Drawing.Point(231, 472)
        Me._KEY_20.Name = "_KEY_20"
        Me._KEY_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_20.Size = New System.Drawing.Size(33, 33)
        Me._KEY_20.TabIndex = 71
        Me._KEY_20.Text = "T"
        Me._KEY_20.UseVisualStyleBackColor = False
        '
        '_KEY_21
        '
        Me._KEY_21.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_21.Location = New System.Drawing.Point(271, 472)
        Me._KEY_21.Name = "_KEY_21"
        Me._KEY_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_21.Size = New System.Drawing.Size(33, 33)
        Me._KEY_21.TabIndex = 70
        Me._KEY_21.Text = "Y"
        Me._KEY_21.UseVisualStyleBackColor = False
        '
        '_KEY_22
        '
        Me._KEY_22.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_22.Location = New System.Drawing.Point(311, 472)
        Me._KEY_22.Name = "_KEY_22"
        Me._KEY_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_22.Size = New System.Drawing.Size(33, 33)
        Me._KEY_22.TabIndex = 69
        Me._KEY_22.Text = "U"
        Me._KEY_22.UseVisualStyleBackColor = False
        '
        '_KEY_23
        '
        Me._KEY_23.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_23.Location = New System.Drawing.Point(351, 472)
        Me._KEY_23.Name = "_KEY_23"
        Me._KEY_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_23.Size = New System.Drawing.Size(33, 33)
        Me._KEY_23.TabIndex = 68
        Me._KEY_23.Text = "I"
        Me._KEY_23.UseVisualStyleBackColor = False
        '
        '_KEY_24
        '
        Me._KEY_24.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_24.Location = New System.Drawing.Point(391, 472)
        Me._KEY_24.Name = "_KEY_24"
        Me._KEY_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_24.Size = New System.Drawing.Size(33, 33)
        Me._KEY_24.TabIndex = 67
        Me._KEY_24.Text = "O"
        Me._KEY_24.UseVisualStyleBackColor = False
        '
        '_KEY_25
        '
        Me._KEY_25.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_25.Location = New System.Drawing.Point(431, 472)
        Me._KEY_25.Name = "_KEY_25"
        Me._KEY_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_25.Size = New System.Drawing.Size(33, 33)
        Me._KEY_25.TabIndex = 66
        Me._KEY_25.Text = "P"
        Me._KEY_25.UseVisualStyleBackColor = False
        '
        '_KEY_26
        '
        Me._KEY_26.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_26.Location = New System.Drawing.Point(471, 472)
        Me._KEY_26.Name = "_KEY_26"
        Me._KEY_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_26.Size = New System.Drawing.Size(33, 33)
        Me._KEY_26.TabIndex = 65
        Me._KEY_26.Text = "["
        Me._KEY_26.UseVisualStyleBackColor = False
        '
        '_KEY_27
        '
        Me._KEY_27.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_27.Location = New System.Drawing.Point(511, 472)
        Me._KEY_27.Name = "_KEY_27"
        Me._KEY_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_27.Size = New System.Drawing.Size(33, 33)
        Me._KEY_27.TabIndex = 64
        Me._KEY_27.Text = "]"
        Me._KEY_27.UseVisualStyleBackColor = False
        '
        '_KEY_43
        '
        Me._KEY_43.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_43.Location = New System.Drawing.Point(527, 432)
        Me._KEY_43.Name = "_KEY_43"
        Me._KEY_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_43.Size = New System.Drawing.Size(33, 33)
        Me._KEY_43.TabIndex = 63
        Me._KEY_43.Text = "\"
        Me._KEY_43.UseVisualStyleBackColor = False
        '
        '_KEY_28
        '
        Me._KEY_28.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_28.Location = New System.Drawing.Point(551, 472)
        Me._KEY_28.Name = "_KEY_28"
        Me._KEY_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_28.Size = New System.Drawing.Size(49, 73)
        Me._KEY_28.TabIndex = 62
        Me._KEY_28.Text = "Enter"
        Me._KEY_28.UseVisualStyleBackColor = False
        '
        '_KEY_58
        '
        Me._KEY_58.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_58.Location = New System.Drawing.Point(7, 512)
        Me._KEY_58.Name = "_KEY_58"
        Me._KEY_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_58.Size = New System.Drawing.Size(89, 33)
        Me._KEY_58.TabIndex = 61
        Me._KEY_58.Text = "Caps Lock"
        Me._KEY_58.UseVisualStyleBackColor = False
        '
        '_KEY_40
        '
        Me._KEY_40.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_40.Location = New System.Drawing.Point(503, 512)
        Me._KEY_40.Name = "_KEY_40"
        Me._KEY_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_40.Size = New System.Drawing.Size(41, 33)
        Me._KEY_40.TabIndex = 60
        Me._KEY_40.Text = "'"
        Me._KEY_40.UseVisualStyleBackColor = False
        '
        '_KEY_39
        '
        Me._KEY_39.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_39.Location = New System.Drawing.Point(463, 512)
        Me._KEY_39.Name = "_KEY_39"
        Me._KEY_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_39.Size = New System.Drawing.Size(33, 33)
        Me._KEY_39.TabIndex = 59
        Me._KEY_39.Text = ";"
        Me._KEY_39.UseVisualStyleBackColor = False
        '
        '_KEY_30
        '
        Me._KEY_30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._KEY_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_30.Location = New System.Drawing.Point(103, 512)
        Me._KEY_30.Name = "_KEY_30"
        Me._KEY_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_30.Size = New System.Drawing.Size(33, 33)
        Me._KEY_30.TabIndex = 58
        Me._KEY_30.Text = "A"
        Me._KEY_30.UseVisualStyleBackColor = False
        '
        '_KEY_31
        '
        Me._KEY_31.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_31.Location = New System.Drawing.Point(143, 512)
        Me._KEY_31.Name = "_KEY_31"
        Me._KEY_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_31.Size = New System.Drawing.Size(33, 33)
        Me._KEY_31.TabIndex = 57
        Me._KEY_31.Text = "S"
        Me._KEY_31.UseVisualStyleBackColor = False
        '
        '_KEY_32
        '
        Me._KEY_32.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_32.Location = New System.Drawing.Point(183, 512)
        Me._KEY_32.Name = "_KEY_32"
        Me._KEY_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_32.Size = New System.Drawing.Size(33, 33)
        Me._KEY_32.TabIndex = 56
        Me._KEY_32.Text = "D"
        Me._KEY_32.UseVisualStyleBackColor = False
        '
        '_KEY_33
        '
        Me._KEY_33.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_33.Location = New System.Drawing.Point(223, 512)
        Me._KEY_33.Name = "_KEY_33"
        Me._KEY_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_33.Size = New System.Drawing.Size(33, 33)
        Me._KEY_33.TabIndex = 55
        Me._KEY_33.Text = "F"
        Me._KEY_33.UseVisualStyleBackColor = False
        '
        '_KEY_34
        '
        Me._KEY_34.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_34.Location = New System.Drawing.Point(263, 512)
        Me._KEY_34.Name = "_KEY_34"
        Me._KEY_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_34.Size = New System.Drawing.Size(33, 33)
        Me._KEY_34.TabIndex = 54
        Me._KEY_34.Text = "G"
        Me._KEY_34.UseVisualStyleBackColor = False
        '
        '_KEY_35
        '
        Me._KEY_35.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_35.Location = New System.Drawing.Point(303, 512)
        Me._KEY_35.Name = "_KEY_35"
        Me._KEY_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_35.Size = New System.Drawing.Size(33, 33)
        Me._KEY_35.TabIndex = 53
        Me._KEY_35.Text = "H"
        Me._KEY_35.UseVisualStyleBackColor = False
        '
        '_KEY_38
        '
        Me._KEY_38.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_38.Location = New System.Drawing.Point(423, 512)
        Me._KEY_38.Name = "_KEY_38"
        Me._KEY_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_38.Size = New System.Drawing.Size(33, 33)
        Me._KEY_38.TabIndex = 52
        Me._KEY_38.Text = "L"
        Me._KEY_38.UseVisualStyleBackColor = False
        '
        '_KEY_36
        '
        Me._KEY_36.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_36.Location = New System.Drawing.Point(343, 512)
        Me._KEY_36.Name = "_KEY_36"
        Me._KEY_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_36.Size = New System.Drawing.Size(33, 33)
        Me._KEY_36.TabIndex = 51
        Me._KEY_36.Text = "J"
        Me._KEY_36.UseVisualStyleBackColor = False
        '
        '_KEY_37
        '
        Me._KEY_37.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_37.Location = New System.Drawing.Point(383, 512)
        Me._KEY_37.Name = "_KEY_37"
        Me._KEY_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_37.Size = New System.Drawing.Size(33, 33)
        Me._KEY_37.TabIndex = 50
        Me._KEY_37.Text = "K"
        Me._KEY_37.UseVisualStyleBackColor = False
        '
        '_KEY_42
        '
        Me._KEY_42.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_42.Location = New System.Drawing.Point(7, 552)
        Me._KEY_42.Name = "_KEY_42"
        Me._KEY_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_42.Size = New System.Drawing.Size(105, 33)
        Me._KEY_42.TabIndex = 49
        Me._KEY_42.Text = "Shift"
        Me._KEY_42.UseVisualStyleBackColor = False
        '
        '_KEY_54
        '
        Me._KEY_54.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_54.Location = New System.Drawing.Point(519, 552)
        Me._KEY_54.Name = "_KEY_54"
        Me._KEY_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_54.Size = New System.Drawing.Size(81, 33)
        Me._KEY_54.TabIndex = 48
        Me._KEY_54.Text = "Shift"
        Me._KEY_54.UseVisualStyleBackColor = False
        '
        '_KEY_44
        '
        Me._KEY_44.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_44.Location = New System.Drawing.Point(119, 552)
        Me._KEY_44.Name = "_KEY_44"
        Me._KEY_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_44.Size = New System.Drawing.Size(33, 33)
        Me._KEY_44.TabIndex = 47
        Me._KEY_44.Text = "Z"
        Me._KEY_44.UseVisualStyleBackColor = False
        '
        '_KEY_51
        '
        Me._KEY_51.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_51.Location = New System.Drawing.Point(399, 552)
        Me._KEY_51.Name = "_KEY_51"
        Me._KEY_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_51.Size = New System.Drawing.Size(33, 33)
        Me._KEY_51.TabIndex = 46
        Me._KEY_51.Text = ","
        Me._KEY_51.UseVisualStyleBackColor = False
        '
        '_KEY_50
        '
        Me._KEY_50.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_50.Location = New System.Drawing.Point(359, 552)
        Me._KEY_50.Name = "_KEY_50"
        Me._KEY_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_50.Size = New System.Drawing.Size(33, 33)
        Me._KEY_50.TabIndex = 45
        Me._KEY_50.Text = "M"
        Me._KEY_50.UseVisualStyleBackColor = False
        '
        '_KEY_49
        '
        Me._KEY_49.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_49.Location = New System.Drawing.Point(319, 552)
        Me._KEY_49.Name = "_KEY_49"
        Me._KEY_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_49.Size = New System.Drawing.Size(33, 33)
        Me._KEY_49.TabIndex = 44
        Me._KEY_49.Text = "N"
        Me._KEY_49.UseVisualStyleBackColor = False
        '
        '_KEY_48
        '
        Me._KEY_48.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_48.Location = New System.Drawing.Point(279, 552)
        Me._KEY_48.Name = "_KEY_48"
        Me._KEY_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_48.Size = New System.Drawing.Size(33, 33)
        Me._KEY_48.TabIndex = 43
        Me._KEY_48.Text = "B"
        Me._KEY_48.UseVisualStyleBackColor = False
        '
        '_KEY_47
        '
        Me._KEY_47.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_47.Location = New System.Drawing.Point(239, 552)
        Me._KEY_47.Name = "_KEY_47"
        Me._KEY_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_47.Size = New System.Drawing.Size(33, 33)
        Me._KEY_47.TabIndex = 42
        Me._KEY_47.Text = "V"
        Me._KEY_47.UseVisualStyleBackColor = False
        '
        '_KEY_46
        '
        Me._KEY_46.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_46.Location = New System.Drawing.Point(199, 552)
        Me._KEY_46.Name = "_KEY_46"
        Me._KEY_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_46.Size = New System.Drawing.Size(33, 33)
        Me._KEY_46.TabIndex = 41
        Me._KEY_46.Text = "C"
        Me._KEY_46.UseVisualStyleBackColor = False
        '
        '_KEY_45
        '
        Me._KEY_45.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_45.Location = New System.Drawing.Point(159, 552)
        Me._KEY_45.Name = "_KEY_45"
        Me._KEY_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_45.Size = New System.Drawing.Size(33, 33)
        Me._KEY_45.TabIndex = 40
        Me._KEY_45.Text = "X"
        Me._KEY_45.UseVisualStyleBackColor = False
        '
        '_KEY_0
        '
        Me._KEY_0.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_0.Location = New System.Drawing.Point(7, 392)
        Me._KEY_0.Name = "_KEY_0"
        Me._KEY_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_0.Size = New System.Drawing.Size(33, 33)
        Me._KEY_0.TabIndex = 39
        Me._KEY_0.Text = "Esc"
        Me._KEY_0.UseVisualStyleBackColor = False
        '
        '_KEY_53
        '
        Me._KEY_53.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_53.Location = New System.Drawing.Point(479, 552)
        Me._KEY_53.Name = "_KEY_53"
        Me._KEY_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_53.Size = New System.Drawing.Size(33, 33)
        Me._KEY_53.TabIndex = 38
        Me._KEY_53.Text = "/"
        Me._KEY_53.UseVisualStyleBackColor = False
        '
        '_KEY_29
        '
        Me._KEY_29.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_29.Location = New System.Drawing.Point(7, 592)
        Me._KEY_29.Name = "_KEY_29"
        Me._KEY_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_29.Size = New System.Drawing.Size(49, 33)
        Me._KEY_29.TabIndex = 37
        Me._KEY_29.Text = "Ctrl"
        Me._KEY_29.UseVisualStyleBackColor = False
        '
        '_KEY_219
        '
        Me._KEY_219.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_219.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_219.Image = CType(resources.GetObject("_KEY_219.Image"), System.Drawing.Image)
        Me._KEY_219.Location = New System.Drawing.Point(63, 592)
        Me._KEY_219.Name = "_KEY_219"
        Me._KEY_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_219.Size = New System.Drawing.Size(49, 33)
        Me._KEY_219.TabIndex = 36
        Me._KEY_219.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._KEY_219.UseVisualStyleBackColor = False
        '
        '_KEY_56
        '
        Me._KEY_56.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_56.Location = New System.Drawing.Point(119, 592)
        Me._KEY_56.Name = "_KEY_56"
        Me._KEY_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_56.Size = New System.Drawing.Size(49, 33)
        Me._KEY_56.TabIndex = 35
        Me._KEY_56.Text = "Alt"
        Me._KEY_56.UseVisualStyleBackColor = False
        '
        '_KEY_184
        '
        Me._KEY_184.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_184.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_184.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_184.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_184.Location = New System.Drawing.Point(383, 592)
        Me._KEY_184.Name = "_KEY_184"
        Me._KEY_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_184.Size = New System.Drawing.Size(49, 33)
        Me._KEY_184.TabIndex = 34
        Me._KEY_184.Text = "Alt"
        Me._KEY_184.UseVisualStyleBackColor = False
        '
        '_KEY_220
        '
        Me._KEY_220.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_220.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_220.Image = CType(resources.GetObject("_KEY_220.Image"), System.Drawing.Image)
        Me._KEY_220.Location = New System.Drawing.Point(439, 592)
        Me._KEY_220.Name = "_KEY_220"
        Me._KEY_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_220.Size = New System.Drawing.Size(49, 33)
        Me._KEY_220.TabIndex = 33
        Me._KEY_220.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._KEY_220.UseVisualStyleBackColor = False
        '
        '_KEY_221
        '
        Me._KEY_221.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_221.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_221.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_221.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_221.Image = CType(resources.GetObject("_KEY_221.Image"), System.Drawing.Image)
        Me._KEY_221.Location = New System.Drawing.Point(495, 592)
        Me._KEY_221.Name = "_KEY_221"
        Me._KEY_221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_221.Size = New System.Drawing.Size(49, 33)
        Me._KEY_221.TabIndex = 32
        Me._KEY_221.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._KEY_221.UseVisualStyleBackColor = False
        '
        '_KEY_157
        '
        Me._KEY_157.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_157.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_157.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_157.Location = New System.Drawing.Point(551, 592)
        Me._KEY_157.Name = "_KEY_157"
        Me._KEY_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_157.Size = New System.Drawing.Size(49, 33)
        Me._KEY_157.TabIndex = 31
        Me._KEY_157.Text = "Ctrl"
        Me._KEY_157.UseVisualStyleBackColor = False
        '
        '_KEY_57
        '
        Me._KEY_57.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._KEY_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_57.Location = New System.Drawing.Point(175, 592)
        Me._KEY_57.Name = "_KEY_57"
        Me._KEY_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_57.Size = New System.Drawing.Size(201, 33)
        Me._KEY_57.TabIndex = 30
        Me._KEY_57.Text = "Space Bar"
        Me._KEY_57.UseVisualStyleBackColor = False
        '
        '_KEY_210
        '
        Me._KEY_210.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_210.Location = New System.Drawing.Point(631, 432)
        Me._KEY_210.Name = "_KEY_210"
        Me._KEY_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_210.Size = New System.Drawing.Size(33, 33)
        Me._KEY_210.TabIndex = 29
        Me._KEY_210.Text = "Insert"
        Me._KEY_210.UseVisualStyleBackColor = False
        '
        '_KEY_199
        '
        Me._KEY_199.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_199.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_199.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_199.Location = New System.Drawing.Point(671, 432)
        Me._KEY_199.Name = "_KEY_199"
        Me._KEY_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_199.Size = New System.Drawing.Size(33, 33)
        Me._KEY_199.TabIndex = 28
        Me._KEY_199.Text = "Home"
        Me._KEY_199.UseVisualStyleBackColor = False
        '
        '_KEY_201
        '
        Me._KEY_201.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_201.Location = New System.Drawing.Point(711, 432)
        Me._KEY_201.Name = "_KEY_201"
        Me._KEY_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_201.Size = New System.Drawing.Size(33, 33)
        Me._KEY_201.TabIndex = 27
        Me._KEY_201.Text = "Page Up"
        Me._KEY_201.UseVisualStyleBackColor = False
        '
        '_KEY_207
        '
        Me._KEY_207.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_207.Location = New System.Drawing.Point(671, 472)
        Me._KEY_207.Name = "_KEY_207"
        Me._KEY_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_207.Size = New System.Drawing.Size(33, 33)
        Me._KEY_207.TabIndex = 26
        Me._KEY_207.Text = "End"
        Me._KEY_207.UseVisualStyleBackColor = False
        '
        '_KEY_209
        '
        Me._KEY_209.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_209.Location = New System.Drawing.Point(711, 472)
        Me._KEY_209.Name = "_KEY_209"
        Me._KEY_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_209.Size = New System.Drawing.Size(33, 33)
        Me._KEY_209.TabIndex = 25
        Me._KEY_209.Text = "Page Down"
        Me._KEY_209.UseVisualStyleBackColor = False
        '
        '_KEY_203
        '
        Me._KEY_203.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_203.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_203.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_203.Location = New System.Drawing.Point(631, 592)
        Me._KEY_203.Name = "_KEY_203"
        Me._KEY_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_203.Size = New System.Drawing.Size(33, 33)
        Me._KEY_203.TabIndex = 24
        Me._KEY_203.Text = "Left"
        Me._KEY_203.UseVisualStyleBackColor = False
        '
        '_KEY_208
        '
        Me._KEY_208.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_208.Location = New System.Drawing.Point(671, 592)
        Me._KEY_208.Name = "_KEY_208"
        Me._KEY_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_208.Size = New System.Drawing.Size(33, 33)
        Me._KEY_208.TabIndex = 23
        Me._KEY_208.Text = "Down"
        Me._KEY_208.UseVisualStyleBackColor = False
        '
        '_KEY_205
        '
        Me._KEY_205.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_205.Location = New System.Drawing.Point(711, 592)
        Me._KEY_205.Name = "_KEY_205"
        Me._KEY_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_205.Size = New System.Drawing.Size(33, 33)
        Me._KEY_205.TabIndex = 22
        Me._KEY_205.Text = "Right"
        Me._KEY_205.UseVisualStyleBackColor = False
        '
        '_KEY_200
        '
        Me._KEY_200.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_200.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_200.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_200.Location = New System.Drawing.Point(671, 552)
        Me._KEY_200.Name = "_KEY_200"
        Me._KEY_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_200.Size = New System.Drawing.Size(33, 33)
        Me._KEY_200.TabIndex = 21
        Me._KEY_200.Text = "Up"
        Me._KEY_200.UseVisualStyleBackColor = False
        '
        '_KEY_55
        '
        Me._KEY_55.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_55.Location = New System.Drawing.Point(847, 432)
        Me._KEY_55.Name = "_KEY_55"
        Me._KEY_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_55.Size = New System.Drawing.Size(33, 33)
        Me._KEY_55.TabIndex = 20
        Me._KEY_55.Text = "*"
        Me._KEY_55.UseVisualStyleBackColor = False
        '
        '_KEY_74
        '
        Me._KEY_74.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_74.Location = New System.Drawing.Point(887, 432)
        Me._KEY_74.Name = "_KEY_74"
        Me._KEY_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_74.Size = New System.Drawing.Size(33, 33)
        Me._KEY_74.TabIndex = 19
        Me._KEY_74.Text = "-"
        Me._KEY_74.UseVisualStyleBackColor = False
        '
        '_KEY_72
        '
        Me._KEY_72.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_72.Location = New System.Drawing.Point(807, 472)
        Me._KEY_72.Name = "_KEY_72"
        Me._KEY_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_72.Size = New System.Drawing.Size(33, 33)
        Me._KEY_72.TabIndex = 18
        Me._KEY_72.Text = "8"
        Me._KEY_72.UseVisualStyleBackColor = False
        '
        '_KEY_181
        '
        Me._KEY_181.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_181.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_181.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_181.Location = New System.Drawing.Point(807, 432)
        Me._KEY_181.Name = "_KEY_181"
        Me._KEY_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_181.Size = New System.Drawing.Size(33, 33)
        Me._KEY_181.TabIndex = 17
        Me._KEY_181.Text = "/"
        Me._KEY_181.UseVisualStyleBackColor = False
        '
        '_KEY_69
        '
        Me._KEY_69.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_69.Location = New System.Drawing.Point(767, 432)
        Me._KEY_69.Name = "_KEY_69"
        Me._KEY_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_69.Size = New System.Drawing.Size(33, 33)
        Me._KEY_69.TabIndex = 16
        Me._KEY_69.Text = "Num Lock"
        Me._KEY_69.UseVisualStyleBackColor = False
        '
        '_KEY_71
        '
        Me._KEY_71.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_71.Location = New System.Drawing.Point(767, 472)
        Me._KEY_71.Name = "_KEY_71"
        Me._KEY_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_71.Size = New System.Drawing.Size(33, 33)
        Me._KEY_71.TabIndex = 15
        Me._KEY_71.Text = "7"
        Me._KEY_71.UseVisualStyleBackColor = False
        '
        '_KEY_81
        '
        Me._KEY_81.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_81.Location = New System.Drawing.Point(847, 552)
        Me._KEY_81.Name = "_KEY_81"
        Me._KEY_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_81.Size = New System.Drawing.Size(33, 33)
        Me._KEY_81.TabIndex = 14
        Me._KEY_81.Text = "3"
        Me._KEY_81.UseVisualStyleBackColor = False
        '
        '_KEY_80
        '
        Me._KEY_80.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_80.Location = New System.Drawing.Point(807, 552)
        Me._KEY_80.Name = "_KEY_80"
        Me._KEY_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_80.Size = New System.Drawing.Size(33, 33)
        Me._KEY_80.TabIndex = 13
        Me._KEY_80.Text = "2"
        Me._KEY_80.UseVisualStyleBackColor = False
        '
        '_KEY_79
        '
        Me._KEY_79.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_79.Location = New System.Drawing.Point(767, 552)
        Me._KEY_79.Name = "_KEY_79"
        Me._KEY_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_79.Size = New System.Drawing.Size(33, 33)
        Me._KEY_79.TabIndex = 12
        Me._KEY_79.Text = "1"
        Me._KEY_79.UseVisualStyleBackColor = False
        '
        '_KEY_77
        '
        Me._KEY_77.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_77.Location = New System.Drawing.Point(847, 512)
        Me._KEY_77.Name = "_KEY_77"
        Me._KEY_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_77.Size = New System.Drawing.Size(33, 33)
        Me._KEY_77.TabIndex = 11
        Me._KEY_77.Text = "6"
        Me._KEY_77.UseVisualStyleBackColor = False
        '
        '_KEY_76
        '
        Me._KEY_76.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_76.Location = New System.Drawing.Point(807, 512)
        Me._KEY_76.Name = "_KEY_76"
        Me._KEY_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_76.Size = New System.Drawing.Size(33, 33)
        Me._KEY_76.TabIndex = 10
        Me._KEY_76.Text = "5"
        Me._KEY_76.UseVisualStyleBackColor = False
        '
        '_KEY_75
        '
        Me._KEY_75.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_75.Location = New System.Drawing.Point(767, 512)
        Me._KEY_75.Name = "_KEY_75"
        Me._KEY_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_75.Size = New System.Drawing.Size(33, 33)
        Me._KEY_75.TabIndex = 9
        Me._KEY_75.Text = "4"
        Me._KEY_75.UseVisualStyleBackColor = False
        '
        '_KEY_83
        '
        Me._KEY_83.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_83.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_83.Location = New System.Drawing.Point(847, 592)
        Me._KEY_83.Name = "_KEY_83"
        Me._KEY_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_83.Size = New System.Drawing.Size(33, 33)
        Me._KEY_83.TabIndex = 8
        Me._KEY_83.Text = "."
        Me._KEY_83.UseVisualStyleBackColor = False
        '
        '_KEY_82
        '
        Me._KEY_82.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_82.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_82.Location = New System.Drawing.Point(767, 592)
        Me._KEY_82.Name = "_KEY_82"
        Me._KEY_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_82.Size = New System.Drawing.Size(73, 33)
        Me._KEY_82.TabIndex = 7
        Me._KEY_82.Text = "0"
        Me._KEY_82.UseVisualStyleBackColor = False
        '
        '_KEY_73
        '
        Me._KEY_73.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_73.Location = New System.Drawing.Point(847, 472)
        Me._KEY_73.Name = "_KEY_73"
        Me._KEY_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_73.Size = New System.Drawing.Size(33, 33)
        Me._KEY_73.TabIndex = 6
        Me._KEY_73.Text = "9"
        Me._KEY_73.UseVisualStyleBackColor = False
        '
        '_KEY_78
        '
        Me._KEY_78.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_78.Location = New System.Drawing.Point(887, 472)
        Me._KEY_78.Name = "_KEY_78"
        Me._KEY_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_78.Size = New System.Drawing.Size(33, 73)
        Me._KEY_78.TabIndex = 5
        Me._KEY_78.Text = "+"
        Me._KEY_78.UseVisualStyleBackColor = False
        '
        '_KEY_156
        '
        Me._KEY_156.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_156.Location = New System.Drawing.Point(887, 552)
        Me._KEY_156.Name = "_KEY_156"
        Me._KEY_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_156.Size = New System.Drawing.Size(33, 73)
        Me._KEY_156.TabIndex = 4
        Me._KEY_156.Text = "Enter"
        Me._KEY_156.UseVisualStyleBackColor = False
        '
        '_KEY_211
        '
        Me._KEY_211.BackColor = System.Drawing.SystemColors.Control
        Me._KEY_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._KEY_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me._KEY_211.Location = New System.Drawing.Point(631, 472)
        Me._KEY_211.Name = "_KEY_211"
        Me._KEY_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._KEY_211.Size = New System.Drawing.Size(33, 33)
        Me._KEY_211.TabIndex = 3
        Me._KEY_211.Text = "Del"
        Me._KEY_211.UseVisualStyleBackColor = False
        '
        'cmdRemove
        '
        Me.cmdRemove.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRemove.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRemove.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemove.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRemove.Location = New System.Drawing.Point(872, 320)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRemove.Size = New System.Drawing.Size(81, 33)
        Me.cmdRemove.TabIndex = 2
        Me.cmdRemove.TabStop = False
        Me.cmdRemove.Text = "Remove Text"
        Me.cmdRemove.UseVisualStyleBackColor = False
        Me.cmdRemove.Visible = False
        '
        'cmdShow
        '
        Me.cmdShow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShow.Location = New System.Drawing.Point(592, 280)
        Me.cmdShow.Name = "cmdShow"
        Me.cmdShow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShow.Size = New System.Drawing.Size(81, 33)
        Me.cmdShow.TabIndex = 1
        Me.cmdShow.TabStop = False
        Me.cmdShow.Text = "Show Text"
        Me.cmdShow.UseVisualStyleBackColor = False
        Me.cmdShow.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(16, 288)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(321, 20)
        Me.Text1.TabIndex = 0
        Me.Text1.TabStop = False
        Me.Text1.Text = "Caps Lock is OFF"
        Me.Text1.Visible = False
        '
        'niMain
        '
        Me.niMain.Icon = CType(resources.GetObject("niMain.Icon"), System.Drawing.Icon)
        Me.niMain.Text = "ALVITIA:Keyboard - Status"
        Me.niMain.Visible = True
        '
        'frmOSD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(108, 24)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdShowicons)
        Me.Controls.Add(Me.cmdHideIcons)
        Me.Controls.Add(Me.cmdCapNum)
        Me.Controls.Add(Me._KEY_1)
        Me.Controls.Add(Me._KEY_52)
        Me.Controls.Add(Me._KEY_66)
        Me.Controls.Add(Me._KEY_65)
        Me.Controls.Add(Me._KEY_64)
        Me.Controls.Add(Me._KEY_63)
        Me.Controls.Add(Me._KEY_68)
        Me.Controls.Add(Me._KEY_62)
        Me.Controls.Add(Me._KEY_61)
        Me.Controls.Add(Me._KEY_60)
        Me.Controls.Add(Me._KEY_67)
        Me.Controls.Add(Me._KEY_87)
        Me.Controls.Add(Me._KEY_88)
        Me.Controls.Add(Me._KEY_59)
        Me.Controls.Add(Me._KEY_70)
        Me.Controls.Add(Me._KEY_183)
        Me.Controls.Add(Me._KEY_197)
        Me.Controls.Add(Me._KEY_41)
        Me.Controls.Add(Me._KEY_2)
        Me.Controls.Add(Me._KEY_3)
        Me.Controls.Add(Me._KEY_4)
        Me.Controls.Add(Me._KEY_5)
        Me.Controls.Add(Me._KEY_6)
        Me.Controls.Add(Me._KEY_7)
        Me.Controls.Add(Me._KEY_8)
        Me.Controls.Add(Me._KEY_9)
        Me.Controls.Add(Me._KEY_10)
        Me.Controls.Add(Me._KEY_11)
        Me.Controls.Add(Me._KEY_12)
        Me.Controls.Add(Me._KEY_13)
        Me.Controls.Add(Me._KEY_14)
        Me.Controls.Add(Me._KEY_15)
        Me.Controls.Add(Me._KEY_16)
        Me.Controls.Add(Me._KEY_17)
        Me.Controls.Add(Me._KEY_18)
        Me.Controls.Add(Me._KEY_19)
        Me.Controls.Add(Me._KEY_20)
        Me.Controls.Add(Me._KEY_21)
        Me.Controls.Add(Me._KEY_22)
        Me.Controls.Add(Me._KEY_23)
        Me.Controls.Add(Me._KEY_24)
        Me.Controls.Add(Me._KEY_25)
        Me.Controls.Add(Me._KEY_26)
        Me.Controls.Add(Me._KEY_27)
        Me.Controls.Add(Me._KEY_43)
        Me.Controls.Add(Me._KEY_28)
        Me.Controls.Add(Me._KEY_58)
        Me.Controls.Add(Me._KEY_40)
        Me.Controls.Add(Me._KEY_39)
        Me.Controls.Add(Me._KEY_30)
        Me.Controls.Add(Me._KEY_31)
        Me.Controls.Add(Me._KEY_32)
        Me.Controls.Add(Me._KEY_33)
        Me.Controls.Add(Me._KEY_34)
        Me.Controls.Add(Me._KEY_35)
        Me.Controls.Add(Me._KEY_38)
        Me.Controls.Add(Me._KEY_36)
        Me.Controls.Add(Me._KEY_37)
        Me.Controls.Add(Me._KEY_42)
        Me.Controls.Add(Me._KEY_54)
        Me.Controls.Add(Me._KEY_44)
        Me.Controls.Add(Me._KEY_51)
        Me.Controls.Add(Me._KEY_50)
        Me.Controls.Add(Me._KEY_49)
        Me.Controls.Add(Me._KEY_48)
        Me.Controls.Add(Me._KEY_47)
        Me.Controls.Add(Me._KEY_46)
        Me.Controls.Add(Me._KEY_45)
        Me.Controls.Add(Me._KEY_0)
        Me.Controls.Add(Me._KEY_53)
        Me.Controls.Add(Me._KEY_29)
        Me.Controls.Add(Me._KEY_219)
        Me.Controls.Add(Me._KEY_56)
        Me.Controls.Add(Me._KEY_184)
        Me.Controls.Add(Me._KEY_220)
        Me.Controls.Add(Me._KEY_221)
        Me.Controls.Add(Me._KEY_157)
        Me.Controls.Add(Me._KEY_57)
        Me.Controls.Add(Me._KEY_210)
        Me.Controls.Add(Me._KEY_199)
        Me.Controls.Add(Me._KEY_201)
        Me.Controls.Add(Me._KEY_207)
        Me.Controls.Add(Me._KEY_209)
        Me.Controls.Add(Me._KEY_203)
        Me.Controls.Add(Me._KEY_208)
        Me.Controls.Add(Me._KEY_205)
        Me.Controls.Add(Me._KEY_200)
        Me.Controls.Add(Me._KEY_55)
        Me.Controls.Add(Me._KEY_74)
        Me.Controls.Add(Me._KEY_72)
        Me.Controls.Add(Me._KEY_181)
        Me.Controls.Add(Me._KEY_69)
        Me.Controls.Add(Me._KEY_71)
        Me.Controls.Add(Me._KEY_81)
        Me.Controls.Add(Me._KEY_80)
        Me.Controls.Add(Me._KEY_79)
        Me.Controls.Add(Me._KEY_77)
        Me.Controls.Add(Me._KEY_76)
        Me.Controls.Add(Me._KEY_75)
        Me.Controls.Add(Me._KEY_83)
        Me.Controls.Add(Me._KEY_82)
        Me.Controls.Add(Me._KEY_73)
        Me.Controls.Add(Me._KEY_78)
        Me.Controls.Add(Me._KEY_156)
        Me.Controls.Add(Me._KEY_211)
        Me.Controls.Add(Me.cmdRemove)
        Me.Controls.Add(Me.cmdShow)
        Me.Controls.Add(Me.Text1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Lime
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOSD"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents niMain As System.Windows.Forms.NotifyIcon
#End Region 
End Class
