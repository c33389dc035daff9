<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCONNECT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCONNECT))
        Me.comboSLAVEADDR = New System.Windows.Forms.ComboBox()
        Me.btnCONNECT = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.comboCOMMNUM = New System.Windows.Forms.ComboBox()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.lblSTATE = New System.Windows.Forms.Label()
        Me.picCROSS = New System.Windows.Forms.PictureBox()
        Me.picTICK = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.txtMSG = New System.Windows.Forms.TextBox()
        Me.btnCONTINUE = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.picCROSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTICK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'comboSLAVEADDR
        '
        Me.comboSLAVEADDR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboSLAVEADDR.BackColor = System.Drawing.Color.LightGray
        Me.comboSLAVEADDR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSLAVEADDR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSLAVEADDR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSLAVEADDR.ForeColor = System.Drawing.Color.Black
        Me.comboSLAVEADDR.FormattingEnabled = True
        Me.comboSLAVEADDR.Location = New System.Drawing.Point(232, 309)
        Me.comboSLAVEADDR.Name = "comboSLAVEADDR"
        Me.comboSLAVEADDR.Size = New System.Drawing.Size(83, 21)
        Me.comboSLAVEADDR.TabIndex = 2
        '
        'btnCONNECT
        '
        Me.btnCONNECT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCONNECT.BackColor = System.Drawing.Color.LightGray
        Me.btnCONNECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONNECT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONNECT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONNECT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONNECT.ForeColor = System.Drawing.Color.Black
        Me.btnCONNECT.Location = New System.Drawing.Point(321, 336)
        Me.btnCONNECT.Name = "btnCONNECT"
        Me.btnCONNECT.Size = New System.Drawing.Size(83, 23)
        Me.btnCONNECT.TabIndex = 1
        Me.btnCONNECT.Text = "Connect..."
        Me.btnCONNECT.UseCompatibleTextRendering = True
        Me.btnCONNECT.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(232, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 18)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "Slave address"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(321, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 18)
        Me.Label2.TabIndex = 177
        Me.Label2.Text = "Comm port"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'comboCOMMNUM
        '
        Me.comboCOMMNUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboCOMMNUM.BackColor = System.Drawing.Color.LightGray
        Me.comboCOMMNUM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboCOMMNUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboCOMMNUM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCOMMNUM.ForeColor = System.Drawing.Color.Black
        Me.comboCOMMNUM.FormattingEnabled = True
        Me.comboCOMMNUM.Location = New System.Drawing.Point(321, 309)
        Me.comboCOMMNUM.Name = "comboCOMMNUM"
        Me.comboCOMMNUM.Size = New System.Drawing.Size(83, 21)
        Me.comboCOMMNUM.TabIndex = 3
        '
        'btnQUIT
        '
        Me.btnQUIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnQUIT.BackColor = System.Drawing.Color.LightGray
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.Black
        Me.btnQUIT.Location = New System.Drawing.Point(12, 337)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(75, 22)
        Me.btnQUIT.TabIndex = 7
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.UseCompatibleTextRendering = True
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'lblSTATE
        '
        Me.lblSTATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSTATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTATE.ForeColor = System.Drawing.Color.DimGray
        Me.lblSTATE.Location = New System.Drawing.Point(49, 288)
        Me.lblSTATE.Name = "lblSTATE"
        Me.lblSTATE.Size = New System.Drawing.Size(165, 18)
        Me.lblSTATE.TabIndex = 193
        Me.lblSTATE.Text = "not connected"
        Me.lblSTATE.UseCompatibleTextRendering = True
        '
        'picCROSS
        '
        Me.picCROSS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picCROSS.Image = CType(resources.GetObject("picCROSS.Image"), System.Drawing.Image)
        Me.picCROSS.Location = New System.Drawing.Point(11, 282)
        Me.picCROSS.Name = "picCROSS"
        Me.picCROSS.Size = New System.Drawing.Size(24, 33)
        Me.picCROSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCROSS.TabIndex = 190
        Me.picCROSS.TabStop = False
        '
        'picTICK
        '
        Me.picTICK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picTICK.Image = CType(resources.GetObject("picTICK.Image"), System.Drawing.Image)
        Me.picTICK.Location = New System.Drawing.Point(11, 275)
        Me.picTICK.Name = "picTICK"
        Me.picTICK.Size = New System.Drawing.Size(32, 46)
        Me.picTICK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTICK.TabIndex = 191
        Me.picTICK.TabStop = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(93, 337)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SerialPort
        '
        Me.SerialPort.DtrEnable = True
        Me.SerialPort.RtsEnable = True
        '
        'txtMSG
        '
        Me.txtMSG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMSG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMSG.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG.ForeColor = System.Drawing.Color.DimGray
        Me.txtMSG.Location = New System.Drawing.Point(12, 53)
        Me.txtMSG.Multiline = True
        Me.txtMSG.Name = "txtMSG"
        Me.txtMSG.ReadOnly = True
        Me.txtMSG.Size = New System.Drawing.Size(392, 218)
        Me.txtMSG.TabIndex = 100
        '
        'btnCONTINUE
        '
        Me.btnCONTINUE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCONTINUE.BackColor = System.Drawing.Color.LightGray
        Me.btnCONTINUE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONTINUE.Enabled = False
        Me.btnCONTINUE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONTINUE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONTINUE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONTINUE.ForeColor = System.Drawing.Color.Green
        Me.btnCONTINUE.Location = New System.Drawing.Point(232, 336)
        Me.btnCONTINUE.Name = "btnCONTINUE"
        Me.btnCONTINUE.Size = New System.Drawing.Size(83, 23)
        Me.btnCONTINUE.TabIndex = 4
        Me.btnCONTINUE.Text = "Continue"
        Me.btnCONTINUE.UseCompatibleTextRendering = True
        Me.btnCONTINUE.UseVisualStyleBackColor = False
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
        Me.Label1.Size = New System.Drawing.Size(416, 5)
        Me.Label1.TabIndex = 228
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
        Me.Label10.Size = New System.Drawing.Size(416, 36)
        Me.Label10.TabIndex = 227
        Me.Label10.Text = "Connection console"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCONNECT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(416, 371)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnCONTINUE)
        Me.Controls.Add(Me.txtMSG)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblSTATE)
        Me.Controls.Add(Me.picCROSS)
        Me.Controls.Add(Me.picTICK)
        Me.Controls.Add(Me.btnQUIT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.comboCOMMNUM)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.comboSLAVEADDR)
        Me.Controls.Add(Me.btnCONNECT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(500, 500)
        Me.MinimizeBox = False
        Me.Name = "frmCONNECT"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELTABEX Application Software"
        Me.TopMost = True
        CType(Me.picCROSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTICK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents comboSLAVEADDR As System.Windows.Forms.ComboBox
    Friend WithEvents btnCONNECT As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboCOMMNUM As System.Windows.Forms.ComboBox
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents lblSTATE As System.Windows.Forms.Label
    Friend WithEvents picCROSS As System.Windows.Forms.PictureBox
    Friend WithEvents picTICK As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents txtMSG As System.Windows.Forms.TextBox
    Friend WithEvents btnCONTINUE As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
