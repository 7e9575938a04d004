<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaggerCalc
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim lblStagger As System.Windows.Forms.Label
        Dim lblRightRear As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Rectangle1 As System.Windows.Forms.Button
        Dim Rectangle2 As System.Windows.Forms.Button
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaggerCalc))
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.tbRadius = New System.Windows.Forms.TextBox()
        Me.tbTireCirc = New System.Windows.Forms.TextBox()
        Me.tbBanking = New System.Windows.Forms.TextBox()
        Me.tbTrackWidth = New System.Windows.Forms.TextBox()
        Me.tbStagger = New System.Windows.Forms.TextBox()
        Me.cbFileNames = New System.Windows.Forms.ComboBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.tbTireCircOutside = New System.Windows.Forms.TextBox()
        Me.lblUnits1 = New System.Windows.Forms.Label()
        Me.lblUnits2 = New System.Windows.Forms.Label()
        Me.lblUnits3 = New System.Windows.Forms.Label()
        Me.lblUnits4 = New System.Windows.Forms.Label()
        Me.lblUnits5 = New System.Windows.Forms.Label()
        Me.lblUnits6 = New System.Windows.Forms.Label()
        Me.tbComments = New System.Windows.Forms.TextBox()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        lblStagger = New System.Windows.Forms.Label()
        lblRightRear = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Rectangle1 = New System.Windows.Forms.Button()
        Rectangle2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Enabled = False
        Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label1.Location = New System.Drawing.Point(20, 79)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(175, 16)
        Label1.TabIndex = 2
        Label1.Text = "Turning radius (inside tire)"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Enabled = False
        Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label2.Location = New System.Drawing.Point(20, 155)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(180, 16)
        Label2.TabIndex = 4
        Label2.Text = "Tire Circumference (inside)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Enabled = False
        Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label3.Location = New System.Drawing.Point(20, 307)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(99, 16)
        Label3.TabIndex = 6
        Label3.Text = "Track Banking"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Enabled = False
        Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label4.Location = New System.Drawing.Point(20, 231)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(118, 16)
        Label4.TabIndex = 8
        Label4.Text = "Rear Track Width"
        '
        'lblStagger
        '
        lblStagger.AutoSize = True
        lblStagger.BackColor = System.Drawing.Color.LightBlue
        lblStagger.Enabled = False
        lblStagger.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        lblStagger.Location = New System.Drawing.Point(271, 231)
        lblStagger.Name = "lblStagger"
        lblStagger.Size = New System.Drawing.Size(58, 16)
        lblStagger.TabIndex = 10
        lblStagger.Text = "Stagger"
        '
        'lblRightRear
        '
        lblRightRear.AutoSize = True
        lblRightRear.BackColor = System.Drawing.Color.LightBlue
        lblRightRear.Enabled = False
        lblRightRear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        lblRightRear.Location = New System.Drawing.Point(271, 273)
        lblRightRear.Name = "lblRightRear"
        lblRightRear.Size = New System.Drawing.Size(85, 16)
        lblRightRear.TabIndex = 15
        lblRightRear.Text = "Outside Tire"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Enabled = False
        Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label7.Location = New System.Drawing.Point(207, 79)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(75, 16)
        Label7.TabIndex = 23
        Label7.Text = "Comments"
        '
        'btnCalc
        '
        Me.btnCalc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCalc.Location = New System.Drawing.Point(276, 322)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(95, 29)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "CALCULATE"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'tbRadius
        '
        Me.tbRadius.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.tbRadius.Location = New System.Drawing.Point(20, 98)
        Me.tbRadius.Name = "tbRadius"
        Me.tbRadius.Size = New System.Drawing.Size(59, 26)
        Me.tbRadius.TabIndex = 1
        Me.tbRadius.Text = "100.0"
        '
        'tbTireCirc
        '
        Me.tbTireCirc.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.tbTireCirc.Location = New System.Drawing.Point(20, 174)
        Me.tbTireCirc.Name = "tbTireCirc"
        Me.tbTireCirc.Size = New System.Drawing.Size(59, 26)
        Me.tbTireCirc.TabIndex = 2
        Me.tbTireCirc.Text = "80.0"
        '
        'tbBanking
        '
        Me.tbBanking.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.tbBanking.Location = New System.Drawing.Point(20, 326)
        Me.tbBanking.Name = "tbBanking"
        Me.tbBanking.Size = New System.Drawing.Size(59, 26)
        Me.tbBanking.TabIndex = 4
        Me.tbBanking.Text = "10.0"
        '
        'tbTrackWidth
        '
        Me.tbTrackWidth.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.tbTrackWidth.Location = New System.Drawing.Point(20, 250)
        Me.tbTrackWidth.Name = "tbTrackWidth"
        Me.tbTrackWidth.Size = New System.Drawing.Size(59, 26)
        Me.tbTrackWidth.TabIndex = 3
        Me.tbTrackWidth.Text = "70.0"
        '
        'tbStagger
        '
        Me.tbStagger.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbStagger.Location = New System.Drawing.Point(271, 250)
        Me.tbStagger.Name = "tbStagger"
        Me.tbStagger.ReadOnly = True
        Me.tbStagger.Size = New System.Drawing.Size(69, 22)
        Me.tbStagger.TabIndex = 9
        Me.tbStagger.TabStop = False
        Me.tbStagger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbFileNames
        '
        Me.cbFileNames.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cbFileNames.FormattingEnabled = True
        Me.cbFileNames.Location = New System.Drawing.Point(20, 20)
        Me.cbFileNames.Name = "cbFileNames"
        Me.cbFileNames.Size = New System.Drawing.Size(245, 28)
        Me.cbFileNames.TabIndex = 5
        Me.cbFileNames.Text = "TrackName"
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Location = New System.Drawing.Point(271, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(105, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "SAVE"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'tbTireCircOutside
        '
        Me.tbTireCircOutside.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTireCircOutside.Location = New System.Drawing.Point(271, 292)
        Me.tbTireCircOutside.Name = "tbTireCircOutside"
        Me.tbTireCircOutside.ReadOnly = True
        Me.tbTireCircOutside.Size = New System.Drawing.Size(69, 22)
        Me.tbTireCircOutside.TabIndex = 14
        Me.tbTireCircOutside.TabStop = False
        Me.tbTireCircOutside.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUnits1
        '
        Me.lblUnits1.AutoSize = True
        Me.lblUnits1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUnits1.Location = New System.Drawing.Point(79, 108)
        Me.lblUnits1.Name = "lblUnits1"
        Me.lblUnits1.Size = New System.Drawing.Size(29, 16)
        Me.lblUnits1.TabIndex = 16
        Me.lblUnits1.Text = "feet"
        Me.lblUnits1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnits2
        '
        Me.lblUnits2.AutoSize = True
        Me.lblUnits2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUnits2.Location = New System.Drawing.Point(79, 184)
        Me.lblUnits2.Name = "lblUnits2"
        Me.lblUnits2.Size = New System.Drawing.Size(46, 16)
        Me.lblUnits2.TabIndex = 17
        Me.lblUnits2.Text = "inches"
        Me.lblUnits2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnits3
        '
        Me.lblUnits3.AutoSize = True
        Me.lblUnits3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUnits3.Location = New System.Drawing.Point(79, 260)
        Me.lblUnits3.Name = "lblUnits3"
        Me.lblUnits3.Size = New System.Drawing.Size(46, 16)
        Me.lblUnits3.TabIndex = 18
        Me.lblUnits3.Text = "inches"
        Me.lblUnits3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnits4
        '
        Me.lblUnits4.AutoSize = True
        Me.lblUnits4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUnits4.Location = New System.Drawing.Point(79, 336)
        Me.lblUnits4.Name = "lblUnits4"
        Me.lblUnits4.Size = New System.Drawing.Size(54, 16)
        Me.lblUnits4.TabIndex = 19
        Me.lblUnits4.Text = "degrees"
        Me.lblUnits4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnits5
        '
        Me.lblUnits5.AutoSize = True
        Me.lblUnits5.BackColor = System.Drawing.Color.LightBlue
        Me.lblUnits5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUnits5.Location = New System.Drawing.Point(340, 257)
        Me.lblUnits5.Name = "lblUnits5"
        Me.lblUnits5.Size = New System.Drawing.Size(46, 16)
        Me.lblUnits5.TabIndex = 20
        Me.lblUnits5.Text = "inches"
        Me.lblUnits5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnits6
        '
        Me.lblUnits6.AutoSize = True
        Me.lblUnits6.BackColor = System.Drawing.Color.LightBlue
        Me.lblUnits6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUnits6.Location = New System.Drawing.Point(340, 299)
        Me.lblUnits6.Name = "lblUnits6"
        Me.lblUnits6.Size = New System.Drawing.Size(46, 16)
        Me.lblUnits6.TabIndex = 21
        Me.lblUnits6.Text = "inches"
        Me.lblUnits6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbComments
        '
        Me.tbComments.Location = New System.Drawing.Point(207, 98)
        Me.tbComments.Multiline = True
        Me.tbComments.Name = "tbComments"
        Me.tbComments.Size = New System.Drawing.Size(183, 102)
        Me.tbComments.TabIndex = 22
        Me.tbComments.Text = "Track Comments"
        '
        'Rectangle1
        '
        Rectangle1.BackColor = System.Drawing.Color.LightBlue
        Rectangle1.CausesValidation = False
        Rectangle1.Enabled = False
        Rectangle1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Rectangle1.Location = New System.Drawing.Point(12, 7)
        Rectangle1.Name = "Rectangle1"
        Rectangle1.Size = New System.Drawing.Size(373, 51)
        Rectangle1.TabIndex = 24
        Rectangle1.TabStop = False
        Rectangle1.UseVisualStyleBackColor = False
        '
        'Rectangle2
        '
        Rectangle2.BackColor = System.Drawing.Color.LightBlue
        Rectangle2.CausesValidation = False
        Rectangle2.Enabled = False
        Rectangle2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Rectangle2.Location = New System.Drawing.Point(257, 225)
        Rectangle2.Name = "Rectangle2"
        Rectangle2.Size = New System.Drawing.Size(133, 140)
        Rectangle2.TabIndex = 25
        Rectangle2.TabStop = False
        Rectangle2.UseVisualStyleBackColor = False
        '
        'frmStaggerCalc
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(399, 377)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.tbComments)
        Me.Controls.Add(Me.lblUnits6)
        Me.Controls.Add(Me.lblUnits5)
        Me.Controls.Add(Me.lblUnits4)
        Me.Controls.Add(Me.lblUnits3)
        Me.Controls.Add(Me.lblUnits2)
        Me.Controls.Add(Me.lblUnits1)
        Me.Controls.Add(lblRightRear)
        Me.Controls.Add(Me.tbTireCircOutside)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.cbFileNames)
        Me.Controls.Add(lblStagger)
        Me.Controls.Add(Me.tbStagger)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.tbTrackWidth)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.tbBanking)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.tbTireCirc)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.tbRadius)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Rectangle1)
        Me.Controls.Add(Rectangle2)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(407, 404)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(407, 404)
        Me.Name = "frmStaggerCalc"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Stagger Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents tbRadius As System.Windows.Forms.TextBox
    Friend WithEvents tbTireCirc As System.Windows.Forms.TextBox
    Friend WithEvents tbBanking As System.Windows.Forms.TextBox
    Friend WithEvents tbTrackWidth As System.Windows.Forms.TextBox
    Friend WithEvents tbStagger As System.Windows.Forms.TextBox
    Friend WithEvents cbFileNames As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents tbTireCircOutside As System.Windows.Forms.TextBox
    Friend WithEvents lblUnits1 As System.Windows.Forms.Label
    Friend WithEvents lblUnits2 As System.Windows.Forms.Label
    Friend WithEvents lblUnits3 As System.Windows.Forms.Label
    Friend WithEvents lblUnits4 As System.Windows.Forms.Label
    Friend WithEvents lblUnits5 As System.Windows.Forms.Label
    Friend WithEvents lblUnits6 As System.Windows.Forms.Label
    Friend WithEvents tbComments As System.Windows.Forms.TextBox

End Class
