<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SDISPLAY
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SDISPLAY))
        Me.pbTrendPicture = New System.Windows.Forms.PictureBox
        Me.lblTrends = New System.Windows.Forms.Label
        Me.lblTrend0 = New System.Windows.Forms.Label
        Me.lblTrend1 = New System.Windows.Forms.Label
        Me.lblTrend2 = New System.Windows.Forms.Label
        Me.lblTrend3 = New System.Windows.Forms.Label
        Me.lblTrend4 = New System.Windows.Forms.Label
        Me.lblTrend5 = New System.Windows.Forms.Label
        Me.lblTrend6 = New System.Windows.Forms.Label
        Me.lblTrend7 = New System.Windows.Forms.Label
        Me.lblTrend8 = New System.Windows.Forms.Label
        Me.lblTrend9 = New System.Windows.Forms.Label
        Me.btnSelect0 = New System.Windows.Forms.Button
        Me.btnSelect1 = New System.Windows.Forms.Button
        Me.btnSelect2 = New System.Windows.Forms.Button
        Me.btnSelect3 = New System.Windows.Forms.Button
        Me.btnSelect4 = New System.Windows.Forms.Button
        Me.btnSelect9 = New System.Windows.Forms.Button
        Me.btnSelect8 = New System.Windows.Forms.Button
        Me.btnSelect7 = New System.Windows.Forms.Button
        Me.btnSelect6 = New System.Windows.Forms.Button
        Me.btnSelect5 = New System.Windows.Forms.Button
        Me.lbTrendOptions = New System.Windows.Forms.ListBox
        Me.pbTopTrends = New System.Windows.Forms.PictureBox
        Me.btnMinimize = New System.Windows.Forms.Button
        Me.spnSelect9 = New RXMODEL.SGSpin
        Me.spnSelect8 = New RXMODEL.SGSpin
        Me.spnSelect7 = New RXMODEL.SGSpin
        Me.spnSelect6 = New RXMODEL.SGSpin
        Me.spnSelect5 = New RXMODEL.SGSpin
        Me.spnSelect4 = New RXMODEL.SGSpin
        Me.spnSelect3 = New RXMODEL.SGSpin
        Me.spnSelect2 = New RXMODEL.SGSpin
        Me.spnSelect1 = New RXMODEL.SGSpin
        Me.spnSelect0 = New RXMODEL.SGSpin
        CType(Me.pbTrendPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTopTrends, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbTrendPicture
        '
        Me.pbTrendPicture.BackColor = System.Drawing.Color.Black
        Me.pbTrendPicture.Location = New System.Drawing.Point(4, 40)
        Me.pbTrendPicture.Name = "pbTrendPicture"
        Me.pbTrendPicture.Size = New System.Drawing.Size(352, 152)
        Me.pbTrendPicture.TabIndex = 0
        Me.pbTrendPicture.TabStop = False
        '
        'lblTrends
        '
        Me.lblTrends.BackColor = System.Drawing.SystemColors.Control
        Me.lblTrends.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTrends.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrends.Location = New System.Drawing.Point(3, 3)
        Me.lblTrends.Name = "lblTrends"
        Me.lblTrends.Size = New System.Drawing.Size(250, 15)
        Me.lblTrends.TabIndex = 1
        Me.lblTrends.Text = "Trends"
        '
        'lblTrend0
        '
        Me.lblTrend0.BackColor = System.Drawing.Color.Black
        Me.lblTrend0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend0.ForeColor = System.Drawing.Color.White
        Me.lblTrend0.Location = New System.Drawing.Point(24, 201)
        Me.lblTrend0.Name = "lblTrend0"
        Me.lblTrend0.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend0.TabIndex = 2
        Me.lblTrend0.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend1
        '
        Me.lblTrend1.BackColor = System.Drawing.Color.Black
        Me.lblTrend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend1.ForeColor = System.Drawing.Color.White
        Me.lblTrend1.Location = New System.Drawing.Point(24, 227)
        Me.lblTrend1.Name = "lblTrend1"
        Me.lblTrend1.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend1.TabIndex = 3
        Me.lblTrend1.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend2
        '
        Me.lblTrend2.BackColor = System.Drawing.Color.Black
        Me.lblTrend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend2.ForeColor = System.Drawing.Color.White
        Me.lblTrend2.Location = New System.Drawing.Point(24, 253)
        Me.lblTrend2.Name = "lblTrend2"
        Me.lblTrend2.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend2.TabIndex = 4
        Me.lblTrend2.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend3
        '
        Me.lblTrend3.BackColor = System.Drawing.Color.Black
        Me.lblTrend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend3.ForeColor = System.Drawing.Color.White
        Me.lblTrend3.Location = New System.Drawing.Point(24, 279)
        Me.lblTrend3.Name = "lblTrend3"
        Me.lblTrend3.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend3.TabIndex = 5
        Me.lblTrend3.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend4
        '
        Me.lblTrend4.BackColor = System.Drawing.Color.Black
        Me.lblTrend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend4.ForeColor = System.Drawing.Color.White
        Me.lblTrend4.Location = New System.Drawing.Point(24, 305)
        Me.lblTrend4.Name = "lblTrend4"
        Me.lblTrend4.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend4.TabIndex = 6
        Me.lblTrend4.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend5
        '
        Me.lblTrend5.BackColor = System.Drawing.Color.Black
        Me.lblTrend5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend5.ForeColor = System.Drawing.Color.White
        Me.lblTrend5.Location = New System.Drawing.Point(24, 331)
        Me.lblTrend5.Name = "lblTrend5"
        Me.lblTrend5.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend5.TabIndex = 7
        Me.lblTrend5.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend6
        '
        Me.lblTrend6.BackColor = System.Drawing.Color.Black
        Me.lblTrend6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend6.ForeColor = System.Drawing.Color.White
        Me.lblTrend6.Location = New System.Drawing.Point(24, 357)
        Me.lblTrend6.Name = "lblTrend6"
        Me.lblTrend6.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend6.TabIndex = 8
        Me.lblTrend6.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend7
        '
        Me.lblTrend7.BackColor = System.Drawing.Color.Black
        Me.lblTrend7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend7.ForeColor = System.Drawing.Color.White
        Me.lblTrend7.Location = New System.Drawing.Point(24, 383)
        Me.lblTrend7.Name = "lblTrend7"
        Me.lblTrend7.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend7.TabIndex = 9
        Me.lblTrend7.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend8
        '
        Me.lblTrend8.BackColor = System.Drawing.Color.Black
        Me.lblTrend8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend8.ForeColor = System.Drawing.Color.White
        Me.lblTrend8.Location = New System.Drawing.Point(24, 409)
        Me.lblTrend8.Name = "lblTrend8"
        Me.lblTrend8.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend8.TabIndex = 10
        Me.lblTrend8.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'lblTrend9
        '
        Me.lblTrend9.BackColor = System.Drawing.Color.Black
        Me.lblTrend9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrend9.ForeColor = System.Drawing.Color.White
        Me.lblTrend9.Location = New System.Drawing.Point(24, 435)
        Me.lblTrend9.Name = "lblTrend9"
        Me.lblTrend9.Size = New System.Drawing.Size(302, 23)
        Me.lblTrend9.TabIndex = 11
        Me.lblTrend9.Text = "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---"
        '
        'btnSelect0
        '
        Me.btnSelect0.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect0.Location = New System.Drawing.Point(332, 201)
        Me.btnSelect0.Name = "btnSelect0"
        Me.btnSelect0.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect0.TabIndex = 43
        Me.btnSelect0.UseVisualStyleBackColor = False
        '
        'btnSelect1
        '
        Me.btnSelect1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect1.Location = New System.Drawing.Point(332, 227)
        Me.btnSelect1.Name = "btnSelect1"
        Me.btnSelect1.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect1.TabIndex = 44
        Me.btnSelect1.UseVisualStyleBackColor = False
        '
        'btnSelect2
        '
        Me.btnSelect2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect2.Location = New System.Drawing.Point(332, 253)
        Me.btnSelect2.Name = "btnSelect2"
        Me.btnSelect2.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect2.TabIndex = 45
        Me.btnSelect2.UseVisualStyleBackColor = False
        '
        'btnSelect3
        '
        Me.btnSelect3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect3.Location = New System.Drawing.Point(332, 279)
        Me.btnSelect3.Name = "btnSelect3"
        Me.btnSelect3.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect3.TabIndex = 46
        Me.btnSelect3.UseVisualStyleBackColor = False
        '
        'btnSelect4
        '
        Me.btnSelect4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect4.Location = New System.Drawing.Point(332, 305)
        Me.btnSelect4.Name = "btnSelect4"
        Me.btnSelect4.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect4.TabIndex = 47
        Me.btnSelect4.UseVisualStyleBackColor = False
        '
        'btnSelect9
        '
        Me.btnSelect9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect9.Location = New System.Drawing.Point(332, 435)
        Me.btnSelect9.Name = "btnSelect9"
        Me.btnSelect9.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect9.TabIndex = 52
        Me.btnSelect9.UseVisualStyleBackColor = False
        '
        'btnSelect8
        '
        Me.btnSelect8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect8.Location = New System.Drawing.Point(332, 409)
        Me.btnSelect8.Name = "btnSelect8"
        Me.btnSelect8.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect8.TabIndex = 51
        Me.btnSelect8.UseVisualStyleBackColor = False
        '
        'btnSelect7
        '
        Me.btnSelect7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect7.Location = New System.Drawing.Point(332, 383)
        Me.btnSelect7.Name = "btnSelect7"
        Me.btnSelect7.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect7.TabIndex = 50
        Me.btnSelect7.UseVisualStyleBackColor = False
        '
        'btnSelect6
        '
        Me.btnSelect6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect6.Location = New System.Drawing.Point(332, 357)
        Me.btnSelect6.Name = "btnSelect6"
        Me.btnSelect6.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect6.TabIndex = 49
        Me.btnSelect6.UseVisualStyleBackColor = False
        '
        'btnSelect5
        '
        Me.btnSelect5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect5.Location = New System.Drawing.Point(332, 331)
        Me.btnSelect5.Name = "btnSelect5"
        Me.btnSelect5.Size = New System.Drawing.Size(23, 23)
        Me.btnSelect5.TabIndex = 48
        Me.btnSelect5.UseVisualStyleBackColor = False
        '
        'lbTrendOptions
        '
        Me.lbTrendOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTrendOptions.FormattingEnabled = True
        Me.lbTrendOptions.Location = New System.Drawing.Point(3, 21)
        Me.lbTrendOptions.Name = "lbTrendOptions"
        Me.lbTrendOptions.Size = New System.Drawing.Size(250, 145)
        Me.lbTrendOptions.TabIndex = 53
        Me.lbTrendOptions.Visible = False
        '
        'pbTopTrends
        '
        Me.pbTopTrends.BackColor = System.Drawing.Color.Gray
        Me.pbTopTrends.Location = New System.Drawing.Point(4, 26)
        Me.pbTopTrends.Name = "pbTopTrends"
        Me.pbTopTrends.Size = New System.Drawing.Size(352, 19)
        Me.pbTopTrends.TabIndex = 54
        Me.pbTopTrends.TabStop = False
        '
        'btnMinimize
        '
        Me.btnMinimize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinimize.Location = New System.Drawing.Point(322, 3)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(30, 22)
        Me.btnMinimize.TabIndex = 55
        Me.btnMinimize.Text = "-"
        Me.btnMinimize.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMinimize.UseVisualStyleBackColor = True
        '
        'spnSelect9
        '
        Me.spnSelect9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect9.BackgroundImage = CType(resources.GetObject("spnSelect9.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect9.Location = New System.Drawing.Point(4, 435)
        Me.spnSelect9.Name = "spnSelect9"
        Me.spnSelect9.RepeatsInMilliseconds = 0!
        Me.spnSelect9.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect9.TabIndex = 42
        '
        'spnSelect8
        '
        Me.spnSelect8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect8.BackgroundImage = CType(resources.GetObject("spnSelect8.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect8.Location = New System.Drawing.Point(4, 409)
        Me.spnSelect8.Name = "spnSelect8"
        Me.spnSelect8.RepeatsInMilliseconds = 0!
        Me.spnSelect8.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect8.TabIndex = 41
        '
        'spnSelect7
        '
        Me.spnSelect7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect7.BackgroundImage = CType(resources.GetObject("spnSelect7.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect7.Location = New System.Drawing.Point(4, 383)
        Me.spnSelect7.Name = "spnSelect7"
        Me.spnSelect7.RepeatsInMilliseconds = 0!
        Me.spnSelect7.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect7.TabIndex = 40
        '
        'spnSelect6
        '
        Me.spnSelect6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect6.BackgroundImage = CType(resources.GetObject("spnSelect6.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect6.Location = New System.Drawing.Point(4, 357)
        Me.spnSelect6.Name = "spnSelect6"
        Me.spnSelect6.RepeatsInMilliseconds = 0!
        Me.spnSelect6.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect6.TabIndex = 39
        '
        'spnSelect5
        '
        Me.spnSelect5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect5.BackgroundImage = CType(resources.GetObject("spnSelect5.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect5.Location = New System.Drawing.Point(4, 331)
        Me.spnSelect5.Name = "spnSelect5"
        Me.spnSelect5.RepeatsInMilliseconds = 0!
        Me.spnSelect5.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect5.TabIndex = 38
        '
        'spnSelect4
        '
        Me.spnSelect4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect4.BackgroundImage = CType(resources.GetObject("spnSelect4.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect4.Location = New System.Drawing.Point(4, 305)
        Me.spnSelect4.Name = "spnSelect4"
        Me.spnSelect4.RepeatsInMilliseconds = 0!
        Me.spnSelect4.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect4.TabIndex = 37
        '
        'spnSelect3
        '
        Me.spnSelect3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect3.BackgroundImage = CType(resources.GetObject("spnSelect3.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect3.Location = New System.Drawing.Point(4, 279)
        Me.spnSelect3.Name = "spnSelect3"
        Me.spnSelect3.RepeatsInMilliseconds = 0!
        Me.spnSelect3.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect3.TabIndex = 36
        '
        'spnSelect2
        '
        Me.spnSelect2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect2.BackgroundImage = CType(resources.GetObject("spnSelect2.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect2.Location = New System.Drawing.Point(4, 253)
        Me.spnSelect2.Name = "spnSelect2"
        Me.spnSelect2.RepeatsInMilliseconds = 0!
        Me.spnSelect2.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect2.TabIndex = 35
        '
        'spnSelect1
        '
        Me.spnSelect1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect1.BackgroundImage = CType(resources.GetObject("spnSelect1.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect1.Location = New System.Drawing.Point(4, 227)
        Me.spnSelect1.Name = "spnSelect1"
        Me.spnSelect1.RepeatsInMilliseconds = 0!
        Me.spnSelect1.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect1.TabIndex = 34
        '
        'spnSelect0
        '
        Me.spnSelect0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.spnSelect0.BackgroundImage = CType(resources.GetObject("spnSelect0.BackgroundImage"), System.Drawing.Image)
        Me.spnSelect0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.spnSelect0.Location = New System.Drawing.Point(4, 201)
        Me.spnSelect0.Name = "spnSelect0"
        Me.spnSelect0.RepeatsInMilliseconds = 0!
        Me.spnSelect0.Size = New System.Drawing.Size(14, 23)
        Me.spnSelect0.TabIndex = 33
        '
        'SDISPLAY
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(361, 462)
        Me.Controls.Add(Me.btnMinimize)
        Me.Controls.Add(Me.lbTrendOptions)
        Me.Controls.Add(Me.pbTopTrends)
        Me.Controls.Add(Me.btnSelect9)
        Me.Controls.Add(Me.btnSelect8)
        Me.Controls.Add(Me.btnSelect7)
        Me.Controls.Add(Me.btnSelect6)
        Me.Controls.Add(Me.btnSelect5)
        Me.Controls.Add(Me.btnSelect4)
        Me.Controls.Add(Me.btnSelect3)
        Me.Controls.Add(Me.btnSelect2)
        Me.Controls.Add(Me.btnSelect1)
        Me.Controls.Add(Me.btnSelect0)
        Me.Controls.Add(Me.spnSelect9)
        Me.Controls.Add(Me.spnSelect8)
        Me.Controls.Add(Me.spnSelect7)
        Me.Controls.Add(Me.spnSelect6)
        Me.Controls.Add(Me.spnSelect5)
        Me.Controls.Add(Me.spnSelect4)
        Me.Controls.Add(Me.spnSelect3)
        Me.Controls.Add(Me.spnSelect2)
        Me.Controls.Add(Me.spnSelect1)
        Me.Controls.Add(Me.spnSelect0)
        Me.Controls.Add(Me.lblTrend9)
        Me.Controls.Add(Me.lblTrend8)
        Me.Controls.Add(Me.lblTrend7)
        Me.Controls.Add(Me.lblTrend6)
        Me.Controls.Add(Me.lblTrend5)
        Me.Controls.Add(Me.lblTrend4)
        Me.Controls.Add(Me.lblTrend3)
        Me.Controls.Add(Me.lblTrend2)
        Me.Controls.Add(Me.lblTrend1)
        Me.Controls.Add(Me.lblTrend0)
        Me.Controls.Add(Me.lblTrends)
        Me.Controls.Add(Me.pbTrendPicture)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(377, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(377, 500)
        Me.Name = "SDISPLAY"
        Me.Text = "TREND CHARTS"
        CType(Me.pbTrendPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTopTrends, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    'button designers
    Friend WithEvents pbTrendPicture As System.Windows.Forms.PictureBox
    Friend WithEvents lblTrends As System.Windows.Forms.Label
    Friend WithEvents lblTrend0 As System.Windows.Forms.Label
    Friend WithEvents lblTrend1 As System.Windows.Forms.Label
    Friend WithEvents lblTrend2 As System.Windows.Forms.Label
    Friend WithEvents lblTrend3 As System.Windows.Forms.Label
    Friend WithEvents lblTrend4 As System.Windows.Forms.Label
    Friend WithEvents lblTrend5 As System.Windows.Forms.Label
    Friend WithEvents lblTrend6 As System.Windows.Forms.Label
    Friend WithEvents lblTrend7 As System.Windows.Forms.Label
    Friend WithEvents lblTrend8 As System.Windows.Forms.Label
    Friend WithEvents lblTrend9 As System.Windows.Forms.Label
    Friend WithEvents spnSelect0 As RXMODEL.SGSpin
    Friend WithEvents spnSelect1 As RXMODEL.SGSpin
    Friend WithEvents spnSelect2 As RXMODEL.SGSpin
    Friend WithEvents spnSelect3 As RXMODEL.SGSpin
    Friend WithEvents spnSelect4 As RXMODEL.SGSpin
    Friend WithEvents spnSelect9 As RXMODEL.SGSpin
    Friend WithEvents spnSelect8 As RXMODEL.SGSpin
    Friend WithEvents spnSelect7 As RXMODEL.SGSpin
    Friend WithEvents spnSelect6 As RXMODEL.SGSpin
    Friend WithEvents spnSelect5 As RXMODEL.SGSpin
    Friend WithEvents btnSelect0 As System.Windows.Forms.Button
    Friend WithEvents btnSelect1 As System.Windows.Forms.Button
    Friend WithEvents btnSelect2 As System.Windows.Forms.Button
    Friend WithEvents btnSelect3 As System.Windows.Forms.Button
    Friend WithEvents btnSelect4 As System.Windows.Forms.Button
    Friend WithEvents btnSelect9 As System.Windows.Forms.Button
    Friend WithEvents btnSelect8 As System.Windows.Forms.Button
    Friend WithEvents btnSelect7 As System.Windows.Forms.Button
    Friend WithEvents btnSelect6 As System.Windows.Forms.Button
    Friend WithEvents btnSelect5 As System.Windows.Forms.Button

    'list box for trends
    Friend WithEvents lbTrendOptions As System.Windows.Forms.ListBox

    Friend WithEvents pbTopTrends As System.Windows.Forms.PictureBox
    Friend WithEvents btnMinimize As System.Windows.Forms.Button
End Class
