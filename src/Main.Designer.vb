<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblURL = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblTITLE = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.ICO = New System.Windows.Forms.PictureBox()
        Me.ORDERBUTTON = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RESULTS = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblShortDesc = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DIFFICULTY = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lYourAnswer = New System.Windows.Forms.Label()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.tAnswer = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lCounter = New System.Windows.Forms.Label()
        Me.lblAnswer = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lNumber2 = New System.Windows.Forms.Label()
        Me.lNumber1 = New System.Windows.Forms.Label()
        Me.tmrSeconds = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lTotal = New System.Windows.Forms.Label()
        Me.lAccuracy = New System.Windows.Forms.Label()
        Me.lResponseTime = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.PictureBox()
        Me.lblPaused = New System.Windows.Forms.Label()
        Me.tmrFocus = New System.Windows.Forms.Timer(Me.components)
        Me.lScore = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.Button3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Button4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblURL)
        Me.Panel1.Controls.Add(Me.lblCopyright)
        Me.Panel1.Location = New System.Drawing.Point(15, 497)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(799, 34)
        Me.Panel1.TabIndex = 0
        '
        'lblURL
        '
        Me.lblURL.AutoSize = True
        Me.lblURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblURL.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblURL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblURL.Location = New System.Drawing.Point(533, 11)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(213, 13)
        Me.lblURL.TabIndex = 1
        Me.lblURL.Text = "https://www.northwind-apps.example"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.Location = New System.Drawing.Point(10, 11)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(224, 13)
        Me.lblCopyright.TabIndex = 0
        Me.lblCopyright.Text = "Copyright © Northwind Apps"
        '
        'lblTITLE
        '
        Me.lblTITLE.AutoSize = True
        Me.lblTITLE.BackColor = System.Drawing.Color.White
        Me.lblTITLE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTITLE.Location = New System.Drawing.Point(65, 9)
        Me.lblTITLE.Name = "lblTITLE"
        Me.lblTITLE.Size = New System.Drawing.Size(171, 24)
        Me.lblTITLE.TabIndex = 1
        Me.lblTITLE.Text = "Application Title"
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.White
        Me.lblLine.Location = New System.Drawing.Point(-39, -1)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(1020, 53)
        Me.lblLine.TabIndex = 2
        '
        'ICO
        '
        Me.ICO.Image = CType(resources.GetObject("ICO.Image"), System.Drawing.Image)
        Me.ICO.Location = New System.Drawing.Point(5, 2)
        Me.ICO.Name = "ICO"
        Me.ICO.Size = New System.Drawing.Size(45, 45)
        Me.ICO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICO.TabIndex = 3
        Me.ICO.TabStop = False
        '
        'ORDERBUTTON
        '
        Me.ORDERBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ORDERBUTTON.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.ORDERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ORDERBUTTON.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORDERBUTTON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ORDERBUTTON.Location = New System.Drawing.Point(661, 10)
        Me.ORDERBUTTON.Name = "ORDERBUTTON"
        Me.ORDERBUTTON.Size = New System.Drawing.Size(110, 30)
        Me.ORDERBUTTON.TabIndex = 4
        Me.ORDERBUTTON.Text = "Buy it Now"
        Me.ORDERBUTTON.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-14, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1020, 1)
        Me.Label1.TabIndex = 5
        '
        'RESULTS
        '
        Me.RESULTS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RESULTS.FormattingEnabled = True
        Me.RESULTS.IntegralHeight = False
        Me.RESULTS.ItemHeight = 12
        Me.RESULTS.Location = New System.Drawing.Point(12, 383)
        Me.RESULTS.Name = "RESULTS"
        Me.RESULTS.Size = New System.Drawing.Size(454, 95)
        Me.RESULTS.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 363)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "History"
        '
        'lblShortDesc
        '
        Me.lblShortDesc.AutoSize = True
        Me.lblShortDesc.BackColor = System.Drawing.Color.White
        Me.lblShortDesc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShortDesc.Location = New System.Drawing.Point(66, 33)
        Me.lblShortDesc.Name = "lblShortDesc"
        Me.lblShortDesc.Size = New System.Drawing.Size(82, 14)
        Me.lblShortDesc.TabIndex = 13
        Me.lblShortDesc.Text = "Application Title"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 14)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Level"
        '
        'DIFFICULTY
        '
        Me.DIFFICULTY.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIFFICULTY.FormattingEnabled = True
        Me.DIFFICULTY.ItemHeight = 18
        Me.DIFFICULTY.Location = New System.Drawing.Point(12, 97)
        Me.DIFFICULTY.Name = "DIFFICULTY"
        Me.DIFFICULTY.Size = New System.Drawing.Size(270, 130)
        Me.DIFFICULTY.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(482, 363)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Your Profile"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(350, 189)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 48)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Next"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lYourAnswer)
        Me.Panel2.Controls.Add(Me.lStatus)
        Me.Panel2.Controls.Add(Me.tAnswer)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.lCounter)
        Me.Panel2.Controls.Add(Me.lblAnswer)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lNumber2)
        Me.Panel2.Controls.Add(Me.lNumber1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(311, 97)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(503, 253)
        Me.Panel2.TabIndex = 18
        '
        'lYourAnswer
        '
        Me.lYourAnswer.AutoSize = True
        Me.lYourAnswer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lYourAnswer.ForeColor = System.Drawing.Color.Green
        Me.lYourAnswer.Location = New System.Drawing.Point(7, 45)
        Me.lYourAnswer.Name = "lYourAnswer"
        Me.lYourAnswer.Size = New System.Drawing.Size(105, 15)
        Me.lYourAnswer.TabIndex = 27
        Me.lYourAnswer.Text = "You entered 1234"
        Me.lYourAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lYourAnswer.Visible = False
        '
        'lStatus
        '
        Me.lStatus.AutoSize = True
        Me.lStatus.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.ForeColor = System.Drawing.Color.Green
        Me.lStatus.Location = New System.Drawing.Point(3, 16)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(130, 29)
        Me.lStatus.TabIndex = 26
        Me.lStatus.Text = "CORRECT"
        Me.lStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lStatus.Visible = False
        '
        'tAnswer
        '
        Me.tAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tAnswer.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAnswer.Location = New System.Drawing.Point(105, 122)
        Me.tAnswer.Name = "tAnswer"
        Me.tAnswer.Size = New System.Drawing.Size(189, 41)
        Me.tAnswer.TabIndex = 0
        Me.tAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(22, 189)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 48)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Skip"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lCounter
        '
        Me.lCounter.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCounter.Location = New System.Drawing.Point(401, 16)
        Me.lCounter.Name = "lCounter"
        Me.lCounter.Size = New System.Drawing.Size(97, 12)
        Me.lCounter.TabIndex = 23
        Me.lCounter.Text = "0"
        Me.lCounter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAnswer
        '
        Me.lblAnswer.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.ForeColor = System.Drawing.Color.Black
        Me.lblAnswer.Location = New System.Drawing.Point(211, 128)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(116, 34)
        Me.lblAnswer.TabIndex = 22
        Me.lblAnswer.Text = "999"
        Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(59, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(386, 1)
        Me.Label8.TabIndex = 21
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(117, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 34)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "x"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lNumber2
        '
        Me.lNumber2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNumber2.Location = New System.Drawing.Point(211, 70)
        Me.lNumber2.Name = "lNumber2"
        Me.lNumber2.Size = New System.Drawing.Size(116, 34)
        Me.lNumber2.TabIndex = 19
        Me.lNumber2.Text = "999"
        Me.lNumber2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lNumber1
        '
        Me.lNumber1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNumber1.Location = New System.Drawing.Point(211, 28)
        Me.lNumber1.Name = "lNumber1"
        Me.lNumber1.Size = New System.Drawing.Size(116, 34)
        Me.lNumber1.TabIndex = 18
        Me.lNumber1.Text = "999"
        Me.lNumber1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrSeconds
        '
        Me.tmrSeconds.Interval = 1000
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.lScore)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.lTotal)
        Me.Panel3.Controls.Add(Me.lAccuracy)
        Me.Panel3.Controls.Add(Me.lResponseTime)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(485, 383)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(328, 95)
        Me.Panel3.TabIndex = 27
        '
        'lTotal
        '
        Me.lTotal.Location = New System.Drawing.Point(204, 34)
        Me.lTotal.Name = "lTotal"
        Me.lTotal.Size = New System.Drawing.Size(98, 14)
        Me.lTotal.TabIndex = 5
        Me.lTotal.Text = "0"
        '
        'lAccuracy
        '
        Me.lAccuracy.Location = New System.Drawing.Point(204, 50)
        Me.lAccuracy.Name = "lAccuracy"
        Me.lAccuracy.Size = New System.Drawing.Size(93, 14)
        Me.lAccuracy.TabIndex = 4
        Me.lAccuracy.Text = "0"
        '
        'lResponseTime
        '
        Me.lResponseTime.Location = New System.Drawing.Point(204, 66)
        Me.lResponseTime.Name = "lResponseTime"
        Me.lResponseTime.Size = New System.Drawing.Size(98, 14)
        Me.lResponseTime.TabIndex = 3
        Me.lResponseTime.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(26, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Total Calculations"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Accuracy Percentage"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Average Response Time"
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(42, 245)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(222, 44)
        Me.Button3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Button3.TabIndex = 28
        Me.Button3.TabStop = False
        '
        'Button4
        '
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(42, 297)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(222, 44)
        Me.Button4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Button4.TabIndex = 29
        Me.Button4.TabStop = False
        '
        'lblPaused
        '
        Me.lblPaused.AutoSize = True
        Me.lblPaused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPaused.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaused.Location = New System.Drawing.Point(367, 23)
        Me.lblPaused.Name = "lblPaused"
        Me.lblPaused.Size = New System.Drawing.Size(308, 102)
        Me.lblPaused.TabIndex = 30
        Me.lblPaused.Text = "Session is Paused." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click here to resume."
        Me.lblPaused.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrFocus
        '
        Me.tmrFocus.Enabled = True
        Me.tmrFocus.Interval = 250
        '
        'lScore
        '
        Me.lScore.ForeColor = System.Drawing.Color.Green
        Me.lScore.Location = New System.Drawing.Point(204, 15)
        Me.lScore.Name = "lScore"
        Me.lScore.Size = New System.Drawing.Size(98, 14)
        Me.lScore.TabIndex = 7
        Me.lScore.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(26, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "SCORE"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(-3, -5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(579, 15)
        Me.Label10.TabIndex = 28
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(826, 543)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DIFFICULTY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblShortDesc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RESULTS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ORDERBUTTON)
        Me.Controls.Add(Me.ICO)
        Me.Controls.Add(Me.lblTITLE)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lblPaused)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generate Word List"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ICO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Button3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblTITLE As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents ICO As System.Windows.Forms.PictureBox
    Friend WithEvents ORDERBUTTON As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RESULTS As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblShortDesc As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DIFFICULTY As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lNumber2 As System.Windows.Forms.Label
    Friend WithEvents lNumber1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lCounter As System.Windows.Forms.Label
    Friend WithEvents tmrSeconds As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents tAnswer As System.Windows.Forms.TextBox
    Friend WithEvents lTotal As System.Windows.Forms.Label
    Friend WithEvents lAccuracy As System.Windows.Forms.Label
    Friend WithEvents lResponseTime As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents lYourAnswer As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPaused As System.Windows.Forms.Label
    Friend WithEvents tmrFocus As System.Windows.Forms.Timer
    Friend WithEvents lScore As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
