<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lorneVioBox
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblINIFileName = New System.Windows.Forms.Label()
        Me.txtLicence = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblWWW = New System.Windows.Forms.LinkLabel()
        Me.lblRegTitle = New System.Windows.Forms.Label()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.lblJobDescr = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.lin_HorizontalLine1 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblBT = New System.Windows.Forms.Label()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblINIFileName
        '
        Me.lblINIFileName.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lblINIFileName.Location = New System.Drawing.Point(432, 20)
        Me.lblINIFileName.Name = "lblINIFileName"
        Me.lblINIFileName.Size = New System.Drawing.Size(128, 16)
        Me.lblINIFileName.TabIndex = 81
        Me.lblINIFileName.Visible = False
        '
        'txtLicence
        '
        Me.txtLicence.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicence.Location = New System.Drawing.Point(84, 160)
        Me.txtLicence.Multiline = True
        Me.txtLicence.Name = "txtLicence"
        Me.txtLicence.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtLicence.Size = New System.Drawing.Size(352, 68)
        Me.txtLicence.TabIndex = 80
        Me.txtLicence.WordWrap = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'lblWWW
        '
        Me.lblWWW.Location = New System.Drawing.Point(84, 120)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Size = New System.Drawing.Size(352, 20)
        Me.lblWWW.TabIndex = 79
        Me.lblWWW.TabStop = True
        Me.lblWWW.Text = "WWW"
        '
        'lblRegTitle
        '
        Me.lblRegTitle.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lblRegTitle.Location = New System.Drawing.Point(432, 44)
        Me.lblRegTitle.Name = "lblRegTitle"
        Me.lblRegTitle.Size = New System.Drawing.Size(120, 16)
        Me.lblRegTitle.TabIndex = 78
        Me.lblRegTitle.Visible = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BackgroundImage = Global.lorneVio.My.Resources.Resources.milenix_90_small
        Me.Picture1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(8, 12)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(59, 184)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 75
        Me.Picture1.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Transparent
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(184, 240)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(76, 24)
        Me.cmdOK.TabIndex = 68
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'lblJobDescr
        '
        Me.lblJobDescr.BackColor = System.Drawing.Color.Transparent
        Me.lblJobDescr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJobDescr.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobDescr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJobDescr.Location = New System.Drawing.Point(84, 28)
        Me.lblJobDescr.Name = "lblJobDescr"
        Me.lblJobDescr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJobDescr.Size = New System.Drawing.Size(341, 21)
        Me.lblJobDescr.TabIndex = 74
        Me.lblJobDescr.Text = "Jobdescription"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(84, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(352, 13)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Lizensiert für:"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Black
        Me.Line1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Line1.Location = New System.Drawing.Point(84, 228)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(352, 4)
        Me.Line1.TabIndex = 76
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTitle2.Location = New System.Drawing.Point(84, 52)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(341, 17)
        Me.lblTitle2.TabIndex = 69
        Me.lblTitle2.Text = "für Windows 7, 8, 8.1, 10"
        '
        'lin_HorizontalLine1
        '
        Me.lin_HorizontalLine1.BackColor = System.Drawing.Color.Black
        Me.lin_HorizontalLine1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lin_HorizontalLine1.Location = New System.Drawing.Point(84, 140)
        Me.lin_HorizontalLine1.Name = "lin_HorizontalLine1"
        Me.lin_HorizontalLine1.Size = New System.Drawing.Size(352, 4)
        Me.lin_HorizontalLine1.TabIndex = 77
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTitle.Location = New System.Drawing.Point(84, 4)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(341, 25)
        Me.lblTitle.TabIndex = 65
        Me.lblTitle.Text = "Application name"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblVersion.Location = New System.Drawing.Point(84, 80)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(352, 16)
        Me.lblVersion.TabIndex = 66
        Me.lblVersion.Text = "Version 1.00"
        '
        'lblBT
        '
        Me.lblBT.BackColor = System.Drawing.Color.Transparent
        Me.lblBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBT.Location = New System.Drawing.Point(84, 100)
        Me.lblBT.Name = "lblBT"
        Me.lblBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBT.Size = New System.Drawing.Size(352, 16)
        Me.lblBT.TabIndex = 67
        Me.lblBT.Text = "1991-2012, dorvito technology"
        '
        'lorneVioBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblINIFileName)
        Me.Controls.Add(Me.txtLicence)
        Me.Controls.Add(Me.lblWWW)
        Me.Controls.Add(Me.lblRegTitle)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblJobDescr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lin_HorizontalLine1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblBT)
        Me.Name = "lorneVioBox"
        Me.Size = New System.Drawing.Size(452, 276)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As Timer
    Public WithEvents Picture1 As PictureBox
    Public WithEvents cmdOK As Button
    Public WithEvents lblJobDescr As Label
    Public WithEvents Label1 As Label
    Public WithEvents Line1 As Label
    Public WithEvents lblTitle2 As Label
    Public WithEvents lin_HorizontalLine1 As Label
    Public WithEvents lblTitle As Label
    Public WithEvents lblVersion As Label
    Public WithEvents lblBT As Label
    Public WithEvents lblWWW As LinkLabel
    Public WithEvents lblINIFileName As Label
    Public WithEvents lblRegTitle As Label
    Public WithEvents txtLicence As TextBox
End Class
