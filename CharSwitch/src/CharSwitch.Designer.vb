<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CharSwitch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CharSwitch))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sonic = New System.Windows.Forms.ComboBox()
        Me.Tails = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Knuckles = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Amy = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Gamma = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Big = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tails2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Sonic2 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KnucklesBoss = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SonicBoss = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GammaBoss = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Sonic:"
        '
        'Sonic
        '
        Me.Sonic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sonic.FormattingEnabled = True
        Me.Sonic.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Sonic.Location = New System.Drawing.Point(98, 12)
        Me.Sonic.Name = "Sonic"
        Me.Sonic.Size = New System.Drawing.Size(121, 21)
        Me.Sonic.TabIndex = 2
        '
        'Tails
        '
        Me.Tails.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tails.FormattingEnabled = True
        Me.Tails.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Tails.Location = New System.Drawing.Point(98, 39)
        Me.Tails.Name = "Tails"
        Me.Tails.Size = New System.Drawing.Size(121, 21)
        Me.Tails.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tails:"
        '
        'Knuckles
        '
        Me.Knuckles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Knuckles.FormattingEnabled = True
        Me.Knuckles.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Knuckles.Location = New System.Drawing.Point(98, 66)
        Me.Knuckles.Name = "Knuckles"
        Me.Knuckles.Size = New System.Drawing.Size(121, 21)
        Me.Knuckles.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Knuckles:"
        '
        'Amy
        '
        Me.Amy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Amy.FormattingEnabled = True
        Me.Amy.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Amy.Location = New System.Drawing.Point(98, 93)
        Me.Amy.Name = "Amy"
        Me.Amy.Size = New System.Drawing.Size(121, 21)
        Me.Amy.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Amy:"
        '
        'Gamma
        '
        Me.Gamma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Gamma.FormattingEnabled = True
        Me.Gamma.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Gamma.Location = New System.Drawing.Point(98, 120)
        Me.Gamma.Name = "Gamma"
        Me.Gamma.Size = New System.Drawing.Size(121, 21)
        Me.Gamma.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Gamma:"
        '
        'Big
        '
        Me.Big.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Big.FormattingEnabled = True
        Me.Big.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Big.Location = New System.Drawing.Point(98, 147)
        Me.Big.Name = "Big"
        Me.Big.Size = New System.Drawing.Size(121, 21)
        Me.Big.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Big:"
        '
        'Tails2
        '
        Me.Tails2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tails2.FormattingEnabled = True
        Me.Tails2.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Tails2.Location = New System.Drawing.Point(98, 174)
        Me.Tails2.Name = "Tails2"
        Me.Tails2.Size = New System.Drawing.Size(121, 21)
        Me.Tails2.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "CPU Tails:"
        '
        'Sonic2
        '
        Me.Sonic2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sonic2.FormattingEnabled = True
        Me.Sonic2.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.Sonic2.Location = New System.Drawing.Point(98, 201)
        Me.Sonic2.Name = "Sonic2"
        Me.Sonic2.Size = New System.Drawing.Size(121, 21)
        Me.Sonic2.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "CPU Sonic:"
        '
        'KnucklesBoss
        '
        Me.KnucklesBoss.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KnucklesBoss.FormattingEnabled = True
        Me.KnucklesBoss.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.KnucklesBoss.Location = New System.Drawing.Point(98, 228)
        Me.KnucklesBoss.Name = "KnucklesBoss"
        Me.KnucklesBoss.Size = New System.Drawing.Size(121, 21)
        Me.KnucklesBoss.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Knuckles Boss:"
        '
        'SonicBoss
        '
        Me.SonicBoss.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SonicBoss.FormattingEnabled = True
        Me.SonicBoss.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.SonicBoss.Location = New System.Drawing.Point(98, 255)
        Me.SonicBoss.Name = "SonicBoss"
        Me.SonicBoss.Size = New System.Drawing.Size(121, 21)
        Me.SonicBoss.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Sonic Boss:"
        '
        'GammaBoss
        '
        Me.GammaBoss.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GammaBoss.FormattingEnabled = True
        Me.GammaBoss.Items.AddRange(New Object() {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big"})
        Me.GammaBoss.Location = New System.Drawing.Point(98, 282)
        Me.GammaBoss.Name = "GammaBoss"
        Me.GammaBoss.Size = New System.Drawing.Size(121, 21)
        Me.GammaBoss.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Gamma Boss:"
        '
        'CharSwitch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(253, 323)
        Me.Controls.Add(Me.GammaBoss)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.SonicBoss)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KnucklesBoss)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Sonic2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Tails2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Big)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Gamma)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Amy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Knuckles)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Tails)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Sonic)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CharSwitch"
        Me.ShowIcon = False
        Me.Text = "Character Switch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Sonic As System.Windows.Forms.ComboBox
    Friend WithEvents Tails As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Knuckles As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Amy As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Gamma As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Big As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tails2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Sonic2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KnucklesBoss As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SonicBoss As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GammaBoss As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
