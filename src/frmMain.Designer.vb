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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMain))
        tblAlignment = New TableLayoutPanel()
        btnLockNow = New Button()
        btnCancelCountdown = New Button()
        btnSettings = New Button()
        btnAbout = New Button()
        lblMachineLockTitle = New Label()
        lblTime = New Label()
        ToolTip1 = New ToolTip(components)
        tmrCountdown = New Timer(components)
        tblAlignment.SuspendLayout()
        SuspendLayout()
        ' 
        ' tblAlignment
        ' 
        tblAlignment.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        tblAlignment.ColumnCount = 4
        tblAlignment.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        tblAlignment.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        tblAlignment.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        tblAlignment.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        tblAlignment.Controls.Add(btnLockNow, 0, 2)
        tblAlignment.Controls.Add(btnCancelCountdown, 1, 2)
        tblAlignment.Controls.Add(btnSettings, 2, 2)
        tblAlignment.Controls.Add(btnAbout, 3, 2)
        tblAlignment.Controls.Add(lblMachineLockTitle, 0, 0)
        tblAlignment.Controls.Add(lblTime, 0, 1)
        tblAlignment.Location = New Point(12, 12)
        tblAlignment.Name = "tblAlignment"
        tblAlignment.RowCount = 3
        tblAlignment.RowStyles.Add(New RowStyle())
        tblAlignment.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        tblAlignment.RowStyles.Add(New RowStyle(SizeType.Absolute, 40F))
        tblAlignment.Size = New Size(205, 124)
        tblAlignment.TabIndex = 0
        ' 
        ' btnLockNow
        ' 
        btnLockNow.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        btnLockNow.Image = My.Resources.Resources.sml_Lock
        btnLockNow.Location = New Point(3, 87)
        btnLockNow.Name = "btnLockNow"
        btnLockNow.Size = New Size(45, 34)
        btnLockNow.TabIndex = 0
        ToolTip1.SetToolTip(btnLockNow, "Lock Windows")
        btnLockNow.UseVisualStyleBackColor = True
        ' 
        ' btnCancelCountdown
        ' 
        btnCancelCountdown.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        btnCancelCountdown.Image = My.Resources.Resources.sml_Cancel
        btnCancelCountdown.Location = New Point(54, 87)
        btnCancelCountdown.Name = "btnCancelCountdown"
        btnCancelCountdown.Size = New Size(45, 34)
        btnCancelCountdown.TabIndex = 1
        ToolTip1.SetToolTip(btnCancelCountdown, "Cancel Countdown")
        btnCancelCountdown.UseVisualStyleBackColor = True
        ' 
        ' btnSettings
        ' 
        btnSettings.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        btnSettings.Image = My.Resources.Resources.sml_Settings
        btnSettings.Location = New Point(105, 87)
        btnSettings.Name = "btnSettings"
        btnSettings.Size = New Size(45, 34)
        btnSettings.TabIndex = 2
        ToolTip1.SetToolTip(btnSettings, "Settings")
        btnSettings.UseVisualStyleBackColor = True
        ' 
        ' btnAbout
        ' 
        btnAbout.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        btnAbout.Image = My.Resources.Resources.sml_About
        btnAbout.Location = New Point(156, 87)
        btnAbout.Name = "btnAbout"
        btnAbout.Size = New Size(46, 34)
        btnAbout.TabIndex = 3
        ToolTip1.SetToolTip(btnAbout, "About")
        btnAbout.UseVisualStyleBackColor = True
        ' 
        ' lblMachineLockTitle
        ' 
        lblMachineLockTitle.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblMachineLockTitle.AutoSize = True
        tblAlignment.SetColumnSpan(lblMachineLockTitle, 4)
        lblMachineLockTitle.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblMachineLockTitle.Location = New Point(3, 0)
        lblMachineLockTitle.Name = "lblMachineLockTitle"
        lblMachineLockTitle.Size = New Size(199, 19)
        lblMachineLockTitle.TabIndex = 4
        lblMachineLockTitle.Text = "Machine will lock in:"
        lblMachineLockTitle.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' lblTime
        ' 
        lblTime.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblTime.AutoSize = True
        tblAlignment.SetColumnSpan(lblTime, 4)
        lblTime.Font = New Font("Tahoma", 24F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblTime.Location = New Point(3, 19)
        lblTime.Name = "lblTime"
        lblTime.Size = New Size(199, 65)
        lblTime.TabIndex = 5
        lblTime.Text = "000"
        lblTime.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' tmrCountdown
        ' 
        tmrCountdown.Interval = 1000
        ' 
        ' frmMain
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(229, 148)
        Controls.Add(tblAlignment)
        Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmMain"
        SizeGripStyle = SizeGripStyle.Show
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        tblAlignment.ResumeLayout(False)
        tblAlignment.PerformLayout()
        ResumeLayout(False)
    End Sub
    Friend WithEvents tblAlignment As TableLayoutPanel
    Friend WithEvents btnLockNow As Button
    Friend WithEvents btnCancelCountdown As Button
    Friend WithEvents btnSettings As Button
    Friend WithEvents btnAbout As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblMachineLockTitle As Label
    Friend WithEvents lblTime As Label
    Friend WithEvents tmrCountdown As Timer
End Class
