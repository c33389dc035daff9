<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMAIN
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOXYGEN = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOVENTEMP = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAMBTEMP = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMSRS = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblPRESSURE = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblFLOWRATE = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblINFO = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.picLEDON = New System.Windows.Forms.PictureBox()
        Me.picLEDOFF = New System.Windows.Forms.PictureBox()
        Me.txtLOGGING_INFO = New System.Windows.Forms.TextBox()
        Me.Chart = New QuaneFen.StripChart()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblUPDATERATE = New System.Windows.Forms.Label()
        Me.btnCHARTOPTIONS = New System.Windows.Forms.Button()
        Me.btnLOGGING = New System.Windows.Forms.Button()
        Me.btnSETUP = New System.Windows.Forms.Button()
        Me.btnINFO = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.tmrPOLL = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picLEDON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLEDOFF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.TabIndex = 300
        Me.Label2.Text = "Oxygen (%)"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'lblOXYGEN
        '
        Me.lblOXYGEN.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOXYGEN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblOXYGEN.Location = New System.Drawing.Point(12, 70)
        Me.lblOXYGEN.Name = "lblOXYGEN"
        Me.lblOXYGEN.Size = New System.Drawing.Size(240, 30)
        Me.lblOXYGEN.TabIndex = 301
        Me.lblOXYGEN.Text = "-.-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 302
        Me.Label3.Text = "Oven temp. (deg C)"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'lblOVENTEMP
        '
        Me.lblOVENTEMP.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOVENTEMP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblOVENTEMP.Location = New System.Drawing.Point(12, 122)
        Me.lblOVENTEMP.Name = "lblOVENTEMP"
        Me.lblOVENTEMP.Size = New System.Drawing.Size(240, 30)
        Me.lblOVENTEMP.TabIndex = 303
        Me.lblOVENTEMP.Text = "-.-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(12, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 18)
        Me.Label4.TabIndex = 304
        Me.Label4.Text = "Amb. temp. (deg C)"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lblAMBTEMP
        '
        Me.lblAMBTEMP.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAMBTEMP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblAMBTEMP.Location = New System.Drawing.Point(12, 174)
        Me.lblAMBTEMP.Name = "lblAMBTEMP"
        Me.lblAMBTEMP.Size = New System.Drawing.Size(240, 30)
        Me.lblAMBTEMP.TabIndex = 305
        Me.lblAMBTEMP.Text = "-.-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(12, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 18)
        Me.Label5.TabIndex = 306
        Me.Label5.Text = "MSRS volts"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'lblMSRS
        '
        Me.lblMSRS.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSRS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblMSRS.Location = New System.Drawing.Point(12, 226)
        Me.lblMSRS.Name = "lblMSRS"
        Me.lblMSRS.Size = New System.Drawing.Size(240, 30)
        Me.lblMSRS.TabIndex = 307
        Me.lblMSRS.Text = "-.-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(12, 261)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 18)
        Me.Label6.TabIndex = 308
        Me.Label6.Text = "Pressure"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'lblPRESSURE
        '
        Me.lblPRESSURE.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPRESSURE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblPRESSURE.Location = New System.Drawing.Point(12, 278)
        Me.lblPRESSURE.Name = "lblPRESSURE"
        Me.lblPRESSURE.Size = New System.Drawing.Size(240, 30)
        Me.lblPRESSURE.TabIndex = 309
        Me.lblPRESSURE.Text = "-.-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(12, 313)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 18)
        Me.Label7.TabIndex = 310
        Me.Label7.Text = "Flow"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'lblFLOWRATE
        '
        Me.lblFLOWRATE.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFLOWRATE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblFLOWRATE.Location = New System.Drawing.Point(12, 330)
        Me.lblFLOWRATE.Name = "lblFLOWRATE"
        Me.lblFLOWRATE.Size = New System.Drawing.Size(240, 30)
        Me.lblFLOWRATE.TabIndex = 311
        Me.lblFLOWRATE.Text = "-.-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(12, 365)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 18)
        Me.Label8.TabIndex = 312
        Me.Label8.Text = "Information"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'lblINFO
        '
        Me.lblINFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINFO.ForeColor = System.Drawing.Color.Firebrick
        Me.lblINFO.Location = New System.Drawing.Point(12, 382)
        Me.lblINFO.Name = "lblINFO"
        Me.lblINFO.Size = New System.Drawing.Size(240, 30)
        Me.lblINFO.TabIndex = 313
        Me.lblINFO.Text = "-.-"
        Me.lblINFO.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(12, 417)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 18)
        Me.Label9.TabIndex = 314
        Me.Label9.Text = "Alarm"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'picLEDON
        '
        Me.picLEDON.BackColor = System.Drawing.Color.Red
        Me.picLEDON.Location = New System.Drawing.Point(60, 418)
        Me.picLEDON.Name = "picLEDON"
        Me.picLEDON.Size = New System.Drawing.Size(16, 16)
        Me.picLEDON.TabIndex = 315
        Me.picLEDON.TabStop = False
        Me.picLEDON.Visible = False
        '
        'picLEDOFF
        '
        Me.picLEDOFF.BackColor = System.Drawing.Color.DarkGray
        Me.picLEDOFF.Location = New System.Drawing.Point(60, 418)
        Me.picLEDOFF.Name = "picLEDOFF"
        Me.picLEDOFF.Size = New System.Drawing.Size(16, 16)
        Me.picLEDOFF.TabIndex = 316
        Me.picLEDOFF.TabStop = False
        Me.picLEDOFF.Visible = True
        '
        'txtLOGGING_INFO
        '
        Me.txtLOGGING_INFO.BackColor = System.Drawing.Color.White
        Me.txtLOGGING_INFO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOGGING_INFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOGGING_INFO.ForeColor = System.Drawing.Color.Firebrick
        Me.txtLOGGING_INFO.Location = New System.Drawing.Point(12, 443)
        Me.txtLOGGING_INFO.Multiline = True
        Me.txtLOGGING_INFO.Name = "txtLOGGING_INFO"
        Me.txtLOGGING_INFO.ReadOnly = True
        Me.txtLOGGING_INFO.Size = New System.Drawing.Size(240, 34)
        Me.txtLOGGING_INFO.TabIndex = 317
        Me.txtLOGGING_INFO.TabStop = False
        Me.txtLOGGING_INFO.Text = "NOT LOGGING"
        '
        'Chart
        '
        Me.Chart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart.Location = New System.Drawing.Point(264, 53)
        Me.Chart.Name = "Chart"
        Me.Chart.Size = New System.Drawing.Size(508, 380)
        Me.Chart.TabIndex = 318
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(264, 445)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 18)
        Me.Label11.TabIndex = 319
        Me.Label11.Text = "Chart update rate:"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'lblUPDATERATE
        '
        Me.lblUPDATERATE.AutoSize = True
        Me.lblUPDATERATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUPDATERATE.ForeColor = System.Drawing.Color.Black
        Me.lblUPDATERATE.Location = New System.Drawing.Point(380, 445)
        Me.lblUPDATERATE.Name = "lblUPDATERATE"
        Me.lblUPDATERATE.Size = New System.Drawing.Size(80, 18)
        Me.lblUPDATERATE.TabIndex = 320
        Me.lblUPDATERATE.UseCompatibleTextRendering = True
        '
        'btnCHARTOPTIONS
        '
        Me.btnCHARTOPTIONS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCHARTOPTIONS.BackColor = System.Drawing.Color.LightGray
        Me.btnCHARTOPTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCHARTOPTIONS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCHARTOPTIONS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCHARTOPTIONS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCHARTOPTIONS.ForeColor = System.Drawing.Color.Black
        Me.btnCHARTOPTIONS.Location = New System.Drawing.Point(12, 486)
        Me.btnCHARTOPTIONS.Name = "btnCHARTOPTIONS"
        Me.btnCHARTOPTIONS.Size = New System.Drawing.Size(87, 22)
        Me.btnCHARTOPTIONS.TabIndex = 21
        Me.btnCHARTOPTIONS.Text = "Chart options"
        Me.btnCHARTOPTIONS.UseCompatibleTextRendering = True
        Me.btnCHARTOPTIONS.UseVisualStyleBackColor = False
        '
        'btnLOGGING
        '
        Me.btnLOGGING.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLOGGING.BackColor = System.Drawing.Color.LightGray
        Me.btnLOGGING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOGGING.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLOGGING.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLOGGING.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOGGING.ForeColor = System.Drawing.Color.Black
        Me.btnLOGGING.Location = New System.Drawing.Point(105, 486)
        Me.btnLOGGING.Name = "btnLOGGING"
        Me.btnLOGGING.Size = New System.Drawing.Size(87, 22)
        Me.btnLOGGING.TabIndex = 22
        Me.btnLOGGING.Text = "Logging"
        Me.btnLOGGING.UseCompatibleTextRendering = True
        Me.btnLOGGING.UseVisualStyleBackColor = False
        '
        'btnSETUP
        '
        Me.btnSETUP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSETUP.BackColor = System.Drawing.Color.LightGray
        Me.btnSETUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSETUP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSETUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSETUP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSETUP.ForeColor = System.Drawing.Color.Black
        Me.btnSETUP.Location = New System.Drawing.Point(198, 486)
        Me.btnSETUP.Name = "btnSETUP"
        Me.btnSETUP.Size = New System.Drawing.Size(87, 22)
        Me.btnSETUP.TabIndex = 23
        Me.btnSETUP.Text = "Setup"
        Me.btnSETUP.UseCompatibleTextRendering = True
        Me.btnSETUP.UseVisualStyleBackColor = False
        '
        'btnINFO
        '
        Me.btnINFO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnINFO.BackColor = System.Drawing.Color.LightGray
        Me.btnINFO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnINFO.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnINFO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnINFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnINFO.ForeColor = System.Drawing.Color.Black
        Me.btnINFO.Location = New System.Drawing.Point(291, 486)
        Me.btnINFO.Name = "btnINFO"
        Me.btnINFO.Size = New System.Drawing.Size(87, 22)
        Me.btnINFO.TabIndex = 24
        Me.btnINFO.Text = "Information"
        Me.btnINFO.UseCompatibleTextRendering = True
        Me.btnINFO.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHELP.BackColor = System.Drawing.Color.LightGray
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHELP.ForeColor = System.Drawing.Color.Black
        Me.btnHELP.Location = New System.Drawing.Point(592, 486)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(87, 22)
        Me.btnHELP.TabIndex = 25
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'btnQUIT
        '
        Me.btnQUIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQUIT.BackColor = System.Drawing.Color.LightGray
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.Black
        Me.btnQUIT.Location = New System.Drawing.Point(685, 486)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(87, 22)
        Me.btnQUIT.TabIndex = 26
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.UseCompatibleTextRendering = True
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(784, 5)
        Me.Label1.TabIndex = 327
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(784, 36)
        Me.Label10.TabIndex = 328
        Me.Label10.Text = "Live readings"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrPOLL
        '
        Me.tmrPOLL.Interval = 1000
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 520)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOXYGEN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblOVENTEMP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblAMBTEMP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMSRS)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblPRESSURE)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblFLOWRATE)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblINFO)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.picLEDON)
        Me.Controls.Add(Me.picLEDOFF)
        Me.Controls.Add(Me.txtLOGGING_INFO)
        Me.Controls.Add(Me.Chart)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblUPDATERATE)
        Me.Controls.Add(Me.btnCHARTOPTIONS)
        Me.Controls.Add(Me.btnLOGGING)
        Me.Controls.Add(Me.btnSETUP)
        Me.Controls.Add(Me.btnINFO)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnQUIT)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMAIN"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELTABEX Application Software"
        CType(Me.picLEDON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLEDOFF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOXYGEN As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOVENTEMP As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAMBTEMP As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMSRS As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblPRESSURE As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblFLOWRATE As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblINFO As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents picLEDON As System.Windows.Forms.PictureBox
    Friend WithEvents picLEDOFF As System.Windows.Forms.PictureBox
    Friend WithEvents txtLOGGING_INFO As System.Windows.Forms.TextBox
    Friend WithEvents Chart As QuaneFen.StripChart
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblUPDATERATE As System.Windows.Forms.Label
    Friend WithEvents btnCHARTOPTIONS As System.Windows.Forms.Button
    Friend WithEvents btnLOGGING As System.Windows.Forms.Button
    Friend WithEvents btnSETUP As System.Windows.Forms.Button
    Friend WithEvents btnINFO As System.Windows.Forms.Button
    Friend WithEvents btnHELP As System.Windows.Forms.Button
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents tmrPOLL As System.Windows.Forms.Timer
End Class
