<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFreewayProject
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFreewayProject))
        Me.picCar10 = New System.Windows.Forms.PictureBox()
        Me.picCar9 = New System.Windows.Forms.PictureBox()
        Me.picCar8 = New System.Windows.Forms.PictureBox()
        Me.picCar7 = New System.Windows.Forms.PictureBox()
        Me.picCar6 = New System.Windows.Forms.PictureBox()
        Me.picCar5 = New System.Windows.Forms.PictureBox()
        Me.picCar4 = New System.Windows.Forms.PictureBox()
        Me.picCar3 = New System.Windows.Forms.PictureBox()
        Me.picCar2 = New System.Windows.Forms.PictureBox()
        Me.picCar1 = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.picPlayer1 = New System.Windows.Forms.PictureBox()
        Me.picPlayer2 = New System.Windows.Forms.PictureBox()
        Me.tmrCarSender = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar3 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar4 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar5 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar6 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar7 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar8 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar9 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCar10 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCarSender2 = New System.Windows.Forms.Timer(Me.components)
        Me.lblScore2 = New System.Windows.Forms.Label()
        Me.lblScore1 = New System.Windows.Forms.Label()
        Me.lblScorePlayer1 = New System.Windows.Forms.Label()
        Me.lblScorePlayer2 = New System.Windows.Forms.Label()
        Me.tmrTimeCounter = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picCar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picCar10
        '
        Me.picCar10.Image = My.Resources.Resources.car
        Me.picCar10.Location = New System.Drawing.Point(430, 420)
        Me.picCar10.Name = "picCar10"
        Me.picCar10.Size = New System.Drawing.Size(40, 20)
        Me.picCar10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar10.TabIndex = 10
        Me.picCar10.TabStop = False
        Me.picCar10.Visible = False
        '
        'picCar9
        '
        Me.picCar9.Image = My.Resources.Resources.car
        Me.picCar9.Location = New System.Drawing.Point(430, 385)
        Me.picCar9.Name = "picCar9"
        Me.picCar9.Size = New System.Drawing.Size(40, 20)
        Me.picCar9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar9.TabIndex = 9
        Me.picCar9.TabStop = False
        '
        'picCar8
        '
        Me.picCar8.Image = My.Resources.Resources.car
        Me.picCar8.Location = New System.Drawing.Point(430, 350)
        Me.picCar8.Name = "picCar8"
        Me.picCar8.Size = New System.Drawing.Size(40, 20)
        Me.picCar8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar8.TabIndex = 8
        Me.picCar8.TabStop = False
        Me.picCar8.Visible = False
        '
        'picCar7
        '
        Me.picCar7.Image = My.Resources.Resources.car
        Me.picCar7.Location = New System.Drawing.Point(430, 315)
        Me.picCar7.Name = "picCar7"
        Me.picCar7.Size = New System.Drawing.Size(40, 20)
        Me.picCar7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar7.TabIndex = 7
        Me.picCar7.TabStop = False
        Me.picCar7.Visible = False
        '
        'picCar6
        '
        Me.picCar6.Image = My.Resources.Resources.car
        Me.picCar6.Location = New System.Drawing.Point(430, 280)
        Me.picCar6.Name = "picCar6"
        Me.picCar6.Size = New System.Drawing.Size(40, 20)
        Me.picCar6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar6.TabIndex = 6
        Me.picCar6.TabStop = False
        Me.picCar6.Visible = False
        '
        'picCar5
        '
        Me.picCar5.Image = My.Resources.Resources.car
        Me.picCar5.Location = New System.Drawing.Point(-40, 190)
        Me.picCar5.Name = "picCar5"
        Me.picCar5.Size = New System.Drawing.Size(40, 20)
        Me.picCar5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar5.TabIndex = 5
        Me.picCar5.TabStop = False
        Me.picCar5.Visible = False
        '
        'picCar4
        '
        Me.picCar4.Image = My.Resources.Resources.car
        Me.picCar4.Location = New System.Drawing.Point(-40, 155)
        Me.picCar4.Name = "picCar4"
        Me.picCar4.Size = New System.Drawing.Size(40, 20)
        Me.picCar4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar4.TabIndex = 4
        Me.picCar4.TabStop = False
        Me.picCar4.Visible = False
        '
        'picCar3
        '
        Me.picCar3.Image = My.Resources.Resources.car
        Me.picCar3.Location = New System.Drawing.Point(-40, 120)
        Me.picCar3.Name = "picCar3"
        Me.picCar3.Size = New System.Drawing.Size(40, 20)
        Me.picCar3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar3.TabIndex = 3
        Me.picCar3.TabStop = False
        Me.picCar3.Visible = False
        '
        'picCar2
        '
        Me.picCar2.Image = My.Resources.Resources.car
        Me.picCar2.Location = New System.Drawing.Point(-40, 85)
        Me.picCar2.Name = "picCar2"
        Me.picCar2.Size = New System.Drawing.Size(40, 20)
        Me.picCar2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar2.TabIndex = 2
        Me.picCar2.TabStop = False
        Me.picCar2.Visible = False
        '
        'picCar1
        '
        Me.picCar1.Image = My.Resources.Resources.car
        Me.picCar1.Location = New System.Drawing.Point(-40, 50)
        Me.picCar1.Name = "picCar1"
        Me.picCar1.Size = New System.Drawing.Size(40, 20)
        Me.picCar1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCar1.TabIndex = 1
        Me.picCar1.TabStop = False
        Me.picCar1.Visible = False
        '
        'picBackground
        '
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(430, 490)
        Me.picBackground.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBackground.TabIndex = 0
        Me.picBackground.TabStop = False
        '
        'picPlayer1
        '
        Me.picPlayer1.BackColor = System.Drawing.Color.Transparent
        Me.picPlayer1.Image = CType(resources.GetObject("picPlayer1.Image"), System.Drawing.Image)
        Me.picPlayer1.Location = New System.Drawing.Point(180, 465)
        Me.picPlayer1.Name = "picPlayer1"
        Me.picPlayer1.Size = New System.Drawing.Size(20, 20)
        Me.picPlayer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPlayer1.TabIndex = 11
        Me.picPlayer1.TabStop = False
        '
        'picPlayer2
        '
        Me.picPlayer2.BackColor = System.Drawing.Color.Transparent
        Me.picPlayer2.Image = CType(resources.GetObject("picPlayer2.Image"), System.Drawing.Image)
        Me.picPlayer2.Location = New System.Drawing.Point(230, 465)
        Me.picPlayer2.Name = "picPlayer2"
        Me.picPlayer2.Size = New System.Drawing.Size(20, 20)
        Me.picPlayer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPlayer2.TabIndex = 12
        Me.picPlayer2.TabStop = False
        '
        'tmrCarSender
        '
        Me.tmrCarSender.Enabled = True
        Me.tmrCarSender.Interval = 200
        '
        'tmrCar1
        '
        Me.tmrCar1.Interval = 10
        '
        'tmrCar2
        '
        Me.tmrCar2.Interval = 10
        '
        'tmrCar3
        '
        Me.tmrCar3.Interval = 10
        '
        'tmrCar4
        '
        Me.tmrCar4.Interval = 10
        '
        'tmrCar5
        '
        Me.tmrCar5.Interval = 10
        '
        'tmrCar6
        '
        Me.tmrCar6.Interval = 10
        '
        'tmrCar7
        '
        Me.tmrCar7.Interval = 10
        '
        'tmrCar8
        '
        Me.tmrCar8.Interval = 10
        '
        'tmrCar9
        '
        Me.tmrCar9.Interval = 10
        '
        'tmrCar10
        '
        Me.tmrCar10.Interval = 10
        '
        'tmrCarSender2
        '
        Me.tmrCarSender2.Enabled = True
        Me.tmrCarSender2.Interval = 200
        '
        'lblScore2
        '
        Me.lblScore2.AutoSize = True
        Me.lblScore2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblScore2.ForeColor = System.Drawing.SystemColors.Control
        Me.lblScore2.Location = New System.Drawing.Point(256, 465)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(38, 13)
        Me.lblScore2.TabIndex = 13
        Me.lblScore2.Text = "Score:"
        '
        'lblScore1
        '
        Me.lblScore1.AutoSize = True
        Me.lblScore1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblScore1.ForeColor = System.Drawing.SystemColors.Control
        Me.lblScore1.Location = New System.Drawing.Point(111, 465)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(38, 13)
        Me.lblScore1.TabIndex = 14
        Me.lblScore1.Text = "Score:"
        '
        'lblScorePlayer1
        '
        Me.lblScorePlayer1.AutoSize = True
        Me.lblScorePlayer1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblScorePlayer1.ForeColor = System.Drawing.SystemColors.Control
        Me.lblScorePlayer1.Location = New System.Drawing.Point(147, 466)
        Me.lblScorePlayer1.Name = "lblScorePlayer1"
        Me.lblScorePlayer1.Size = New System.Drawing.Size(13, 13)
        Me.lblScorePlayer1.TabIndex = 15
        Me.lblScorePlayer1.Text = "0"
        '
        'lblScorePlayer2
        '
        Me.lblScorePlayer2.AutoSize = True
        Me.lblScorePlayer2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblScorePlayer2.ForeColor = System.Drawing.SystemColors.Control
        Me.lblScorePlayer2.Location = New System.Drawing.Point(290, 466)
        Me.lblScorePlayer2.Name = "lblScorePlayer2"
        Me.lblScorePlayer2.Size = New System.Drawing.Size(13, 13)
        Me.lblScorePlayer2.TabIndex = 16
        Me.lblScorePlayer2.Text = "0"
        '
        'tmrTimeCounter
        '
        Me.tmrTimeCounter.Interval = 1000
        '
        'frmFreewayProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 490)
        Me.Controls.Add(Me.lblScorePlayer2)
        Me.Controls.Add(Me.lblScorePlayer1)
        Me.Controls.Add(Me.lblScore1)
        Me.Controls.Add(Me.lblScore2)
        Me.Controls.Add(Me.picPlayer2)
        Me.Controls.Add(Me.picPlayer1)
        Me.Controls.Add(Me.picCar10)
        Me.Controls.Add(Me.picCar9)
        Me.Controls.Add(Me.picCar8)
        Me.Controls.Add(Me.picCar7)
        Me.Controls.Add(Me.picCar6)
        Me.Controls.Add(Me.picCar5)
        Me.Controls.Add(Me.picCar4)
        Me.Controls.Add(Me.picCar3)
        Me.Controls.Add(Me.picCar2)
        Me.Controls.Add(Me.picCar1)
        Me.Controls.Add(Me.picBackground)
        Me.Name = "frmFreewayProject"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Freeway"
        CType(Me.picCar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents picCar1 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar4 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar5 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar6 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar7 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar8 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar9 As System.Windows.Forms.PictureBox
    Friend WithEvents picCar10 As System.Windows.Forms.PictureBox
    Friend WithEvents picPlayer1 As System.Windows.Forms.PictureBox
    Friend WithEvents picPlayer2 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrCarSender As System.Windows.Forms.Timer
    Friend WithEvents tmrCar1 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar2 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar3 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar4 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar5 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar6 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar7 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar8 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar9 As System.Windows.Forms.Timer
    Friend WithEvents tmrCar10 As System.Windows.Forms.Timer
    Friend WithEvents tmrCarSender2 As System.Windows.Forms.Timer
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblScorePlayer1 As System.Windows.Forms.Label
    Friend WithEvents lblScorePlayer2 As System.Windows.Forms.Label
    Friend WithEvents tmrTimeCounter As System.Windows.Forms.Timer

End Class
