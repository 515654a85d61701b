<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.bClick = New System.Windows.Forms.Button()
        Me.l1 = New System.Windows.Forms.Label()
        Me.bPu01 = New System.Windows.Forms.Button()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.bPu02 = New System.Windows.Forms.Button()
        Me.bPu03 = New System.Windows.Forms.Button()
        Me.tXpps = New System.Windows.Forms.Timer(Me.components)
        Me.l4 = New System.Windows.Forms.Label()
        Me.bPu04 = New System.Windows.Forms.Button()
        Me.llWeb = New System.Windows.Forms.LinkLabel()
        Me.lWeb = New System.Windows.Forms.Label()
        Me.l5 = New System.Windows.Forms.Label()
        Me.bPu05 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'bClick
        '
        Me.bClick.Location = New System.Drawing.Point(13, 13)
        Me.bClick.Name = "bClick"
        Me.bClick.Size = New System.Drawing.Size(160, 223)
        Me.bClick.TabIndex = 0
        Me.bClick.Text = "0"
        Me.bClick.UseVisualStyleBackColor = True
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(211, 13)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(60, 13)
        Me.l1.TabIndex = 1
        Me.l1.Text = "Power-ups:"
        '
        'bPu01
        '
        Me.bPu01.Enabled = False
        Me.bPu01.Location = New System.Drawing.Point(179, 42)
        Me.bPu01.Name = "bPu01"
        Me.bPu01.Size = New System.Drawing.Size(134, 23)
        Me.bPu01.TabIndex = 2
        Me.bPu01.Text = "Click once for 2 points"
        Me.bPu01.UseVisualStyleBackColor = True
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.Location = New System.Drawing.Point(181, 26)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(59, 13)
        Me.l2.TabIndex = 3
        Me.l2.Text = "100 points:"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.Location = New System.Drawing.Point(181, 68)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(59, 13)
        Me.l3.TabIndex = 4
        Me.l3.Text = "250 points:"
        '
        'bPu02
        '
        Me.bPu02.Enabled = False
        Me.bPu02.Location = New System.Drawing.Point(179, 84)
        Me.bPu02.Name = "bPu02"
        Me.bPu02.Size = New System.Drawing.Size(134, 23)
        Me.bPu02.TabIndex = 5
        Me.bPu02.Text = "Click once for 4 points"
        Me.bPu02.UseVisualStyleBackColor = True
        '
        'bPu03
        '
        Me.bPu03.Enabled = False
        Me.bPu03.Location = New System.Drawing.Point(179, 113)
        Me.bPu03.Name = "bPu03"
        Me.bPu03.Size = New System.Drawing.Size(134, 23)
        Me.bPu03.TabIndex = 6
        Me.bPu03.Text = "1 point per second"
        Me.bPu03.UseVisualStyleBackColor = True
        '
        'tXpps
        '
        Me.tXpps.Interval = 1000
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.Location = New System.Drawing.Point(181, 139)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(59, 13)
        Me.l4.TabIndex = 7
        Me.l4.Text = "500 points:"
        '
        'bPu04
        '
        Me.bPu04.Enabled = False
        Me.bPu04.Location = New System.Drawing.Point(179, 155)
        Me.bPu04.Name = "bPu04"
        Me.bPu04.Size = New System.Drawing.Size(134, 23)
        Me.bPu04.TabIndex = 8
        Me.bPu04.Text = "5 points per second"
        Me.bPu04.UseVisualStyleBackColor = True
        '
        'llWeb
        '
        Me.llWeb.AutoSize = True
        Me.llWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.llWeb.Location = New System.Drawing.Point(297, 239)
        Me.llWeb.Name = "llWeb"
        Me.llWeb.Size = New System.Drawing.Size(29, 13)
        Me.llWeb.TabIndex = 9
        Me.llWeb.TabStop = True
        Me.llWeb.Text = "ZPG"
        '
        'lWeb
        '
        Me.lWeb.AutoSize = True
        Me.lWeb.Location = New System.Drawing.Point(180, 239)
        Me.lWeb.Name = "lWeb"
        Me.lWeb.Size = New System.Drawing.Size(114, 13)
        Me.lWeb.TabIndex = 10
        Me.lWeb.Text = "Find more games here:"
        '
        'l5
        '
        Me.l5.AutoSize = True
        Me.l5.Location = New System.Drawing.Point(181, 181)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(65, 13)
        Me.l5.TabIndex = 11
        Me.l5.Text = "1000 points:"
        '
        'bPu05
        '
        Me.bPu05.Enabled = False
        Me.bPu05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPu05.Location = New System.Drawing.Point(179, 198)
        Me.bPu05.Name = "bPu05"
        Me.bPu05.Size = New System.Drawing.Size(134, 23)
        Me.bPu05.TabIndex = 12
        Me.bPu05.Text = "Win!"
        Me.bPu05.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 239)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "No anti-cheat yet!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 261)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bPu05)
        Me.Controls.Add(Me.l5)
        Me.Controls.Add(Me.lWeb)
        Me.Controls.Add(Me.llWeb)
        Me.Controls.Add(Me.bPu04)
        Me.Controls.Add(Me.l4)
        Me.Controls.Add(Me.bPu03)
        Me.Controls.Add(Me.bPu02)
        Me.Controls.Add(Me.l3)
        Me.Controls.Add(Me.l2)
        Me.Controls.Add(Me.bPu01)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.bClick)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Click forever Demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bClick As Button
    Friend WithEvents l1 As Label
    Friend WithEvents bPu01 As Button
    Friend WithEvents l2 As Label
    Friend WithEvents l3 As Label
    Friend WithEvents bPu02 As Button
    Friend WithEvents bPu03 As Button
    Friend WithEvents tXpps As Timer
    Friend WithEvents l4 As Label
    Friend WithEvents bPu04 As Button
    Friend WithEvents llWeb As LinkLabel
    Friend WithEvents lWeb As Label
    Friend WithEvents l5 As Label
    Friend WithEvents bPu05 As Button
    Friend WithEvents Label1 As Label
End Class
