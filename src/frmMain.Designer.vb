<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnReports = New System.Windows.Forms.Button()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.lblDBConnection = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReports
        '
        Me.btnReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReports.Location = New System.Drawing.Point(185, 164)
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(153, 57)
        Me.btnReports.TabIndex = 4
        Me.btnReports.Text = "Report by Container"
        Me.btnReports.UseVisualStyleBackColor = True
        '
        'btnSettings
        '
        Me.btnSettings.Location = New System.Drawing.Point(185, 321)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(153, 57)
        Me.btnSettings.TabIndex = 6
        Me.btnSettings.Text = "Settings"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'lblDBConnection
        '
        Me.lblDBConnection.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDBConnection.BackColor = System.Drawing.Color.Red
        Me.lblDBConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBConnection.Location = New System.Drawing.Point(0, 535)
        Me.lblDBConnection.Name = "lblDBConnection"
        Me.lblDBConnection.Size = New System.Drawing.Size(182, 37)
        Me.lblDBConnection.TabIndex = 7
        Me.lblDBConnection.Tag = "Database: "
        Me.lblDBConnection.Text = "Database: <offline>"
        Me.lblDBConnection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDBConnection.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(185, 424)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(153, 57)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SynoBex_Logo
        Me.PictureBox1.InitialImage = My.Resources.Resources.SynoBex_Logo
        Me.PictureBox1.Location = New System.Drawing.Point(39, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(435, 117)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 575)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblDBConnection)
        Me.Controls.Add(Me.btnSettings)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnReports)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Main Menu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReports As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnSettings As Button
    Friend WithEvents lblDBConnection As Label
    Friend WithEvents btnExit As Button
End Class
