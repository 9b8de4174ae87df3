<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FullScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FSClose = New System.Windows.Forms.Button
        Me.btnos = New System.Windows.Forms.Button
        Me.btncenter = New System.Windows.Forms.Button
        Me.btnStr = New System.Windows.Forms.Button
        Me.pbfs = New System.Windows.Forms.PictureBox
        CType(Me.pbfs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FSClose
        '
        Me.FSClose.BackColor = System.Drawing.Color.Transparent
        Me.FSClose.BackgroundImage = My.Resources.Resources.Close
        Me.FSClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FSClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FSClose.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FSClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FSClose.Location = New System.Drawing.Point(0, 0)
        Me.FSClose.Name = "FSClose"
        Me.FSClose.Size = New System.Drawing.Size(60, 26)
        Me.FSClose.TabIndex = 4
        Me.FSClose.UseVisualStyleBackColor = False
        '
        'btnos
        '
        Me.btnos.BackColor = System.Drawing.Color.Transparent
        Me.btnos.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnos.Location = New System.Drawing.Point(12, 146)
        Me.btnos.Name = "btnos"
        Me.btnos.Size = New System.Drawing.Size(102, 30)
        Me.btnos.TabIndex = 3
        Me.btnos.Text = "Orignal size"
        Me.btnos.UseVisualStyleBackColor = False
        '
        'btncenter
        '
        Me.btncenter.BackColor = System.Drawing.Color.Transparent
        Me.btncenter.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btncenter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btncenter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btncenter.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncenter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btncenter.Location = New System.Drawing.Point(12, 110)
        Me.btncenter.Name = "btncenter"
        Me.btncenter.Size = New System.Drawing.Size(102, 30)
        Me.btncenter.TabIndex = 2
        Me.btncenter.Text = "Center"
        Me.btncenter.UseVisualStyleBackColor = False
        '
        'btnStr
        '
        Me.btnStr.BackColor = System.Drawing.Color.Transparent
        Me.btnStr.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnStr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStr.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStr.Location = New System.Drawing.Point(12, 74)
        Me.btnStr.Name = "btnStr"
        Me.btnStr.Size = New System.Drawing.Size(102, 30)
        Me.btnStr.TabIndex = 1
        Me.btnStr.Text = "Stretch"
        Me.btnStr.UseVisualStyleBackColor = False
        '
        'pbfs
        '
        Me.pbfs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbfs.ErrorImage = My.Resources.Resources.s1
        Me.pbfs.Location = New System.Drawing.Point(0, 0)
        Me.pbfs.Name = "pbfs"
        Me.pbfs.Size = New System.Drawing.Size(785, 507)
        Me.pbfs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbfs.TabIndex = 0
        Me.pbfs.TabStop = False
        '
        'FullScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(785, 507)
        Me.Controls.Add(Me.FSClose)
        Me.Controls.Add(Me.btnos)
        Me.Controls.Add(Me.btncenter)
        Me.Controls.Add(Me.btnStr)
        Me.Controls.Add(Me.pbfs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FullScreen"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FullScreen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pbfs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbfs As System.Windows.Forms.PictureBox
    Friend WithEvents btnStr As System.Windows.Forms.Button
    Friend WithEvents btncenter As System.Windows.Forms.Button
    Friend WithEvents btnos As System.Windows.Forms.Button
    Friend WithEvents FSClose As System.Windows.Forms.Button
End Class
