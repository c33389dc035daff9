<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSETUP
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSETPOINT = New System.Windows.Forms.TextBox()
        Me.txtCURRENTSP = New System.Windows.Forms.TextBox()
        Me.comboOP1TYPE = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOP1TYPE = New System.Windows.Forms.TextBox()
        Me.txtOP1LOW = New System.Windows.Forms.TextBox()
        Me.txtOP1LOWLIMIT = New System.Windows.Forms.TextBox()
        Me.txtOP1HIGH = New System.Windows.Forms.TextBox()
        Me.txtOP1HIGHLIMIT = New System.Windows.Forms.TextBox()
        Me.txtOP2HIGH = New System.Windows.Forms.TextBox()
        Me.txtOP2HIGHLIMIT = New System.Windows.Forms.TextBox()
        Me.txtOP2LOW = New System.Windows.Forms.TextBox()
        Me.txtOP2LOWLIMIT = New System.Windows.Forms.TextBox()
        Me.txtOP2TYPE = New System.Windows.Forms.TextBox()
        Me.comboOP2TYPE = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAL1THRESHOLD = New System.Windows.Forms.TextBox()
        Me.txtAL1THRESHOLD_INPUT = New System.Windows.Forms.TextBox()
        Me.txtAL1TYPE = New System.Windows.Forms.TextBox()
        Me.comboAL1TYPE = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtAL2THRESHOLD = New System.Windows.Forms.TextBox()
        Me.txtAL2THRESHOLD_INPUT = New System.Windows.Forms.TextBox()
        Me.txtAL2TYPE = New System.Windows.Forms.TextBox()
        Me.comboAL2TYPE = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 18)
        Me.Label8.TabIndex = 177
        Me.Label8.Text = "Oven (deg C)"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(12, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 18)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "Setpoint"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'btnCLOSE
        '
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(257, 524)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 22)
        Me.btnCLOSE.TabIndex = 202
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'btnAPPLY
        '
        Me.btnAPPLY.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLY.Enabled = False
        Me.btnAPPLY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLY.Location = New System.Drawing.Point(176, 524)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(75, 22)
        Me.btnAPPLY.TabIndex = 203
        Me.btnAPPLY.Text = "Apply"
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(12, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 18)
        Me.Label5.TabIndex = 205
        Me.Label5.Text = "Type"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 18)
        Me.Label6.TabIndex = 204
        Me.Label6.Text = "Analogue output 1"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(12, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 18)
        Me.Label9.TabIndex = 206
        Me.Label9.Text = "Low limit (4mA)"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(12, 199)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 18)
        Me.Label10.TabIndex = 207
        Me.Label10.Text = "High limit (20mA)"
        Me.Label10.UseCompatibleTextRendering = True
        '
        'txtSETPOINT
        '
        Me.txtSETPOINT.BackColor = System.Drawing.Color.LightGray
        Me.txtSETPOINT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSETPOINT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtSETPOINT.Location = New System.Drawing.Point(230, 89)
        Me.txtSETPOINT.Multiline = True
        Me.txtSETPOINT.Name = "txtSETPOINT"
        Me.txtSETPOINT.Size = New System.Drawing.Size(82, 21)
        Me.txtSETPOINT.TabIndex = 211
        Me.txtSETPOINT.Text = "?"
        '
        'txtCURRENTSP
        '
        Me.txtCURRENTSP.BackColor = System.Drawing.Color.LightGray
        Me.txtCURRENTSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCURRENTSP.Enabled = False
        Me.txtCURRENTSP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtCURRENTSP.ForeColor = System.Drawing.Color.Black
        Me.txtCURRENTSP.Location = New System.Drawing.Point(142, 89)
        Me.txtCURRENTSP.Multiline = True
        Me.txtCURRENTSP.Name = "txtCURRENTSP"
        Me.txtCURRENTSP.ReadOnly = True
        Me.txtCURRENTSP.Size = New System.Drawing.Size(82, 21)
        Me.txtCURRENTSP.TabIndex = 212
        '
        'comboOP1TYPE
        '
        Me.comboOP1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.comboOP1TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP1TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP1TYPE.FormattingEnabled = True
        Me.comboOP1TYPE.Location = New System.Drawing.Point(230, 145)
        Me.comboOP1TYPE.Name = "comboOP1TYPE"
        Me.comboOP1TYPE.Size = New System.Drawing.Size(82, 21)
        Me.comboOP1TYPE.TabIndex = 216
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(142, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 18)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "Current value"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txtOP1TYPE
        '
        Me.txtOP1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1TYPE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1TYPE.Enabled = False
        Me.txtOP1TYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP1TYPE.ForeColor = System.Drawing.Color.Black
        Me.txtOP1TYPE.Location = New System.Drawing.Point(142, 145)
        Me.txtOP1TYPE.Multiline = True
        Me.txtOP1TYPE.Name = "txtOP1TYPE"
        Me.txtOP1TYPE.ReadOnly = True
        Me.txtOP1TYPE.Size = New System.Drawing.Size(82, 21)
        Me.txtOP1TYPE.TabIndex = 218
        '
        'txtOP1LOW
        '
        Me.txtOP1LOW.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1LOW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1LOW.Enabled = False
        Me.txtOP1LOW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP1LOW.ForeColor = System.Drawing.Color.Black
        Me.txtOP1LOW.Location = New System.Drawing.Point(142, 172)
        Me.txtOP1LOW.Multiline = True
        Me.txtOP1LOW.Name = "txtOP1LOW"
        Me.txtOP1LOW.ReadOnly = True
        Me.txtOP1LOW.Size = New System.Drawing.Size(82, 21)
        Me.txtOP1LOW.TabIndex = 220
        '
        'txtOP1LOWLIMIT
        '
        Me.txtOP1LOWLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1LOWLIMIT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1LOWLIMIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP1LOWLIMIT.Location = New System.Drawing.Point(230, 172)
        Me.txtOP1LOWLIMIT.Multiline = True
        Me.txtOP1LOWLIMIT.Name = "txtOP1LOWLIMIT"
        Me.txtOP1LOWLIMIT.Size = New System.Drawing.Size(82, 21)
        Me.txtOP1LOWLIMIT.TabIndex = 219
        Me.txtOP1LOWLIMIT.Text = "?"
        '
        'txtOP1HIGH
        '
        Me.txtOP1HIGH.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1HIGH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1HIGH.Enabled = False
        Me.txtOP1HIGH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP1HIGH.ForeColor = System.Drawing.Color.Black
        Me.txtOP1HIGH.Location = New System.Drawing.Point(142, 199)
        Me.txtOP1HIGH.Multiline = True
        Me.txtOP1HIGH.Name = "txtOP1HIGH"
        Me.txtOP1HIGH.ReadOnly = True
        Me.txtOP1HIGH.Size = New System.Drawing.Size(82, 21)
        Me.txtOP1HIGH.TabIndex = 222
        '
        'txtOP1HIGHLIMIT
        '
        Me.txtOP1HIGHLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1HIGHLIMIT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1HIGHLIMIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP1HIGHLIMIT.Location = New System.Drawing.Point(230, 199)
        Me.txtOP1HIGHLIMIT.Multiline = True
        Me.txtOP1HIGHLIMIT.Name = "txtOP1HIGHLIMIT"
        Me.txtOP1HIGHLIMIT.Size = New System.Drawing.Size(82, 21)
        Me.txtOP1HIGHLIMIT.TabIndex = 221
        Me.txtOP1HIGHLIMIT.Text = "?"
        '
        'txtOP2HIGH
        '
        Me.txtOP2HIGH.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2HIGH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2HIGH.Enabled = False
        Me.txtOP2HIGH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP2HIGH.ForeColor = System.Drawing.Color.Black
        Me.txtOP2HIGH.Location = New System.Drawing.Point(142, 306)
        Me.txtOP2HIGH.Multiline = True
        Me.txtOP2HIGH.Name = "txtOP2HIGH"
        Me.txtOP2HIGH.ReadOnly = True
        Me.txtOP2HIGH.Size = New System.Drawing.Size(82, 21)
        Me.txtOP2HIGH.TabIndex = 232
        '
        'txtOP2HIGHLIMIT
        '
        Me.txtOP2HIGHLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2HIGHLIMIT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2HIGHLIMIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP2HIGHLIMIT.Location = New System.Drawing.Point(230, 306)
        Me.txtOP2HIGHLIMIT.Multiline = True
        Me.txtOP2HIGHLIMIT.Name = "txtOP2HIGHLIMIT"
        Me.txtOP2HIGHLIMIT.Size = New System.Drawing.Size(82, 21)
        Me.txtOP2HIGHLIMIT.TabIndex = 231
        Me.txtOP2HIGHLIMIT.Text = "?"
        '
        'txtOP2LOW
        '
        Me.txtOP2LOW.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2LOW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2LOW.Enabled = False
        Me.txtOP2LOW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP2LOW.ForeColor = System.Drawing.Color.Black
        Me.txtOP2LOW.Location = New System.Drawing.Point(142, 279)
        Me.txtOP2LOW.Multiline = True
        Me.txtOP2LOW.Name = "txtOP2LOW"
        Me.txtOP2LOW.ReadOnly = True
        Me.txtOP2LOW.Size = New System.Drawing.Size(82, 21)
        Me.txtOP2LOW.TabIndex = 230
        '
        'txtOP2LOWLIMIT
        '
        Me.txtOP2LOWLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2LOWLIMIT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2LOWLIMIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP2LOWLIMIT.Location = New System.Drawing.Point(230, 279)
        Me.txtOP2LOWLIMIT.Multiline = True
        Me.txtOP2LOWLIMIT.Name = "txtOP2LOWLIMIT"
        Me.txtOP2LOWLIMIT.Size = New System.Drawing.Size(82, 21)
        Me.txtOP2LOWLIMIT.TabIndex = 229
        Me.txtOP2LOWLIMIT.Text = "?"
        '
        'txtOP2TYPE
        '
        Me.txtOP2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2TYPE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2TYPE.Enabled = False
        Me.txtOP2TYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtOP2TYPE.ForeColor = System.Drawing.Color.Black
        Me.txtOP2TYPE.Location = New System.Drawing.Point(142, 252)
        Me.txtOP2TYPE.Multiline = True
        Me.txtOP2TYPE.Name = "txtOP2TYPE"
        Me.txtOP2TYPE.ReadOnly = True
        Me.txtOP2TYPE.Size = New System.Drawing.Size(82, 21)
        Me.txtOP2TYPE.TabIndex = 228
        '
        'comboOP2TYPE
        '
        Me.comboOP2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.comboOP2TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP2TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP2TYPE.FormattingEnabled = True
        Me.comboOP2TYPE.Location = New System.Drawing.Point(230, 252)
        Me.comboOP2TYPE.Name = "comboOP2TYPE"
        Me.comboOP2TYPE.Size = New System.Drawing.Size(82, 21)
        Me.comboOP2TYPE.TabIndex = 227
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(12, 306)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 18)
        Me.Label3.TabIndex = 226
        Me.Label3.Text = "High limit (20mA)"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(12, 279)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 18)
        Me.Label4.TabIndex = 225
        Me.Label4.Text = "Low limit (4mA)"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(12, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 18)
        Me.Label7.TabIndex = 224
        Me.Label7.Text = "Type"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(12, 234)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 18)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "Analogue output 2"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'txtAL1THRESHOLD
        '
        Me.txtAL1THRESHOLD.BackColor = System.Drawing.Color.LightGray
        Me.txtAL1THRESHOLD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL1THRESHOLD.Enabled = False
        Me.txtAL1THRESHOLD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAL1THRESHOLD.ForeColor = System.Drawing.Color.Black
        Me.txtAL1THRESHOLD.Location = New System.Drawing.Point(142, 385)
        Me.txtAL1THRESHOLD.Multiline = True
        Me.txtAL1THRESHOLD.Name = "txtAL1THRESHOLD"
        Me.txtAL1THRESHOLD.ReadOnly = True
        Me.txtAL1THRESHOLD.Size = New System.Drawing.Size(82, 21)
        Me.txtAL1THRESHOLD.TabIndex = 240
        '
        'txtAL1THRESHOLD_INPUT
        '
        Me.txtAL1THRESHOLD_INPUT.BackColor = System.Drawing.Color.LightGray
        Me.txtAL1THRESHOLD_INPUT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL1THRESHOLD_INPUT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAL1THRESHOLD_INPUT.Location = New System.Drawing.Point(230, 385)
        Me.txtAL1THRESHOLD_INPUT.Multiline = True
        Me.txtAL1THRESHOLD_INPUT.Name = "txtAL1THRESHOLD_INPUT"
        Me.txtAL1THRESHOLD_INPUT.Size = New System.Drawing.Size(82, 21)
        Me.txtAL1THRESHOLD_INPUT.TabIndex = 239
        Me.txtAL1THRESHOLD_INPUT.Text = "?"
        '
        'txtAL1TYPE
        '
        Me.txtAL1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtAL1TYPE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL1TYPE.Enabled = False
        Me.txtAL1TYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAL1TYPE.ForeColor = System.Drawing.Color.Black
        Me.txtAL1TYPE.Location = New System.Drawing.Point(142, 358)
        Me.txtAL1TYPE.Multiline = True
        Me.txtAL1TYPE.Name = "txtAL1TYPE"
        Me.txtAL1TYPE.ReadOnly = True
        Me.txtAL1TYPE.Size = New System.Drawing.Size(82, 21)
        Me.txtAL1TYPE.TabIndex = 238
        '
        'comboAL1TYPE
        '
        Me.comboAL1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.comboAL1TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboAL1TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboAL1TYPE.FormattingEnabled = True
        Me.comboAL1TYPE.Location = New System.Drawing.Point(230, 358)
        Me.comboAL1TYPE.Name = "comboAL1TYPE"
        Me.comboAL1TYPE.Size = New System.Drawing.Size(82, 21)
        Me.comboAL1TYPE.TabIndex = 237
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(12, 385)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 18)
        Me.Label13.TabIndex = 235
        Me.Label13.Text = "Threshold"
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(12, 361)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 18)
        Me.Label14.TabIndex = 234
        Me.Label14.Text = "Type"
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(12, 340)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 18)
        Me.Label15.TabIndex = 233
        Me.Label15.Text = "Alarm 1"
        Me.Label15.UseCompatibleTextRendering = True
        '
        'txtAL2THRESHOLD
        '
        Me.txtAL2THRESHOLD.BackColor = System.Drawing.Color.LightGray
        Me.txtAL2THRESHOLD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL2THRESHOLD.Enabled = False
        Me.txtAL2THRESHOLD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAL2THRESHOLD.ForeColor = System.Drawing.Color.Black
        Me.txtAL2THRESHOLD.Location = New System.Drawing.Point(142, 463)
        Me.txtAL2THRESHOLD.Multiline = True
        Me.txtAL2THRESHOLD.Name = "txtAL2THRESHOLD"
        Me.txtAL2THRESHOLD.ReadOnly = True
        Me.txtAL2THRESHOLD.Size = New System.Drawing.Size(82, 21)
        Me.txtAL2THRESHOLD.TabIndex = 247
        '
        'txtAL2THRESHOLD_INPUT
        '
        Me.txtAL2THRESHOLD_INPUT.BackColor = System.Drawing.Color.LightGray
        Me.txtAL2THRESHOLD_INPUT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL2THRESHOLD_INPUT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAL2THRESHOLD_INPUT.Location = New System.Drawing.Point(230, 463)
        Me.txtAL2THRESHOLD_INPUT.Multiline = True
        Me.txtAL2THRESHOLD_INPUT.Name = "txtAL2THRESHOLD_INPUT"
        Me.txtAL2THRESHOLD_INPUT.Size = New System.Drawing.Size(82, 21)
        Me.txtAL2THRESHOLD_INPUT.TabIndex = 246
        Me.txtAL2THRESHOLD_INPUT.Text = "?"
        '
        'txtAL2TYPE
        '
        Me.txtAL2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtAL2TYPE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL2TYPE.Enabled = False
        Me.txtAL2TYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAL2TYPE.ForeColor = System.Drawing.Color.Black
        Me.txtAL2TYPE.Location = New System.Drawing.Point(142, 436)
        Me.txtAL2TYPE.Multiline = True
        Me.txtAL2TYPE.Name = "txtAL2TYPE"
        Me.txtAL2TYPE.ReadOnly = True
        Me.txtAL2TYPE.Size = New System.Drawing.Size(82, 21)
        Me.txtAL2TYPE.TabIndex = 245
        '
        'comboAL2TYPE
        '
        Me.comboAL2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.comboAL2TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboAL2TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboAL2TYPE.FormattingEnabled = True
        Me.comboAL2TYPE.Location = New System.Drawing.Point(230, 436)
        Me.comboAL2TYPE.Name = "comboAL2TYPE"
        Me.comboAL2TYPE.Size = New System.Drawing.Size(82, 21)
        Me.comboAL2TYPE.TabIndex = 244
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(12, 463)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 18)
        Me.Label12.TabIndex = 243
        Me.Label12.Text = "Threshold"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(12, 439)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 18)
        Me.Label16.TabIndex = 242
        Me.Label16.Text = "Type"
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(12, 418)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 18)
        Me.Label17.TabIndex = 241
        Me.Label17.Text = "Alarm 2"
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(230, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 18)
        Me.Label18.TabIndex = 248
        Me.Label18.Text = "Enter new value"
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.DarkGray
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(0, 36)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(344, 5)
        Me.Label19.TabIndex = 250
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(344, 36)
        Me.Label20.TabIndex = 249
        Me.Label20.Text = "Instrument setup"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSETUP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(344, 558)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtAL2THRESHOLD)
        Me.Controls.Add(Me.txtAL2THRESHOLD_INPUT)
        Me.Controls.Add(Me.txtAL2TYPE)
        Me.Controls.Add(Me.comboAL2TYPE)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtAL1THRESHOLD)
        Me.Controls.Add(Me.txtAL1THRESHOLD_INPUT)
        Me.Controls.Add(Me.txtAL1TYPE)
        Me.Controls.Add(Me.comboAL1TYPE)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtOP2HIGH)
        Me.Controls.Add(Me.txtOP2HIGHLIMIT)
        Me.Controls.Add(Me.txtOP2LOW)
        Me.Controls.Add(Me.txtOP2LOWLIMIT)
        Me.Controls.Add(Me.txtOP2TYPE)
        Me.Controls.Add(Me.comboOP2TYPE)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtOP1HIGH)
        Me.Controls.Add(Me.txtOP1HIGHLIMIT)
        Me.Controls.Add(Me.txtOP1LOW)
        Me.Controls.Add(Me.txtOP1LOWLIMIT)
        Me.Controls.Add(Me.txtOP1TYPE)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.comboOP1TYPE)
        Me.Controls.Add(Me.txtCURRENTSP)
        Me.Controls.Add(Me.txtSETPOINT)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnAPPLY)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSETUP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELTABEX Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents btnAPPLY As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSETPOINT As System.Windows.Forms.TextBox
    Friend WithEvents txtCURRENTSP As System.Windows.Forms.TextBox
    Friend WithEvents comboOP1TYPE As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOP1TYPE As System.Windows.Forms.TextBox
    Friend WithEvents txtOP1LOW As System.Windows.Forms.TextBox
    Friend WithEvents txtOP1LOWLIMIT As System.Windows.Forms.TextBox
    Friend WithEvents txtOP1HIGH As System.Windows.Forms.TextBox
    Friend WithEvents txtOP1HIGHLIMIT As System.Windows.Forms.TextBox
    Friend WithEvents txtOP2HIGH As System.Windows.Forms.TextBox
    Friend WithEvents txtOP2HIGHLIMIT As System.Windows.Forms.TextBox
    Friend WithEvents txtOP2LOW As System.Windows.Forms.TextBox
    Friend WithEvents txtOP2LOWLIMIT As System.Windows.Forms.TextBox
    Friend WithEvents txtOP2TYPE As System.Windows.Forms.TextBox
    Friend WithEvents comboOP2TYPE As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAL1THRESHOLD As System.Windows.Forms.TextBox
    Friend WithEvents txtAL1THRESHOLD_INPUT As System.Windows.Forms.TextBox
    Friend WithEvents txtAL1TYPE As System.Windows.Forms.TextBox
    Friend WithEvents comboAL1TYPE As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAL2THRESHOLD As System.Windows.Forms.TextBox
    Friend WithEvents txtAL2THRESHOLD_INPUT As System.Windows.Forms.TextBox
    Friend WithEvents txtAL2TYPE As System.Windows.Forms.TextBox
    Friend WithEvents comboAL2TYPE As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
