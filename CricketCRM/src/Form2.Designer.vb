<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.user1 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.user2 = New System.Windows.Forms.Label()
        Me.user3 = New System.Windows.Forms.Label()
        Me.user4 = New System.Windows.Forms.Label()
        Me.user5 = New System.Windows.Forms.Label()
        Me.user6 = New System.Windows.Forms.Label()
        Me.user7 = New System.Windows.Forms.Label()
        Me.user8 = New System.Windows.Forms.Label()
        Me.user9 = New System.Windows.Forms.Label()
        Me.user10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.customCheck = New System.Windows.Forms.CheckBox()
        Me.callbackopt = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.MapSearch = New System.Windows.Forms.ComboBox()
        Me.savepam = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(185, 158)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox21.MaxLength = 12
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(126, 22)
        Me.TextBox21.TabIndex = 5
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(186, 68)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox18.MaxLength = 12
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(125, 22)
        Me.TextBox18.TabIndex = 2
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(186, 38)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox17.MaxLength = 12
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(125, 22)
        Me.TextBox17.TabIndex = 1
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(185, 309)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox26.MaxLength = 12
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(126, 22)
        Me.TextBox26.TabIndex = 10
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(186, 279)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox25.MaxLength = 12
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(125, 22)
        Me.TextBox25.TabIndex = 9
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(185, 128)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox20.MaxLength = 12
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(126, 22)
        Me.TextBox20.TabIndex = 4
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(186, 249)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox24.MaxLength = 12
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(125, 22)
        Me.TextBox24.TabIndex = 8
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(186, 219)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox23.MaxLength = 12
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(125, 22)
        Me.TextBox23.TabIndex = 7
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(186, 188)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox22.MaxLength = 12
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(125, 22)
        Me.TextBox22.TabIndex = 6
        '
        'user1
        '
        Me.user1.BackColor = System.Drawing.SystemColors.Control
        Me.user1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user1.Location = New System.Drawing.Point(60, 40)
        Me.user1.Name = "user1"
        Me.user1.Size = New System.Drawing.Size(119, 17)
        Me.user1.TabIndex = 80
        Me.user1.Text = "User1:"
        Me.user1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(185, 98)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox19.MaxLength = 12
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(126, 22)
        Me.TextBox19.TabIndex = 3
        '
        'user2
        '
        Me.user2.BackColor = System.Drawing.SystemColors.Control
        Me.user2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user2.Location = New System.Drawing.Point(60, 70)
        Me.user2.Name = "user2"
        Me.user2.Size = New System.Drawing.Size(119, 17)
        Me.user2.TabIndex = 79
        Me.user2.Text = "User2:"
        Me.user2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user3
        '
        Me.user3.BackColor = System.Drawing.SystemColors.Control
        Me.user3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user3.Location = New System.Drawing.Point(60, 100)
        Me.user3.Name = "user3"
        Me.user3.Size = New System.Drawing.Size(118, 17)
        Me.user3.TabIndex = 81
        Me.user3.Text = "User3:"
        Me.user3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user4
        '
        Me.user4.BackColor = System.Drawing.SystemColors.Control
        Me.user4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user4.Location = New System.Drawing.Point(60, 130)
        Me.user4.Name = "user4"
        Me.user4.Size = New System.Drawing.Size(118, 17)
        Me.user4.TabIndex = 82
        Me.user4.Text = "User4:"
        Me.user4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user5
        '
        Me.user5.BackColor = System.Drawing.SystemColors.Control
        Me.user5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user5.Location = New System.Drawing.Point(60, 158)
        Me.user5.Name = "user5"
        Me.user5.Size = New System.Drawing.Size(118, 17)
        Me.user5.TabIndex = 83
        Me.user5.Text = "User5:"
        Me.user5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user6
        '
        Me.user6.BackColor = System.Drawing.SystemColors.Control
        Me.user6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user6.Location = New System.Drawing.Point(64, 188)
        Me.user6.Name = "user6"
        Me.user6.Size = New System.Drawing.Size(114, 17)
        Me.user6.TabIndex = 85
        Me.user6.Text = "User6:"
        Me.user6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user7
        '
        Me.user7.BackColor = System.Drawing.SystemColors.Control
        Me.user7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user7.Location = New System.Drawing.Point(64, 219)
        Me.user7.Name = "user7"
        Me.user7.Size = New System.Drawing.Size(114, 17)
        Me.user7.TabIndex = 84
        Me.user7.Text = "User7:"
        Me.user7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user8
        '
        Me.user8.BackColor = System.Drawing.SystemColors.Control
        Me.user8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user8.Location = New System.Drawing.Point(64, 249)
        Me.user8.Name = "user8"
        Me.user8.Size = New System.Drawing.Size(114, 17)
        Me.user8.TabIndex = 86
        Me.user8.Text = "User8:"
        Me.user8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user9
        '
        Me.user9.BackColor = System.Drawing.SystemColors.Control
        Me.user9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user9.Location = New System.Drawing.Point(64, 281)
        Me.user9.Name = "user9"
        Me.user9.Size = New System.Drawing.Size(114, 17)
        Me.user9.TabIndex = 87
        Me.user9.Text = "User9:"
        Me.user9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'user10
        '
        Me.user10.BackColor = System.Drawing.SystemColors.Control
        Me.user10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user10.Location = New System.Drawing.Point(65, 311)
        Me.user10.Name = "user10"
        Me.user10.Size = New System.Drawing.Size(114, 17)
        Me.user10.TabIndex = 88
        Me.user10.Text = "User10:"
        Me.user10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(292, 436)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 29)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(23, 436)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(156, 29)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'customCheck
        '
        Me.customCheck.AutoSize = True
        Me.customCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customCheck.Location = New System.Drawing.Point(535, 256)
        Me.customCheck.Name = "customCheck"
        Me.customCheck.Size = New System.Drawing.Size(156, 20)
        Me.customCheck.TabIndex = 133
        Me.customCheck.Text = "Show Custom Fields"
        Me.customCheck.UseVisualStyleBackColor = True
        '
        'callbackopt
        '
        Me.callbackopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.callbackopt.FormattingEnabled = True
        Me.callbackopt.Items.AddRange(New Object() {"OFF", "15 Min"})
        Me.callbackopt.Location = New System.Drawing.Point(208, 441)
        Me.callbackopt.Name = "callbackopt"
        Me.callbackopt.Size = New System.Drawing.Size(55, 24)
        Me.callbackopt.TabIndex = 134
        Me.callbackopt.Text = "OFF"
        Me.callbackopt.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(103, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(324, 17)
        Me.Label2.TabIndex = 136
        Me.Label2.Text = "Captions:     Custom User Fields   Database Fields"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(317, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 17)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "= User1"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(317, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 17)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "= User2"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(317, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 17)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "= User3"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(317, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 17)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "= User4"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(317, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 17)
        Me.Label6.TabIndex = 141
        Me.Label6.Text = "= User5"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(319, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 17)
        Me.Label7.TabIndex = 143
        Me.Label7.Text = "= User6"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(317, 219)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 17)
        Me.Label8.TabIndex = 142
        Me.Label8.Text = "= User7"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(317, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 17)
        Me.Label9.TabIndex = 144
        Me.Label9.Text = "= User8"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(317, 281)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 17)
        Me.Label10.TabIndex = 145
        Me.Label10.Text = "= User9"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(317, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 17)
        Me.Label11.TabIndex = 146
        Me.Label11.Text = "= User10"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label30.Location = New System.Drawing.Point(163, 378)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(154, 16)
        Me.Label30.TabIndex = 148
        Me.Label30.Text = "Look Up Location Using:"
        '
        'MapSearch
        '
        Me.MapSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MapSearch.FormattingEnabled = True
        Me.MapSearch.Items.AddRange(New Object() {"", "Google Maps", "Zillow Maps"})
        Me.MapSearch.Location = New System.Drawing.Point(166, 397)
        Me.MapSearch.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MapSearch.Name = "MapSearch"
        Me.MapSearch.Size = New System.Drawing.Size(145, 24)
        Me.MapSearch.TabIndex = 147
        '
        'savepam
        '
        Me.savepam.AutoSize = True
        Me.savepam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savepam.Location = New System.Drawing.Point(153, 347)
        Me.savepam.Name = "savepam"
        Me.savepam.Size = New System.Drawing.Size(196, 20)
        Me.savepam.TabIndex = 149
        Me.savepam.Text = "Auto Save PAM Button Click."
        Me.savepam.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 477)
        Me.Controls.Add(Me.savepam)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.MapSearch)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.callbackopt)
        Me.Controls.Add(Me.customCheck)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.user1)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.user2)
        Me.Controls.Add(Me.user3)
        Me.Controls.Add(Me.user4)
        Me.Controls.Add(Me.user5)
        Me.Controls.Add(Me.user6)
        Me.Controls.Add(Me.user7)
        Me.Controls.Add(Me.user8)
        Me.Controls.Add(Me.user9)
        Me.Controls.Add(Me.user10)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents user1 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents user2 As System.Windows.Forms.Label
    Friend WithEvents user3 As System.Windows.Forms.Label
    Friend WithEvents user4 As System.Windows.Forms.Label
    Friend WithEvents user5 As System.Windows.Forms.Label
    Friend WithEvents user6 As System.Windows.Forms.Label
    Friend WithEvents user7 As System.Windows.Forms.Label
    Friend WithEvents user8 As System.Windows.Forms.Label
    Friend WithEvents user9 As System.Windows.Forms.Label
    Friend WithEvents user10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents customCheck As System.Windows.Forms.CheckBox
    Friend WithEvents callbackopt As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents MapSearch As System.Windows.Forms.ComboBox
    Friend WithEvents savepam As System.Windows.Forms.CheckBox
End Class
