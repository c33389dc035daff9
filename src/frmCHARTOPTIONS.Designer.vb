<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCHARTOPTIONS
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
        Me.chkOXYGEN = New System.Windows.Forms.CheckBox()
        Me.chkOVENTEMP = New System.Windows.Forms.CheckBox()
        Me.chkAMBTEMP = New System.Windows.Forms.CheckBox()
        Me.chkMSRS = New System.Windows.Forms.CheckBox()
        Me.chkPRESSURE = New System.Windows.Forms.CheckBox()
        Me.chkFLOW = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkRESTOREXY = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.comboSCALETO = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panelSCALEY = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtYMIN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtYMAX = New System.Windows.Forms.TextBox()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comboUPDATERATE = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRESETCHART = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.panelSCALEY.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 18)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "Show/Hide series"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'chkOXYGEN
        '
        Me.chkOXYGEN.AutoSize = True
        Me.chkOXYGEN.Checked = True
        Me.chkOXYGEN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOXYGEN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkOXYGEN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkOXYGEN.ForeColor = System.Drawing.Color.Gray
        Me.chkOXYGEN.Location = New System.Drawing.Point(12, 87)
        Me.chkOXYGEN.Name = "chkOXYGEN"
        Me.chkOXYGEN.Size = New System.Drawing.Size(98, 17)
        Me.chkOXYGEN.TabIndex = 176
        Me.chkOXYGEN.Text = "Show oxygen"
        Me.chkOXYGEN.UseVisualStyleBackColor = True
        '
        'chkOVENTEMP
        '
        Me.chkOVENTEMP.AutoSize = True
        Me.chkOVENTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkOVENTEMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkOVENTEMP.ForeColor = System.Drawing.Color.Gray
        Me.chkOVENTEMP.Location = New System.Drawing.Point(12, 110)
        Me.chkOVENTEMP.Name = "chkOVENTEMP"
        Me.chkOVENTEMP.Size = New System.Drawing.Size(160, 17)
        Me.chkOVENTEMP.TabIndex = 177
        Me.chkOVENTEMP.Text = "Show oven temperature"
        Me.chkOVENTEMP.UseVisualStyleBackColor = True
        '
        'chkAMBTEMP
        '
        Me.chkAMBTEMP.AutoSize = True
        Me.chkAMBTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAMBTEMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkAMBTEMP.ForeColor = System.Drawing.Color.Gray
        Me.chkAMBTEMP.Location = New System.Drawing.Point(12, 133)
        Me.chkAMBTEMP.Name = "chkAMBTEMP"
        Me.chkAMBTEMP.Size = New System.Drawing.Size(179, 17)
        Me.chkAMBTEMP.TabIndex = 178
        Me.chkAMBTEMP.Text = "Show ambient temperature"
        Me.chkAMBTEMP.UseVisualStyleBackColor = True
        '
        'chkMSRS
        '
        Me.chkMSRS.AutoSize = True
        Me.chkMSRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMSRS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkMSRS.ForeColor = System.Drawing.Color.Gray
        Me.chkMSRS.Location = New System.Drawing.Point(12, 156)
        Me.chkMSRS.Name = "chkMSRS"
        Me.chkMSRS.Size = New System.Drawing.Size(119, 17)
        Me.chkMSRS.TabIndex = 179
        Me.chkMSRS.Text = "Show MSRS volts"
        Me.chkMSRS.UseVisualStyleBackColor = True
        '
        'chkPRESSURE
        '
        Me.chkPRESSURE.AutoSize = True
        Me.chkPRESSURE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPRESSURE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkPRESSURE.ForeColor = System.Drawing.Color.Gray
        Me.chkPRESSURE.Location = New System.Drawing.Point(12, 179)
        Me.chkPRESSURE.Name = "chkPRESSURE"
        Me.chkPRESSURE.Size = New System.Drawing.Size(106, 17)
        Me.chkPRESSURE.TabIndex = 180
        Me.chkPRESSURE.Text = "Show pressure"
        Me.chkPRESSURE.UseVisualStyleBackColor = True
        '
        'chkFLOW
        '
        Me.chkFLOW.AutoSize = True
        Me.chkFLOW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFLOW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkFLOW.ForeColor = System.Drawing.Color.Gray
        Me.chkFLOW.Location = New System.Drawing.Point(12, 202)
        Me.chkFLOW.Name = "chkFLOW"
        Me.chkFLOW.Size = New System.Drawing.Size(79, 17)
        Me.chkFLOW.TabIndex = 181
        Me.chkFLOW.Text = "Show flow"
        Me.chkFLOW.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 239)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 18)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "Restore on plot mode"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'chkRESTOREXY
        '
        Me.chkRESTOREXY.AutoSize = True
        Me.chkRESTOREXY.Checked = True
        Me.chkRESTOREXY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRESTOREXY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRESTOREXY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkRESTOREXY.ForeColor = System.Drawing.Color.Gray
        Me.chkRESTOREXY.Location = New System.Drawing.Point(12, 260)
        Me.chkRESTOREXY.Name = "chkRESTOREXY"
        Me.chkRESTOREXY.Size = New System.Drawing.Size(188, 17)
        Me.chkRESTOREXY.TabIndex = 183
        Me.chkRESTOREXY.Text = "Restore XY axis on plot mode"
        Me.chkRESTOREXY.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 297)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 18)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = "Y axis scale"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'comboSCALETO
        '
        Me.comboSCALETO.BackColor = System.Drawing.Color.LightGray
        Me.comboSCALETO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSCALETO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSCALETO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSCALETO.ForeColor = System.Drawing.Color.Black
        Me.comboSCALETO.FormattingEnabled = True
        Me.comboSCALETO.Location = New System.Drawing.Point(71, 318)
        Me.comboSCALETO.Name = "comboSCALETO"
        Me.comboSCALETO.Size = New System.Drawing.Size(129, 21)
        Me.comboSCALETO.TabIndex = 185
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(12, 321)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 18)
        Me.Label3.TabIndex = 186
        Me.Label3.Text = "Scale to:"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'panelSCALEY
        '
        Me.panelSCALEY.Controls.Add(Me.Label5)
        Me.panelSCALEY.Controls.Add(Me.txtYMIN)
        Me.panelSCALEY.Controls.Add(Me.Label4)
        Me.panelSCALEY.Controls.Add(Me.txtYMAX)
        Me.panelSCALEY.Location = New System.Drawing.Point(71, 345)
        Me.panelSCALEY.Name = "panelSCALEY"
        Me.panelSCALEY.Size = New System.Drawing.Size(146, 57)
        Me.panelSCALEY.TabIndex = 191
        Me.panelSCALEY.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(64, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 18)
        Me.Label5.TabIndex = 194
        Me.Label5.Text = "min"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'txtYMIN
        '
        Me.txtYMIN.BackColor = System.Drawing.Color.LightGray
        Me.txtYMIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYMIN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYMIN.Location = New System.Drawing.Point(64, 20)
        Me.txtYMIN.Multiline = True
        Me.txtYMIN.Name = "txtYMIN"
        Me.txtYMIN.Size = New System.Drawing.Size(56, 21)
        Me.txtYMIN.TabIndex = 193
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 18)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "max"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'txtYMAX
        '
        Me.txtYMAX.BackColor = System.Drawing.Color.LightGray
        Me.txtYMAX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYMAX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYMAX.Location = New System.Drawing.Point(2, 20)
        Me.txtYMAX.Multiline = True
        Me.txtYMAX.Name = "txtYMAX"
        Me.txtYMAX.Size = New System.Drawing.Size(56, 21)
        Me.txtYMAX.TabIndex = 191
        '
        'btnCLOSE
        '
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(319, 398)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 22)
        Me.btnCLOSE.TabIndex = 192
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(217, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 18)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Update rate"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(217, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 18)
        Me.Label7.TabIndex = 195
        Me.Label7.Text = "Update every:"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'comboUPDATERATE
        '
        Me.comboUPDATERATE.BackColor = System.Drawing.Color.LightGray
        Me.comboUPDATERATE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboUPDATERATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboUPDATERATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboUPDATERATE.ForeColor = System.Drawing.Color.Black
        Me.comboUPDATERATE.FormattingEnabled = True
        Me.comboUPDATERATE.Location = New System.Drawing.Point(307, 86)
        Me.comboUPDATERATE.Name = "comboUPDATERATE"
        Me.comboUPDATERATE.Size = New System.Drawing.Size(87, 21)
        Me.comboUPDATERATE.TabIndex = 194
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(238, 398)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 196
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(217, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 18)
        Me.Label9.TabIndex = 197
        Me.Label9.Text = "Reset"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'btnRESETCHART
        '
        Me.btnRESETCHART.BackColor = System.Drawing.Color.LightGray
        Me.btnRESETCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRESETCHART.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnRESETCHART.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRESETCHART.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRESETCHART.ForeColor = System.Drawing.Color.Black
        Me.btnRESETCHART.Location = New System.Drawing.Point(217, 156)
        Me.btnRESETCHART.Name = "btnRESETCHART"
        Me.btnRESETCHART.Size = New System.Drawing.Size(100, 22)
        Me.btnRESETCHART.TabIndex = 198
        Me.btnRESETCHART.Text = "Reset chart..."
        Me.btnRESETCHART.UseCompatibleTextRendering = True
        Me.btnRESETCHART.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.DarkGray
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 36)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(406, 5)
        Me.Label10.TabIndex = 228
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(406, 36)
        Me.Label11.TabIndex = 227
        Me.Label11.Text = "Chart options"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCHARTOPTIONS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(406, 429)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnRESETCHART)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.comboUPDATERATE)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.panelSCALEY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.comboSCALETO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkRESTOREXY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkFLOW)
        Me.Controls.Add(Me.chkPRESSURE)
        Me.Controls.Add(Me.chkMSRS)
        Me.Controls.Add(Me.chkAMBTEMP)
        Me.Controls.Add(Me.chkOVENTEMP)
        Me.Controls.Add(Me.chkOXYGEN)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(422, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(422, 435)
        Me.Name = "frmCHARTOPTIONS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SYLAREL Application Software"
        Me.panelSCALEY.ResumeLayout(False)
        Me.panelSCALEY.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkOXYGEN As System.Windows.Forms.CheckBox
    Friend WithEvents chkOVENTEMP As System.Windows.Forms.CheckBox
    Friend WithEvents chkAMBTEMP As System.Windows.Forms.CheckBox
    Friend WithEvents chkMSRS As System.Windows.Forms.CheckBox
    Friend WithEvents chkPRESSURE As System.Windows.Forms.CheckBox
    Friend WithEvents chkFLOW As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkRESTOREXY As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboSCALETO As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panelSCALEY As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtYMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtYMAX As System.Windows.Forms.TextBox
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comboUPDATERATE As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnRESETCHART As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
