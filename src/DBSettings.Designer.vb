<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DBSettings))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.database_i = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.port_i = New System.Windows.Forms.TextBox()
        Me.password_i = New System.Windows.Forms.TextBox()
        Me.username_i = New System.Windows.Forms.TextBox()
        Me.hostname_i = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(264, 116)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'database_i
        '
        Me.database_i.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "database_ix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.database_i.Location = New System.Drawing.Point(95, 90)
        Me.database_i.Name = "database_i"
        Me.database_i.Size = New System.Drawing.Size(244, 20)
        Me.database_i.TabIndex = 5
        Me.database_i.Text = My.MySettings.Default.database_ix
        Me.database_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "hostname"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "username"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "password"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "database name"
        '
        'port_i
        '
        Me.port_i.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "port_ix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.port_i.Location = New System.Drawing.Point(283, 12)
        Me.port_i.Name = "port_i"
        Me.port_i.Size = New System.Drawing.Size(56, 20)
        Me.port_i.TabIndex = 4
        Me.port_i.Text = My.MySettings.Default.port_ix
        Me.port_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'password_i
        '
        Me.password_i.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "password_ix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.password_i.Location = New System.Drawing.Point(95, 64)
        Me.password_i.Name = "password_i"
        Me.password_i.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password_i.Size = New System.Drawing.Size(244, 20)
        Me.password_i.TabIndex = 3
        Me.password_i.Text = My.MySettings.Default.password_ix
        Me.password_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'username_i
        '
        Me.username_i.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "username_ix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.username_i.Location = New System.Drawing.Point(95, 38)
        Me.username_i.Name = "username_i"
        Me.username_i.Size = New System.Drawing.Size(244, 20)
        Me.username_i.TabIndex = 2
        Me.username_i.Text = My.MySettings.Default.username_ix
        Me.username_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hostname_i
        '
        Me.hostname_i.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "hostname_ix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hostname_i.Location = New System.Drawing.Point(95, 12)
        Me.hostname_i.Name = "hostname_i"
        Me.hostname_i.Size = New System.Drawing.Size(182, 20)
        Me.hostname_i.TabIndex = 1
        Me.hostname_i.Text = My.MySettings.Default.hostname_ix
        Me.hostname_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DBSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 149)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.database_i)
        Me.Controls.Add(Me.port_i)
        Me.Controls.Add(Me.password_i)
        Me.Controls.Add(Me.username_i)
        Me.Controls.Add(Me.hostname_i)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DBSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DBSettings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents hostname_i As TextBox
    Friend WithEvents username_i As TextBox
    Friend WithEvents password_i As TextBox
    Friend WithEvents port_i As TextBox
    Friend WithEvents database_i As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
