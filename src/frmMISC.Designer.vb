<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMISC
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtCURRENTSP = New System.Windows.Forms.Label()
        Me.txtOP1TYPE = New System.Windows.Forms.Label()
        Me.txtOP1LOW = New System.Windows.Forms.Label()
        Me.txtOP1HIGH = New System.Windows.Forms.Label()
        Me.txtOP2TYPE = New System.Windows.Forms.Label()
        Me.txtOP2LOW = New System.Windows.Forms.Label()
        Me.txtOP2HIGH = New System.Windows.Forms.Label()
        Me.txtAL1TYPE = New System.Windows.Forms.Label()
        Me.txtAL1THRESHOLD = New System.Windows.Forms.Label()
        Me.txtAL2TYPE = New System.Windows.Forms.Label()
        Me.txtAL2THRESHOLD = New System.Windows.Forms.Label()
        Me.txtFIRMWARE = New System.Windows.Forms.Label()
        Me.txtCALERR = New System.Windows.Forms.Label()
        Me.txtLANGUAGE = New System.Windows.Forms.Label()
        Me.txtALACTDURINGMANCAL = New System.Windows.Forms.Label()
        Me.txtDISANOPDURMANCAL = New System.Windows.Forms.Label()
        Me.txtALACTDURAUTCAL = New System.Windows.Forms.Label()
        Me.txtDISANOPDURAUTOCAL = New System.Windows.Forms.Label()
        Me.txtAUTCALACTIVE = New System.Windows.Forms.Label()
        Me.txtEXTPRESSURECONT = New System.Windows.Forms.Label()
        Me.txtEXTCALPASSW = New System.Windows.Forms.Label()
        Me.txtPUMPSTATE = New System.Windows.Forms.Label()
        Me.txt2ND4_20mA = New System.Windows.Forms.Label()
        Me.txtAUTOCAL = New System.Windows.Forms.Label()
        Me.txtEXTPRESSMEASUREMENT = New System.Windows.Forms.Label()
        Me.txtFLOWALARM = New System.Windows.Forms.Label()
        Me.txtPUMPPRESENT = New System.Windows.Forms.Label()
        Me.txtCOMMS = New System.Windows.Forms.Label()
        Me.txtCLEANING = New System.Windows.Forms.Label()
        Me.txtPRESSURESENSORFITTED = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(4, 465)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 28)
        Me.Label12.TabIndex = 273
        Me.Label12.Text = "Threshold"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(4, 436)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 28)
        Me.Label16.TabIndex = 272
        Me.Label16.Text = "Type"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 407)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 28)
        Me.Label17.TabIndex = 271
        Me.Label17.Text = "Alarm 2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(4, 378)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 28)
        Me.Label13.TabIndex = 268
        Me.Label13.Text = "Threshold"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(4, 349)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 28)
        Me.Label14.TabIndex = 267
        Me.Label14.Text = "Type"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(4, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 28)
        Me.Label15.TabIndex = 266
        Me.Label15.Text = "Alarm 1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(4, 291)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 28)
        Me.Label3.TabIndex = 262
        Me.Label3.Text = "High limit (20mA)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(4, 262)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 28)
        Me.Label4.TabIndex = 261
        Me.Label4.Text = "Low limit (4mA)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(4, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 28)
        Me.Label7.TabIndex = 260
        Me.Label7.Text = "Type"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(4, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 28)
        Me.Label11.TabIndex = 259
        Me.Label11.Text = "Analogue output 2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(4, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 28)
        Me.Label10.TabIndex = 253
        Me.Label10.Text = "High limit (20mA)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(4, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 28)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "Low limit (4mA)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(4, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 28)
        Me.Label5.TabIndex = 251
        Me.Label5.Text = "Type"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(4, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 28)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "Analogue output 1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 28)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = "Setpoint"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(4, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 28)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "Oven (deg C)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCURRENTSP, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1TYPE, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1LOW, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1HIGH, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2TYPE, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2LOW, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2HIGH, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL1TYPE, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL1THRESHOLD, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL2TYPE, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL2THRESHOLD, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFIRMWARE, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCALERR, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLANGUAGE, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtALACTDURINGMANCAL, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDISANOPDURMANCAL, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtALACTDURAUTCAL, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDISANOPDURAUTOCAL, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAUTCALACTIVE, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEXTPRESSURECONT, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEXTCALPASSW, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPUMPSTATE, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2ND4_20mA, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAUTOCAL, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEXTPRESSMEASUREMENT, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFLOWALARM, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPUMPPRESENT, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCOMMS, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCLEANING, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPRESSURESENSORFITTED, 3, 18)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 67)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 19
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.263158!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(637, 553)
        Me.TableLayoutPanel1.TabIndex = 276
        '
        'Label40
        '
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(4, 1)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 28)
        Me.Label40.TabIndex = 318
        Me.Label40.Text = "PARAMETER"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(511, 1)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(36, 28)
        Me.Label39.TabIndex = 317
        Me.Label39.Text = "Value"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(131, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(36, 28)
        Me.Label38.TabIndex = 316
        Me.Label38.Text = "Value"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(258, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 28)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "PARAMETER (STATUS)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(258, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 28)
        Me.Label18.TabIndex = 278
        Me.Label18.Text = "Calibration error"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(258, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 28)
        Me.Label19.TabIndex = 279
        Me.Label19.Text = "Language"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(258, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(190, 28)
        Me.Label20.TabIndex = 280
        Me.Label20.Text = "Alarms active during adjustment"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(258, 117)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(230, 28)
        Me.Label21.TabIndex = 281
        Me.Label21.Text = "Disable analog o/p's during manual cal."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(258, 146)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(174, 28)
        Me.Label22.TabIndex = 282
        Me.Label22.Text = "Alarms active during auto cal."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(258, 175)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(217, 28)
        Me.Label23.TabIndex = 283
        Me.Label23.Text = "Disable analog o/p 's during auto cal."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(258, 204)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 28)
        Me.Label24.TabIndex = 284
        Me.Label24.Text = "Auto cal. active"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(258, 233)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(148, 28)
        Me.Label25.TabIndex = 285
        Me.Label25.Text = "External pressure control"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(258, 262)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(133, 28)
        Me.Label26.TabIndex = 286
        Me.Label26.Text = "External cal. password"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(258, 291)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 28)
        Me.Label27.TabIndex = 287
        Me.Label27.Text = "Pump state"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(258, 320)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(114, 28)
        Me.Label28.TabIndex = 288
        Me.Label28.Text = "2nd 4-20mA option"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(258, 349)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 28)
        Me.Label29.TabIndex = 289
        Me.Label29.Text = "Auto cal."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(258, 378)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(186, 28)
        Me.Label30.TabIndex = 290
        Me.Label30.Text = "External pressure measurement"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.UseCompatibleTextRendering = True
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(258, 407)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(124, 28)
        Me.Label31.TabIndex = 291
        Me.Label31.Text = "Flow alarm (alarm 4)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.UseCompatibleTextRendering = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(258, 436)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(83, 28)
        Me.Label32.TabIndex = 292
        Me.Label32.Text = "Pump present"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.UseCompatibleTextRendering = True
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(258, 465)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(99, 28)
        Me.Label33.TabIndex = 293
        Me.Label33.Text = "Communications"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.UseCompatibleTextRendering = True
        '
        'Label34
        '
        Me.Label34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(258, 494)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 28)
        Me.Label34.TabIndex = 294
        Me.Label34.Text = "Cleaning"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.UseCompatibleTextRendering = True
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(258, 523)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(129, 29)
        Me.Label35.TabIndex = 295
        Me.Label35.Text = "Pressure sensor fitted"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.UseCompatibleTextRendering = True
        '
        'Label37
        '
        Me.Label37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(4, 523)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 29)
        Me.Label37.TabIndex = 314
        Me.Label37.Text = "Version"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Label36
        '
        Me.Label36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(4, 494)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(58, 28)
        Me.Label36.TabIndex = 313
        Me.Label36.Text = "Firmware"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.UseCompatibleTextRendering = True
        '
        'txtCURRENTSP
        '
        Me.txtCURRENTSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCURRENTSP.AutoSize = True
        Me.txtCURRENTSP.BackColor = System.Drawing.Color.LightGray
        Me.txtCURRENTSP.ForeColor = System.Drawing.Color.Gray
        Me.txtCURRENTSP.Location = New System.Drawing.Point(131, 62)
        Me.txtCURRENTSP.Margin = New System.Windows.Forms.Padding(3)
        Me.txtCURRENTSP.Name = "txtCURRENTSP"
        Me.txtCURRENTSP.Size = New System.Drawing.Size(120, 22)
        Me.txtCURRENTSP.TabIndex = 319
        Me.txtCURRENTSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP1TYPE
        '
        Me.txtOP1TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP1TYPE.AutoSize = True
        Me.txtOP1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1TYPE.ForeColor = System.Drawing.Color.Gray
        Me.txtOP1TYPE.Location = New System.Drawing.Point(131, 120)
        Me.txtOP1TYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtOP1TYPE.Name = "txtOP1TYPE"
        Me.txtOP1TYPE.Size = New System.Drawing.Size(120, 22)
        Me.txtOP1TYPE.TabIndex = 320
        Me.txtOP1TYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP1LOW
        '
        Me.txtOP1LOW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP1LOW.AutoSize = True
        Me.txtOP1LOW.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1LOW.ForeColor = System.Drawing.Color.Gray
        Me.txtOP1LOW.Location = New System.Drawing.Point(131, 149)
        Me.txtOP1LOW.Margin = New System.Windows.Forms.Padding(3)
        Me.txtOP1LOW.Name = "txtOP1LOW"
        Me.txtOP1LOW.Size = New System.Drawing.Size(120, 22)
        Me.txtOP1LOW.TabIndex = 321
        Me.txtOP1LOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP1HIGH
        '
        Me.txtOP1HIGH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP1HIGH.AutoSize = True
        Me.txtOP1HIGH.BackColor = System.Drawing.Color.LightGray
        Me.txtOP1HIGH.ForeColor = System.Drawing.Color.Gray
        Me.txtOP1HIGH.Location = New System.Drawing.Point(131, 178)
        Me.txtOP1HIGH.Margin = New System.Windows.Forms.Padding(3)
        Me.txtOP1HIGH.Name = "txtOP1HIGH"
        Me.txtOP1HIGH.Size = New System.Drawing.Size(120, 22)
        Me.txtOP1HIGH.TabIndex = 322
        Me.txtOP1HIGH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP2TYPE
        '
        Me.txtOP2TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP2TYPE.AutoSize = True
        Me.txtOP2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2TYPE.ForeColor = System.Drawing.Color.Gray
        Me.txtOP2TYPE.Location = New System.Drawing.Point(131, 236)
        Me.txtOP2TYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtOP2TYPE.Name = "txtOP2TYPE"
        Me.txtOP2TYPE.Size = New System.Drawing.Size(120, 22)
        Me.txtOP2TYPE.TabIndex = 323
        Me.txtOP2TYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP2LOW
        '
        Me.txtOP2LOW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP2LOW.AutoSize = True
        Me.txtOP2LOW.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2LOW.ForeColor = System.Drawing.Color.Gray
        Me.txtOP2LOW.Location = New System.Drawing.Point(131, 265)
        Me.txtOP2LOW.Margin = New System.Windows.Forms.Padding(3)
        Me.txtOP2LOW.Name = "txtOP2LOW"
        Me.txtOP2LOW.Size = New System.Drawing.Size(120, 22)
        Me.txtOP2LOW.TabIndex = 324
        Me.txtOP2LOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP2HIGH
        '
        Me.txtOP2HIGH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP2HIGH.AutoSize = True
        Me.txtOP2HIGH.BackColor = System.Drawing.Color.LightGray
        Me.txtOP2HIGH.ForeColor = System.Drawing.Color.Gray
        Me.txtOP2HIGH.Location = New System.Drawing.Point(131, 294)
        Me.txtOP2HIGH.Margin = New System.Windows.Forms.Padding(3)
        Me.txtOP2HIGH.Name = "txtOP2HIGH"
        Me.txtOP2HIGH.Size = New System.Drawing.Size(120, 22)
        Me.txtOP2HIGH.TabIndex = 325
        Me.txtOP2HIGH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAL1TYPE
        '
        Me.txtAL1TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL1TYPE.AutoSize = True
        Me.txtAL1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtAL1TYPE.ForeColor = System.Drawing.Color.Gray
        Me.txtAL1TYPE.Location = New System.Drawing.Point(131, 352)
        Me.txtAL1TYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtAL1TYPE.Name = "txtAL1TYPE"
        Me.txtAL1TYPE.Size = New System.Drawing.Size(120, 22)
        Me.txtAL1TYPE.TabIndex = 326
        Me.txtAL1TYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAL1THRESHOLD
        '
        Me.txtAL1THRESHOLD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL1THRESHOLD.AutoSize = True
        Me.txtAL1THRESHOLD.BackColor = System.Drawing.Color.LightGray
        Me.txtAL1THRESHOLD.ForeColor = System.Drawing.Color.Gray
        Me.txtAL1THRESHOLD.Location = New System.Drawing.Point(131, 381)
        Me.txtAL1THRESHOLD.Margin = New System.Windows.Forms.Padding(3)
        Me.txtAL1THRESHOLD.Name = "txtAL1THRESHOLD"
        Me.txtAL1THRESHOLD.Size = New System.Drawing.Size(120, 22)
        Me.txtAL1THRESHOLD.TabIndex = 327
        Me.txtAL1THRESHOLD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAL2TYPE
        '
        Me.txtAL2TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL2TYPE.AutoSize = True
        Me.txtAL2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.txtAL2TYPE.ForeColor = System.Drawing.Color.Gray
        Me.txtAL2TYPE.Location = New System.Drawing.Point(131, 439)
        Me.txtAL2TYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtAL2TYPE.Name = "txtAL2TYPE"
        Me.txtAL2TYPE.Size = New System.Drawing.Size(120, 22)
        Me.txtAL2TYPE.TabIndex = 328
        Me.txtAL2TYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAL2THRESHOLD
        '
        Me.txtAL2THRESHOLD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL2THRESHOLD.AutoSize = True
        Me.txtAL2THRESHOLD.BackColor = System.Drawing.Color.LightGray
        Me.txtAL2THRESHOLD.ForeColor = System.Drawing.Color.Gray
        Me.txtAL2THRESHOLD.Location = New System.Drawing.Point(131, 468)
        Me.txtAL2THRESHOLD.Margin = New System.Windows.Forms.Padding(3)
        Me.txtAL2THRESHOLD.Name = "txtAL2THRESHOLD"
        Me.txtAL2THRESHOLD.Size = New System.Drawing.Size(120, 22)
        Me.txtAL2THRESHOLD.TabIndex = 329
        Me.txtAL2THRESHOLD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFIRMWARE
        '
        Me.txtFIRMWARE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFIRMWARE.AutoSize = True
        Me.txtFIRMWARE.BackColor = System.Drawing.Color.LightGray
        Me.txtFIRMWARE.ForeColor = System.Drawing.Color.Gray
        Me.txtFIRMWARE.Location = New System.Drawing.Point(131, 526)
        Me.txtFIRMWARE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtFIRMWARE.Name = "txtFIRMWARE"
        Me.txtFIRMWARE.Size = New System.Drawing.Size(120, 23)
        Me.txtFIRMWARE.TabIndex = 330
        Me.txtFIRMWARE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCALERR
        '
        Me.txtCALERR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCALERR.AutoSize = True
        Me.txtCALERR.BackColor = System.Drawing.Color.LightGray
        Me.txtCALERR.ForeColor = System.Drawing.Color.Gray
        Me.txtCALERR.Location = New System.Drawing.Point(511, 33)
        Me.txtCALERR.Margin = New System.Windows.Forms.Padding(3)
        Me.txtCALERR.Name = "txtCALERR"
        Me.txtCALERR.Size = New System.Drawing.Size(122, 22)
        Me.txtCALERR.TabIndex = 331
        Me.txtCALERR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLANGUAGE
        '
        Me.txtLANGUAGE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLANGUAGE.AutoSize = True
        Me.txtLANGUAGE.BackColor = System.Drawing.Color.LightGray
        Me.txtLANGUAGE.ForeColor = System.Drawing.Color.Gray
        Me.txtLANGUAGE.Location = New System.Drawing.Point(511, 62)
        Me.txtLANGUAGE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtLANGUAGE.Name = "txtLANGUAGE"
        Me.txtLANGUAGE.Size = New System.Drawing.Size(122, 22)
        Me.txtLANGUAGE.TabIndex = 332
        Me.txtLANGUAGE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtALACTDURINGMANCAL
        '
        Me.txtALACTDURINGMANCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtALACTDURINGMANCAL.AutoSize = True
        Me.txtALACTDURINGMANCAL.BackColor = System.Drawing.Color.LightGray
        Me.txtALACTDURINGMANCAL.ForeColor = System.Drawing.Color.Gray
        Me.txtALACTDURINGMANCAL.Location = New System.Drawing.Point(511, 91)
        Me.txtALACTDURINGMANCAL.Margin = New System.Windows.Forms.Padding(3)
        Me.txtALACTDURINGMANCAL.Name = "txtALACTDURINGMANCAL"
        Me.txtALACTDURINGMANCAL.Size = New System.Drawing.Size(122, 22)
        Me.txtALACTDURINGMANCAL.TabIndex = 333
        Me.txtALACTDURINGMANCAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDISANOPDURMANCAL
        '
        Me.txtDISANOPDURMANCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDISANOPDURMANCAL.AutoSize = True
        Me.txtDISANOPDURMANCAL.BackColor = System.Drawing.Color.LightGray
        Me.txtDISANOPDURMANCAL.ForeColor = System.Drawing.Color.Gray
        Me.txtDISANOPDURMANCAL.Location = New System.Drawing.Point(511, 120)
        Me.txtDISANOPDURMANCAL.Margin = New System.Windows.Forms.Padding(3)
        Me.txtDISANOPDURMANCAL.Name = "txtDISANOPDURMANCAL"
        Me.txtDISANOPDURMANCAL.Size = New System.Drawing.Size(122, 22)
        Me.txtDISANOPDURMANCAL.TabIndex = 334
        Me.txtDISANOPDURMANCAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtALACTDURAUTCAL
        '
        Me.txtALACTDURAUTCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtALACTDURAUTCAL.AutoSize = True
        Me.txtALACTDURAUTCAL.BackColor = System.Drawing.Color.LightGray
        Me.txtALACTDURAUTCAL.ForeColor = System.Drawing.Color.Gray
        Me.txtALACTDURAUTCAL.Location = New System.Drawing.Point(511, 149)
        Me.txtALACTDURAUTCAL.Margin = New System.Windows.Forms.Padding(3)
        Me.txtALACTDURAUTCAL.Name = "txtALACTDURAUTCAL"
        Me.txtALACTDURAUTCAL.Size = New System.Drawing.Size(122, 22)
        Me.txtALACTDURAUTCAL.TabIndex = 335
        Me.txtALACTDURAUTCAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDISANOPDURAUTOCAL
        '
        Me.txtDISANOPDURAUTOCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDISANOPDURAUTOCAL.AutoSize = True
        Me.txtDISANOPDURAUTOCAL.BackColor = System.Drawing.Color.LightGray
        Me.txtDISANOPDURAUTOCAL.ForeColor = System.Drawing.Color.Gray
        Me.txtDISANOPDURAUTOCAL.Location = New System.Drawing.Point(511, 178)
        Me.txtDISANOPDURAUTOCAL.Margin = New System.Windows.Forms.Padding(3)
        Me.txtDISANOPDURAUTOCAL.Name = "txtDISANOPDURAUTOCAL"
        Me.txtDISANOPDURAUTOCAL.Size = New System.Drawing.Size(122, 22)
        Me.txtDISANOPDURAUTOCAL.TabIndex = 336
        Me.txtDISANOPDURAUTOCAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAUTCALACTIVE
        '
        Me.txtAUTCALACTIVE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAUTCALACTIVE.AutoSize = True
        Me.txtAUTCALACTIVE.BackColor = System.Drawing.Color.LightGray
        Me.txtAUTCALACTIVE.ForeColor = System.Drawing.Color.Gray
        Me.txtAUTCALACTIVE.Location = New System.Drawing.Point(511, 207)
        Me.txtAUTCALACTIVE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtAUTCALACTIVE.Name = "txtAUTCALACTIVE"
        Me.txtAUTCALACTIVE.Size = New System.Drawing.Size(122, 22)
        Me.txtAUTCALACTIVE.TabIndex = 337
        Me.txtAUTCALACTIVE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEXTPRESSURECONT
        '
        Me.txtEXTPRESSURECONT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEXTPRESSURECONT.AutoSize = True
        Me.txtEXTPRESSURECONT.BackColor = System.Drawing.Color.LightGray
        Me.txtEXTPRESSURECONT.ForeColor = System.Drawing.Color.Gray
        Me.txtEXTPRESSURECONT.Location = New System.Drawing.Point(511, 236)
        Me.txtEXTPRESSURECONT.Margin = New System.Windows.Forms.Padding(3)
        Me.txtEXTPRESSURECONT.Name = "txtEXTPRESSURECONT"
        Me.txtEXTPRESSURECONT.Size = New System.Drawing.Size(122, 22)
        Me.txtEXTPRESSURECONT.TabIndex = 338
        Me.txtEXTPRESSURECONT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEXTCALPASSW
        '
        Me.txtEXTCALPASSW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEXTCALPASSW.AutoSize = True
        Me.txtEXTCALPASSW.BackColor = System.Drawing.Color.LightGray
        Me.txtEXTCALPASSW.ForeColor = System.Drawing.Color.Gray
        Me.txtEXTCALPASSW.Location = New System.Drawing.Point(511, 265)
        Me.txtEXTCALPASSW.Margin = New System.Windows.Forms.Padding(3)
        Me.txtEXTCALPASSW.Name = "txtEXTCALPASSW"
        Me.txtEXTCALPASSW.Size = New System.Drawing.Size(122, 22)
        Me.txtEXTCALPASSW.TabIndex = 339
        Me.txtEXTCALPASSW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPUMPSTATE
        '
        Me.txtPUMPSTATE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPUMPSTATE.AutoSize = True
        Me.txtPUMPSTATE.BackColor = System.Drawing.Color.LightGray
        Me.txtPUMPSTATE.ForeColor = System.Drawing.Color.Gray
        Me.txtPUMPSTATE.Location = New System.Drawing.Point(511, 294)
        Me.txtPUMPSTATE.Margin = New System.Windows.Forms.Padding(3)
        Me.txtPUMPSTATE.Name = "txtPUMPSTATE"
        Me.txtPUMPSTATE.Size = New System.Drawing.Size(122, 22)
        Me.txtPUMPSTATE.TabIndex = 340
        Me.txtPUMPSTATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt2ND4_20mA
        '
        Me.txt2ND4_20mA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt2ND4_20mA.AutoSize = True
        Me.txt2ND4_20mA.BackColor = System.Drawing.Color.LightGray
        Me.txt2ND4_20mA.ForeColor = System.Drawing.Color.Gray
        Me.txt2ND4_20mA.Location = New System.Drawing.Point(511, 323)
        Me.txt2ND4_20mA.Margin = New System.Windows.Forms.Padding(3)
        Me.txt2ND4_20mA.Name = "txt2ND4_20mA"
        Me.txt2ND4_20mA.Size = New System.Drawing.Size(122, 22)
        Me.txt2ND4_20mA.TabIndex = 341
        Me.txt2ND4_20mA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAUTOCAL
        '
        Me.txtAUTOCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAUTOCAL.AutoSize = True
        Me.txtAUTOCAL.BackColor = System.Drawing.Color.LightGray
        Me.txtAUTOCAL.ForeColor = System.Drawing.Color.Gray
        Me.txtAUTOCAL.Location = New System.Drawing.Point(511, 352)
        Me.txtAUTOCAL.Margin = New System.Windows.Forms.Padding(3)
        Me.txtAUTOCAL.Name = "txtAUTOCAL"
        Me.txtAUTOCAL.Size = New System.Drawing.Size(122, 22)
        Me.txtAUTOCAL.TabIndex = 342
        Me.txtAUTOCAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEXTPRESSMEASUREMENT
        '
        Me.txtEXTPRESSMEASUREMENT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEXTPRESSMEASUREMENT.AutoSize = True
        Me.txtEXTPRESSMEASUREMENT.BackColor = System.Drawing.Color.LightGray
        Me.txtEXTPRESSMEASUREMENT.ForeColor = System.Drawing.Color.Gray
        Me.txtEXTPRESSMEASUREMENT.Location = New System.Drawing.Point(511, 381)
        Me.txtEXTPRESSMEASUREMENT.Margin = New System.Windows.Forms.Padding(3)
        Me.txtEXTPRESSMEASUREMENT.Name = "txtEXTPRESSMEASUREMENT"
        Me.txtEXTPRESSMEASUREMENT.Size = New System.Drawing.Size(122, 22)
        Me.txtEXTPRESSMEASUREMENT.TabIndex = 343
        Me.txtEXTPRESSMEASUREMENT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFLOWALARM
        '
        Me.txtFLOWALARM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFLOWALARM.AutoSize = True
        Me.txtFLOWALARM.BackColor = System.Drawing.Color.LightGray
        Me.txtFLOWALARM.ForeColor = System.Drawing.Color.Gray
        Me.txtFLOWALARM.Location = New System.Drawing.Point(511, 410)
        Me.txtFLOWALARM.Margin = New System.Windows.Forms.Padding(3)
        Me.txtFLOWALARM.Name = "txtFLOWALARM"
        Me.txtFLOWALARM.Size = New System.Drawing.Size(122, 22)
        Me.txtFLOWALARM.TabIndex = 344
        Me.txtFLOWALARM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPUMPPRESENT
        '
        Me.txtPUMPPRESENT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPUMPPRESENT.AutoSize = True
        Me.txtPUMPPRESENT.BackColor = System.Drawing.Color.LightGray
        Me.txtPUMPPRESENT.ForeColor = System.Drawing.Color.Gray
        Me.txtPUMPPRESENT.Location = New System.Drawing.Point(511, 439)
        Me.txtPUMPPRESENT.Margin = New System.Windows.Forms.Padding(3)
        Me.txtPUMPPRESENT.Name = "txtPUMPPRESENT"
        Me.txtPUMPPRESENT.Size = New System.Drawing.Size(122, 22)
        Me.txtPUMPPRESENT.TabIndex = 345
        Me.txtPUMPPRESENT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCOMMS
        '
        Me.txtCOMMS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCOMMS.AutoSize = True
        Me.txtCOMMS.BackColor = System.Drawing.Color.LightGray
        Me.txtCOMMS.ForeColor = System.Drawing.Color.Gray
        Me.txtCOMMS.Location = New System.Drawing.Point(511, 468)
        Me.txtCOMMS.Margin = New System.Windows.Forms.Padding(3)
        Me.txtCOMMS.Name = "txtCOMMS"
        Me.txtCOMMS.Size = New System.Drawing.Size(122, 22)
        Me.txtCOMMS.TabIndex = 346
        Me.txtCOMMS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCLEANING
        '
        Me.txtCLEANING.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCLEANING.AutoSize = True
        Me.txtCLEANING.BackColor = System.Drawing.Color.LightGray
        Me.txtCLEANING.ForeColor = System.Drawing.Color.Gray
        Me.txtCLEANING.Location = New System.Drawing.Point(511, 497)
        Me.txtCLEANING.Margin = New System.Windows.Forms.Padding(3)
        Me.txtCLEANING.Name = "txtCLEANING"
        Me.txtCLEANING.Size = New System.Drawing.Size(122, 22)
        Me.txtCLEANING.TabIndex = 347
        Me.txtCLEANING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPRESSURESENSORFITTED
        '
        Me.txtPRESSURESENSORFITTED.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPRESSURESENSORFITTED.AutoSize = True
        Me.txtPRESSURESENSORFITTED.BackColor = System.Drawing.Color.LightGray
        Me.txtPRESSURESENSORFITTED.ForeColor = System.Drawing.Color.Gray
        Me.txtPRESSURESENSORFITTED.Location = New System.Drawing.Point(511, 526)
        Me.txtPRESSURESENSORFITTED.Margin = New System.Windows.Forms.Padding(3)
        Me.txtPRESSURESENSORFITTED.Name = "txtPRESSURESENSORFITTED"
        Me.txtPRESSURESENSORFITTED.Size = New System.Drawing.Size(122, 23)
        Me.txtPRESSURESENSORFITTED.TabIndex = 348
        Me.txtPRESSURESENSORFITTED.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(574, 637)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 22)
        Me.btnCLOSE.TabIndex = 277
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(493, 637)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 279
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.DarkGray
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(0, 36)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(661, 5)
        Me.Label41.TabIndex = 281
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(661, 36)
        Me.Label42.TabIndex = 280
        Me.Label42.Text = "Miscellaneous information"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMISC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(661, 671)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMISC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELTABEX Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtCURRENTSP As System.Windows.Forms.Label
    Friend WithEvents txtOP1TYPE As System.Windows.Forms.Label
    Friend WithEvents txtOP1LOW As System.Windows.Forms.Label
    Friend WithEvents txtOP1HIGH As System.Windows.Forms.Label
    Friend WithEvents txtOP2TYPE As System.Windows.Forms.Label
    Friend WithEvents txtOP2LOW As System.Windows.Forms.Label
    Friend WithEvents txtOP2HIGH As System.Windows.Forms.Label
    Friend WithEvents txtAL1TYPE As System.Windows.Forms.Label
    Friend WithEvents txtAL1THRESHOLD As System.Windows.Forms.Label
    Friend WithEvents txtAL2TYPE As System.Windows.Forms.Label
    Friend WithEvents txtAL2THRESHOLD As System.Windows.Forms.Label
    Friend WithEvents txtFIRMWARE As System.Windows.Forms.Label
    Friend WithEvents txtCALERR As System.Windows.Forms.Label
    Friend WithEvents txtLANGUAGE As System.Windows.Forms.Label
    Friend WithEvents txtALACTDURINGMANCAL As System.Windows.Forms.Label
    Friend WithEvents txtDISANOPDURMANCAL As System.Windows.Forms.Label
    Friend WithEvents txtALACTDURAUTCAL As System.Windows.Forms.Label
    Friend WithEvents txtDISANOPDURAUTOCAL As System.Windows.Forms.Label
    Friend WithEvents txtAUTCALACTIVE As System.Windows.Forms.Label
    Friend WithEvents txtEXTPRESSURECONT As System.Windows.Forms.Label
    Friend WithEvents txtEXTCALPASSW As System.Windows.Forms.Label
    Friend WithEvents txtPUMPSTATE As System.Windows.Forms.Label
    Friend WithEvents txt2ND4_20mA As System.Windows.Forms.Label
    Friend WithEvents txtAUTOCAL As System.Windows.Forms.Label
    Friend WithEvents txtEXTPRESSMEASUREMENT As System.Windows.Forms.Label
    Friend WithEvents txtFLOWALARM As System.Windows.Forms.Label
    Friend WithEvents txtPUMPPRESENT As System.Windows.Forms.Label
    Friend WithEvents txtCOMMS As System.Windows.Forms.Label
    Friend WithEvents txtCLEANING As System.Windows.Forms.Label
    Friend WithEvents txtPRESSURESENSORFITTED As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
End Class
