<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.Main_Settings_Tab = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Startup_Update_Check_No = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Startup_Update_Check_Yes = New System.Windows.Forms.RadioButton
        Me.Design_Tab = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Theme_Nano = New System.Windows.Forms.RadioButton
        Me.Theme_Metro = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Main_Settings_Tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Design_Tab.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main_Settings_Tab
        '
        Me.Main_Settings_Tab.Controls.Add(Me.TabPage1)
        Me.Main_Settings_Tab.Controls.Add(Me.Design_Tab)
        Me.Main_Settings_Tab.Location = New System.Drawing.Point(13, 13)
        Me.Main_Settings_Tab.Margin = New System.Windows.Forms.Padding(4)
        Me.Main_Settings_Tab.Name = "Main_Settings_Tab"
        Me.Main_Settings_Tab.SelectedIndex = 0
        Me.Main_Settings_Tab.Size = New System.Drawing.Size(301, 185)
        Me.Main_Settings_Tab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Startup_Update_Check_No)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Startup_Update_Check_Yes)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(293, 153)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main Settings"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(23, 84)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(238, 31)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 118)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(272, 19)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "More coming soon as program develops."
        '
        'Startup_Update_Check_No
        '
        Me.Startup_Update_Check_No.AutoSize = True
        Me.Startup_Update_Check_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Startup_Update_Check_No.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Startup_Update_Check_No.Location = New System.Drawing.Point(87, 55)
        Me.Startup_Update_Check_No.Margin = New System.Windows.Forms.Padding(4)
        Me.Startup_Update_Check_No.Name = "Startup_Update_Check_No"
        Me.Startup_Update_Check_No.Size = New System.Drawing.Size(60, 21)
        Me.Startup_Update_Check_No.TabIndex = 2
        Me.Startup_Update_Check_No.TabStop = True
        Me.Startup_Update_Check_No.Text = "Nope!"
        Me.Startup_Update_Check_No.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Startup Update Check"
        '
        'Startup_Update_Check_Yes
        '
        Me.Startup_Update_Check_Yes.AutoSize = True
        Me.Startup_Update_Check_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Startup_Update_Check_Yes.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Startup_Update_Check_Yes.Location = New System.Drawing.Point(21, 55)
        Me.Startup_Update_Check_Yes.Margin = New System.Windows.Forms.Padding(4)
        Me.Startup_Update_Check_Yes.Name = "Startup_Update_Check_Yes"
        Me.Startup_Update_Check_Yes.Size = New System.Drawing.Size(57, 21)
        Me.Startup_Update_Check_Yes.TabIndex = 0
        Me.Startup_Update_Check_Yes.TabStop = True
        Me.Startup_Update_Check_Yes.Text = "Yeah!"
        Me.Startup_Update_Check_Yes.UseVisualStyleBackColor = True
        '
        'Design_Tab
        '
        Me.Design_Tab.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Design_Tab.Controls.Add(Me.Label4)
        Me.Design_Tab.Controls.Add(Me.Button4)
        Me.Design_Tab.Controls.Add(Me.Theme_Nano)
        Me.Design_Tab.Controls.Add(Me.Theme_Metro)
        Me.Design_Tab.Controls.Add(Me.Label3)
        Me.Design_Tab.Location = New System.Drawing.Point(4, 28)
        Me.Design_Tab.Margin = New System.Windows.Forms.Padding(4)
        Me.Design_Tab.Name = "Design_Tab"
        Me.Design_Tab.Padding = New System.Windows.Forms.Padding(4)
        Me.Design_Tab.Size = New System.Drawing.Size(293, 153)
        Me.Design_Tab.TabIndex = 3
        Me.Design_Tab.Text = "Design"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 19)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "More coming soon as program develops."
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(21, 85)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(230, 29)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Theme_Nano
        '
        Me.Theme_Nano.AutoSize = True
        Me.Theme_Nano.Location = New System.Drawing.Point(142, 54)
        Me.Theme_Nano.Name = "Theme_Nano"
        Me.Theme_Nano.Size = New System.Drawing.Size(109, 23)
        Me.Theme_Nano.TabIndex = 2
        Me.Theme_Nano.TabStop = True
        Me.Theme_Nano.Text = "Nano Theme"
        Me.Theme_Nano.UseVisualStyleBackColor = True
        '
        'Theme_Metro
        '
        Me.Theme_Metro.AutoSize = True
        Me.Theme_Metro.Location = New System.Drawing.Point(21, 54)
        Me.Theme_Metro.Name = "Theme_Metro"
        Me.Theme_Metro.Size = New System.Drawing.Size(114, 23)
        Me.Theme_Metro.TabIndex = 1
        Me.Theme_Metro.TabStop = True
        Me.Theme_Metro.Text = "Metro Theme"
        Me.Theme_Metro.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Select Theme to use"
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(327, 215)
        Me.Controls.Add(Me.Main_Settings_Tab)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settings"
        Me.Text = "Settings"
        Me.Main_Settings_Tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Design_Tab.ResumeLayout(False)
        Me.Design_Tab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Main_Settings_Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Startup_Update_Check_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents Design_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Startup_Update_Check_No As System.Windows.Forms.RadioButton
    Friend WithEvents Theme_Nano As System.Windows.Forms.RadioButton
    Friend WithEvents Theme_Metro As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
