<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D3589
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B1DTV1writeBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B2DTV1writeBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B3DTV1writeBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L2DTV1writeBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.B1DTV2writeBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.B2DTV2writeBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.B3DTV2writeBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SCR2writeBox = New System.Windows.Forms.TextBox()
        Me.cmdAdvancedSettings = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "B1DTV1"
        '
        'B1DTV1writeBox
        '
        Me.B1DTV1writeBox.Location = New System.Drawing.Point(98, 15)
        Me.B1DTV1writeBox.Name = "B1DTV1writeBox"
        Me.B1DTV1writeBox.Size = New System.Drawing.Size(50, 22)
        Me.B1DTV1writeBox.TabIndex = 1
        Me.B1DTV1writeBox.Text = "00"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "B2DTV1"
        '
        'B2DTV1writeBox
        '
        Me.B2DTV1writeBox.Location = New System.Drawing.Point(98, 47)
        Me.B2DTV1writeBox.Name = "B2DTV1writeBox"
        Me.B2DTV1writeBox.Size = New System.Drawing.Size(50, 22)
        Me.B2DTV1writeBox.TabIndex = 3
        Me.B2DTV1writeBox.Text = "00"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "B3DTV1"
        '
        'B3DTV1writeBox
        '
        Me.B3DTV1writeBox.Location = New System.Drawing.Point(98, 79)
        Me.B3DTV1writeBox.Name = "B3DTV1writeBox"
        Me.B3DTV1writeBox.Size = New System.Drawing.Size(50, 22)
        Me.B3DTV1writeBox.TabIndex = 5
        Me.B3DTV1writeBox.Text = "00"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "L2DTV1"
        '
        'L2DTV1writeBox
        '
        Me.L2DTV1writeBox.Location = New System.Drawing.Point(98, 111)
        Me.L2DTV1writeBox.Name = "L2DTV1writeBox"
        Me.L2DTV1writeBox.Size = New System.Drawing.Size(50, 22)
        Me.L2DTV1writeBox.TabIndex = 7
        Me.L2DTV1writeBox.Text = "00"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "B1DTV2"
        '
        'B1DTV2writeBox
        '
        Me.B1DTV2writeBox.Location = New System.Drawing.Point(98, 143)
        Me.B1DTV2writeBox.Name = "B1DTV2writeBox"
        Me.B1DTV2writeBox.Size = New System.Drawing.Size(50, 22)
        Me.B1DTV2writeBox.TabIndex = 9
        Me.B1DTV2writeBox.Text = "00"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "B2DTV2"
        '
        'B2DTV2writeBox
        '
        Me.B2DTV2writeBox.Location = New System.Drawing.Point(98, 175)
        Me.B2DTV2writeBox.Name = "B2DTV2writeBox"
        Me.B2DTV2writeBox.Size = New System.Drawing.Size(50, 22)
        Me.B2DTV2writeBox.TabIndex = 11
        Me.B2DTV2writeBox.Text = "00"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "B3DTV2"
        '
        'B3DTV2writeBox
        '
        Me.B3DTV2writeBox.Location = New System.Drawing.Point(98, 207)
        Me.B3DTV2writeBox.Name = "B3DTV2writeBox"
        Me.B3DTV2writeBox.Size = New System.Drawing.Size(50, 22)
        Me.B3DTV2writeBox.TabIndex = 13
        Me.B3DTV2writeBox.Text = "00"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "SCR2"
        '
        'SCR2writeBox
        '
        Me.SCR2writeBox.Location = New System.Drawing.Point(98, 239)
        Me.SCR2writeBox.Name = "SCR2writeBox"
        Me.SCR2writeBox.Size = New System.Drawing.Size(50, 22)
        Me.SCR2writeBox.TabIndex = 15
        Me.SCR2writeBox.Text = "00"
        '
        'cmdAdvancedSettings
        '
        Me.cmdAdvancedSettings.Location = New System.Drawing.Point(12, 279)
        Me.cmdAdvancedSettings.Name = "cmdAdvancedSettings"
        Me.cmdAdvancedSettings.Size = New System.Drawing.Size(136, 32)
        Me.cmdAdvancedSettings.TabIndex = 16
        Me.cmdAdvancedSettings.Text = "Advanced Settings"
        Me.cmdAdvancedSettings.UseVisualStyleBackColor = True
        '
        'D3589
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(164, 326)
        Me.Controls.Add(Me.cmdAdvancedSettings)
        Me.Controls.Add(Me.B1DTV1writeBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.B2DTV1writeBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B3DTV1writeBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.L2DTV1writeBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.B1DTV2writeBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B2DTV2writeBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.B3DTV2writeBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SCR2writeBox)
        Me.Controls.Add(Me.Label8)
        Me.Name = "D3589"
        Me.Text = "DC1558A"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents B1DTV1writeBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents B2DTV1writeBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents B3DTV1writeBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents L2DTV1writeBox As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents B1DTV2writeBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents B2DTV2writeBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents B3DTV2writeBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents SCR2writeBox As TextBox
    Friend WithEvents cmdAdvancedSettings As Button
End Class
