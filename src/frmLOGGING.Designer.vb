<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLOGGING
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLOGGING))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtPICK_STOP = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtPICK_START = New System.Windows.Forms.DateTimePicker()
        Me.btnAUTOGENERATE = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnSTART = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.btnSTOP = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.radioSTARTDELAY = New System.Windows.Forms.RadioButton()
        Me.radioSTART = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.radioSTOPDELAY = New System.Windows.Forms.RadioButton()
        Me.radioSTOP = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtLOGFILENAME = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.saveDIALOG = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(19, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 18)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "Start:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(19, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 18)
        Me.Label2.TabIndex = 227
        Me.Label2.Text = "Stop:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'dtPICK_STOP
        '
        Me.dtPICK_STOP.CalendarForeColor = System.Drawing.Color.Black
        Me.dtPICK_STOP.CalendarMonthBackground = System.Drawing.Color.LightGray
        Me.dtPICK_STOP.CalendarTitleForeColor = System.Drawing.Color.LightGray
        Me.dtPICK_STOP.CustomFormat = "dd/MM/yyyy   hh:mm:00   tt"
        Me.dtPICK_STOP.Enabled = False
        Me.dtPICK_STOP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPICK_STOP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtPICK_STOP.Location = New System.Drawing.Point(117, 228)
        Me.dtPICK_STOP.MaxDate = New Date(2099, 5, 20, 0, 0, 0, 0)
        Me.dtPICK_STOP.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.dtPICK_STOP.Name = "dtPICK_STOP"
        Me.dtPICK_STOP.ShowUpDown = True
        Me.dtPICK_STOP.Size = New System.Drawing.Size(183, 21)
        Me.dtPICK_STOP.TabIndex = 225
        Me.dtPICK_STOP.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(19, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 18)
        Me.Label8.TabIndex = 219
        Me.Label8.Text = "Filename:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'dtPICK_START
        '
        Me.dtPICK_START.CalendarForeColor = System.Drawing.Color.Black
        Me.dtPICK_START.CalendarMonthBackground = System.Drawing.Color.LightGray
        Me.dtPICK_START.CalendarTitleForeColor = System.Drawing.Color.LightGray
        Me.dtPICK_START.CustomFormat = "dd/MM/yyyy   hh:mm:00   tt"
        Me.dtPICK_START.Enabled = False
        Me.dtPICK_START.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPICK_START.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtPICK_START.Location = New System.Drawing.Point(117, 129)
        Me.dtPICK_START.MaxDate = New Date(2099, 5, 20, 0, 0, 0, 0)
        Me.dtPICK_START.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.dtPICK_START.Name = "dtPICK_START"
        Me.dtPICK_START.ShowUpDown = True
        Me.dtPICK_START.Size = New System.Drawing.Size(183, 21)
        Me.dtPICK_START.TabIndex = 218
        Me.dtPICK_START.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'btnAUTOGENERATE
        '
        Me.btnAUTOGENERATE.BackColor = System.Drawing.Color.LightGray
        Me.btnAUTOGENERATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAUTOGENERATE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAUTOGENERATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAUTOGENERATE.Location = New System.Drawing.Point(306, 31)
        Me.btnAUTOGENERATE.Name = "btnAUTOGENERATE"
        Me.btnAUTOGENERATE.Size = New System.Drawing.Size(112, 23)
        Me.btnAUTOGENERATE.TabIndex = 230
        Me.btnAUTOGENERATE.Text = "Auto generate"
        Me.btnAUTOGENERATE.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(271, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 23)
        Me.Button2.TabIndex = 231
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btnSTART
        '
        Me.btnSTART.BackColor = System.Drawing.Color.LightGray
        Me.btnSTART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSTART.Enabled = False
        Me.btnSTART.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSTART.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSTART.ForeColor = System.Drawing.Color.Green
        Me.btnSTART.Location = New System.Drawing.Point(335, 272)
        Me.btnSTART.Name = "btnSTART"
        Me.btnSTART.Size = New System.Drawing.Size(83, 23)
        Me.btnSTART.TabIndex = 232
        Me.btnSTART.Text = "START"
        Me.btnSTART.UseVisualStyleBackColor = False
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Location = New System.Drawing.Point(369, 560)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(83, 23)
        Me.btnCLOSE.TabIndex = 233
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'btnSTOP
        '
        Me.btnSTOP.BackColor = System.Drawing.Color.LightGray
        Me.btnSTOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSTOP.Enabled = False
        Me.btnSTOP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSTOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSTOP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSTOP.Location = New System.Drawing.Point(246, 272)
        Me.btnSTOP.Name = "btnSTOP"
        Me.btnSTOP.Size = New System.Drawing.Size(83, 23)
        Me.btnSTOP.TabIndex = 237
        Me.btnSTOP.Text = "STOP"
        Me.btnSTOP.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.radioSTARTDELAY)
        Me.Panel1.Controls.Add(Me.radioSTART)
        Me.Panel1.Location = New System.Drawing.Point(96, 61)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(215, 68)
        Me.Panel1.TabIndex = 238
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(79, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 18)
        Me.Label3.TabIndex = 239
        Me.Label3.Text = "or"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'radioSTARTDELAY
        '
        Me.radioSTARTDELAY.AutoSize = True
        Me.radioSTARTDELAY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioSTARTDELAY.Location = New System.Drawing.Point(3, 50)
        Me.radioSTARTDELAY.Name = "radioSTARTDELAY"
        Me.radioSTARTDELAY.Size = New System.Drawing.Size(156, 17)
        Me.radioSTARTDELAY.TabIndex = 238
        Me.radioSTARTDELAY.Text = "Start at this date/time:"
        Me.radioSTARTDELAY.UseVisualStyleBackColor = True
        '
        'radioSTART
        '
        Me.radioSTART.AutoSize = True
        Me.radioSTART.Checked = True
        Me.radioSTART.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioSTART.Location = New System.Drawing.Point(3, 9)
        Me.radioSTART.Name = "radioSTART"
        Me.radioSTART.Size = New System.Drawing.Size(186, 17)
        Me.radioSTART.TabIndex = 237
        Me.radioSTART.TabStop = True
        Me.radioSTART.Text = "Start when 'START' is clicked"
        Me.radioSTART.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.radioSTOPDELAY)
        Me.Panel2.Controls.Add(Me.radioSTOP)
        Me.Panel2.Location = New System.Drawing.Point(96, 160)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(215, 68)
        Me.Panel2.TabIndex = 239
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(79, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 18)
        Me.Label4.TabIndex = 239
        Me.Label4.Text = "or"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'radioSTOPDELAY
        '
        Me.radioSTOPDELAY.AutoSize = True
        Me.radioSTOPDELAY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioSTOPDELAY.Location = New System.Drawing.Point(3, 50)
        Me.radioSTOPDELAY.Name = "radioSTOPDELAY"
        Me.radioSTOPDELAY.Size = New System.Drawing.Size(153, 17)
        Me.radioSTOPDELAY.TabIndex = 238
        Me.radioSTOPDELAY.Text = "Stop at this date/time:"
        Me.radioSTOPDELAY.UseVisualStyleBackColor = True
        '
        'radioSTOP
        '
        Me.radioSTOP.AutoSize = True
        Me.radioSTOP.Checked = True
        Me.radioSTOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioSTOP.Location = New System.Drawing.Point(3, 9)
        Me.radioSTOP.Name = "radioSTOP"
        Me.radioSTOP.Size = New System.Drawing.Size(175, 17)
        Me.radioSTOP.TabIndex = 237
        Me.radioSTOP.TabStop = True
        Me.radioSTOP.Text = "Stop when 'STOP' is clicked"
        Me.radioSTOP.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Location = New System.Drawing.Point(19, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(411, 16)
        Me.Label6.TabIndex = 241
        Me.Label6.Text = "NOT LOGGING"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'txtLOGFILENAME
        '
        Me.txtLOGFILENAME.BackColor = System.Drawing.Color.White
        Me.txtLOGFILENAME.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOGFILENAME.ForeColor = System.Drawing.Color.Gray
        Me.txtLOGFILENAME.Location = New System.Drawing.Point(99, 36)
        Me.txtLOGFILENAME.Multiline = True
        Me.txtLOGFILENAME.Name = "txtLOGFILENAME"
        Me.txtLOGFILENAME.ReadOnly = True
        Me.txtLOGFILENAME.Size = New System.Drawing.Size(166, 19)
        Me.txtLOGFILENAME.TabIndex = 243
        Me.txtLOGFILENAME.Text = "<none>"
        Me.txtLOGFILENAME.WordWrap = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ToolTip1.InitialDelay = 20
        Me.ToolTip1.ReshowDelay = 200
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'saveDIALOG
        '
        Me.saveDIALOG.DefaultExt = "log"
        Me.saveDIALOG.Filter = "Log files |*.log"
        Me.saveDIALOG.Title = "Choose a log filename"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 74)
        Me.GroupBox1.TabIndex = 244
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current logging status"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtLOGFILENAME)
        Me.GroupBox2.Controls.Add(Me.btnSTART)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.btnAUTOGENERATE)
        Me.GroupBox2.Controls.Add(Me.btnSTOP)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.dtPICK_START)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.dtPICK_STOP)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(12, 148)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 312)
        Me.GroupBox2.TabIndex = 245
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Logging setup"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(12, 469)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(440, 78)
        Me.GroupBox3.TabIndex = 246
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "View existing log files"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(19, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 23)
        Me.Button3.TabIndex = 244
        Me.Button3.Text = "Launch log viewer"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(280, 560)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 23)
        Me.Button1.TabIndex = 247
        Me.Button1.Text = "Help"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkGray
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 36)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(464, 5)
        Me.Label5.TabIndex = 249
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(464, 36)
        Me.Label10.TabIndex = 248
        Me.Label10.Text = "Logging"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmLOGGING
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(464, 595)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(466, 467)
        Me.Name = "frmLOGGING"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZXR Application Software"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtPICK_STOP As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtPICK_START As System.Windows.Forms.DateTimePicker
    Protected WithEvents btnAUTOGENERATE As System.Windows.Forms.Button
    Protected WithEvents Button2 As System.Windows.Forms.Button
    Protected WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents radioSTARTDELAY As System.Windows.Forms.RadioButton
    Friend WithEvents radioSTART As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents radioSTOPDELAY As System.Windows.Forms.RadioButton
    Friend WithEvents radioSTOP As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLOGFILENAME As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents saveDIALOG As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnSTART As System.Windows.Forms.Button
    Friend WithEvents btnSTOP As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Protected WithEvents Button3 As System.Windows.Forms.Button
    Protected WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
