<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Greating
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
        Me.components = New System.ComponentModel.Container
        Me.tmrGreating = New System.Windows.Forms.Timer(Me.components)
        Me.FadingIN = New System.Windows.Forms.Timer(Me.components)
        Me.FadingOut = New System.Windows.Forms.Timer(Me.components)
        Me.PBorder = New System.Windows.Forms.Panel
        Me.DUDGreating = New System.Windows.Forms.DomainUpDown
        Me.btnGreating = New System.Windows.Forms.Button
        Me.PBorder.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrGreating
        '
        Me.tmrGreating.Interval = 1
        '
        'FadingIN
        '
        Me.FadingIN.Enabled = True
        Me.FadingIN.Interval = 40
        '
        'FadingOut
        '
        Me.FadingOut.Interval = 250
        '
        'PBorder
        '
        Me.PBorder.BackColor = System.Drawing.Color.Transparent
        Me.PBorder.BackgroundImage = My.Resources.Resources.MainLOGO
        Me.PBorder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBorder.Controls.Add(Me.DUDGreating)
        Me.PBorder.Controls.Add(Me.btnGreating)
        Me.PBorder.Location = New System.Drawing.Point(-2, -1)
        Me.PBorder.Name = "PBorder"
        Me.PBorder.Size = New System.Drawing.Size(843, 619)
        Me.PBorder.TabIndex = 65
        '
        'DUDGreating
        '
        Me.DUDGreating.Location = New System.Drawing.Point(647, 149)
        Me.DUDGreating.Name = "DUDGreating"
        Me.DUDGreating.Size = New System.Drawing.Size(29, 20)
        Me.DUDGreating.TabIndex = 1
        Me.DUDGreating.Visible = False
        '
        'btnGreating
        '
        Me.btnGreating.BackColor = System.Drawing.Color.Transparent
        Me.btnGreating.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnGreating.FlatAppearance.BorderSize = 12
        Me.btnGreating.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnGreating.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGreating.Font = New System.Drawing.Font("Segoe UI", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGreating.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGreating.Location = New System.Drawing.Point(576, 521)
        Me.btnGreating.Name = "btnGreating"
        Me.btnGreating.Size = New System.Drawing.Size(242, 59)
        Me.btnGreating.TabIndex = 0
        Me.btnGreating.Text = "Enter"
        Me.btnGreating.UseVisualStyleBackColor = False
        '
        'Greating
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(837, 619)
        Me.Controls.Add(Me.PBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Greating"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Greating"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.WhiteSmoke
        Me.PBorder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBorder As System.Windows.Forms.Panel
    Friend WithEvents DUDGreating As System.Windows.Forms.DomainUpDown
    Friend WithEvents btnGreating As System.Windows.Forms.Button
    Friend WithEvents tmrGreating As System.Windows.Forms.Timer
    Friend WithEvents FadingIN As System.Windows.Forms.Timer
    Friend WithEvents FadingOut As System.Windows.Forms.Timer
End Class
