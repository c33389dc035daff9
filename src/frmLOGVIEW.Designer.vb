<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLOGVIEW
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
        Me.lblFILENAME = New System.Windows.Forms.Label()
        Me.txtLOG = New System.Windows.Forms.TextBox()
        Me.btnOPEN = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.openDIALOG = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'lblFILENAME
        '
        Me.lblFILENAME.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFILENAME.ForeColor = System.Drawing.Color.DimGray
        Me.lblFILENAME.Location = New System.Drawing.Point(12, 48)
        Me.lblFILENAME.Name = "lblFILENAME"
        Me.lblFILENAME.Size = New System.Drawing.Size(596, 18)
        Me.lblFILENAME.TabIndex = 3
        Me.lblFILENAME.Text = "<none>"
        Me.lblFILENAME.UseCompatibleTextRendering = True
        '
        'txtLOG
        '
        Me.txtLOG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLOG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOG.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOG.ForeColor = System.Drawing.Color.Black
        Me.txtLOG.Location = New System.Drawing.Point(12, 70)
        Me.txtLOG.Multiline = True
        Me.txtLOG.Name = "txtLOG"
        Me.txtLOG.ReadOnly = True
        Me.txtLOG.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtLOG.Size = New System.Drawing.Size(596, 356)
        Me.txtLOG.TabIndex = 2
        Me.txtLOG.WordWrap = False
        '
        'btnOPEN
        '
        Me.btnOPEN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOPEN.BackColor = System.Drawing.Color.LightGray
        Me.btnOPEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOPEN.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnOPEN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOPEN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOPEN.ForeColor = System.Drawing.Color.Black
        Me.btnOPEN.Location = New System.Drawing.Point(12, 436)
        Me.btnOPEN.Name = "btnOPEN"
        Me.btnOPEN.Size = New System.Drawing.Size(75, 22)
        Me.btnOPEN.TabIndex = 0
        Me.btnOPEN.Text = "Open..."
        Me.btnOPEN.UseCompatibleTextRendering = True
        Me.btnOPEN.UseVisualStyleBackColor = False
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(93, 436)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 22)
        Me.btnCLOSE.TabIndex = 1
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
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
        Me.Label1.Size = New System.Drawing.Size(620, 5)
        Me.Label1.TabIndex = 5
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
        Me.Label10.Size = New System.Drawing.Size(620, 36)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Log file viewer"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'openDIALOG
        '
        Me.openDIALOG.Filter = "Log files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'frmLOGVIEW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(620, 470)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFILENAME)
        Me.Controls.Add(Me.txtLOG)
        Me.Controls.Add(Me.btnOPEN)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLOGVIEW"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELTABEX Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFILENAME As System.Windows.Forms.Label
    Friend WithEvents txtLOG As System.Windows.Forms.TextBox
    Friend WithEvents btnOPEN As System.Windows.Forms.Button
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents openDIALOG As System.Windows.Forms.OpenFileDialog
End Class
